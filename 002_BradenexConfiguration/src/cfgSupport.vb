' Keeps named string settings in a ConfigStore's cfgValue table, moves them to and from form
' controls through each control's Tag, reads them back with typed defaults, and expands $$name$$
' and $@name@$ tokens using other settings. Shared routines walk and copy directory trees. For
' each file they decide whether a copy is needed by size, optional write time, file version and a
' replaceable hash check. They report progress through shared events whose handlers can cancel
' files or folders. Copy options live in shared fields set by NestedFileCopy, so tree copies run
' one at a time. A recently used list per resource ID is kept in the RecentResource table and
' trimmed to RecentListSizeCap rows.
Imports System.IO
Imports System.Data.SqlTypes
Imports UtilityToolkit
Imports T = UtilityToolkit.Sys
Imports S = UtilityToolkit.Strings
Imports Bradenex.Configuration.ConfigStore

Public Class cfgSupport

    ''' <summary>
    ''' Raised by GetCfgItemValue when an item has no value, giving a handler one chance to fill it
    ''' in before an empty string is returned.
    ''' </summary>
    Public Event ResolveItem(ByVal sender As Object, ByVal itemName As String)

    ''' <summary>
    ''' These events are Shared and raised from the Shared tree routines, so an attached handler
    ''' receives them for every tree walk and copy in the process.
    ''' </summary>
    Public Shared Event Increment()
    Public Shared Event Status(ByVal sMsg As String)
    Public Shared Event BeforeCopyFile(ByVal sender As Object, ByVal e As CopyFileEventArgs)
    Public Shared Event BeforeDirProcess(ByVal sender As Object, ByVal e As ProcessDirectoryEventArgs)
    Public Shared Event FoundFile(ByVal sender As Object, ByVal e As ProcessDirectoryEventArgs)
    Public Shared Event PreHashCompare(ByVal sender As Object, ByVal e As CopyFileEventArgs)

    ''' <summary>
    ''' When True, UpdateRequired treats files with equal length and equal LastWriteTime as current,
    ''' skipping the version and hash checks.
    ''' </summary>
    Public Shared Sub SetFileUpdateNotRequiredWhenSameSizeAndLastWriteTime(ByVal mode As Boolean)
        b_UpdateNotRequiredWhenSameSizeAndLastWriteTime = mode
    End Sub

    ''' <summary>
    ''' Called last by UpdateRequired, after PreHashCompare; returning True means the target needs
    ''' updating. Assign another function to change how differing content is judged.
    ''' </summary>
    Public Shared UpdateRequiredHashChecker As UpdateRequiredHashCheckerDelegate = AddressOf cfgSupport.DefaultHashChecker

    Private Shared b_UpdateNotRequiredWhenSameSizeAndLastWriteTime As Boolean = False

    ''' <summary>
    ''' Applied only when ProcessControls saves control values; loaded values are not trimmed.
    ''' </summary>
    Public Shared TrimAllValues As Boolean = True
    ''' <summary>
    ''' Set once any loaded value has leading or trailing spaces; nothing in this class clears it.
    ''' </summary>
    Public Shared NonTrimValuesFound As Boolean = False

    ''' <summary>indicates the maximum size of a recently referenced items list</summary>
    Public Shared RecentListSizeCap As Integer = 20

    ''' <summary>
    ''' Every lookup goes through this property; when it is Nothing, FindValueRow and CfgItemExists
    ''' return early.
    ''' </summary>
    Public Overridable Property dsConfig() As ConfigStore
        Get
            Return _dsConfig
        End Get
        Set(ByVal Value As ConfigStore)
            _dsConfig = Value
        End Set
    End Property
    Private _dsConfig As New ConfigStore

    Public Delegate Function UpdateRequiredHashCheckerDelegate(ByVal fromFn As String, ByVal toFn As String) As Boolean

    ''' <summary>
    ''' NestedFileCopy decodes these into three shared flags; for example CheckForObsolete is 1 Or 4
    ''' = 5, setting MissingFilesOnly and DoNotCreateTargetFolders but not AbortOnFirstError.
    ''' </summary>
    <Flags()> Public Enum FileCopyOptions
        ' the values are powers of 2 so that these may be OR'ed together
        MissingFilesOnly = 1
        AbortOnFirstError = 2
        DoNotCreateTargetFolders = 4
        ' Walks an installed tree against its source: BeforeCopyFile is raised only for files
        ' missing from the source, and no folders are created.
        CheckForObsolete = MissingFilesOnly Or DoNotCreateTargetFolders
    End Enum

    ''' <summary>
    ''' When Loading, copies stored values into controls; otherwise copies control state back into
    ''' rows, matching controls by their Tag string. A control with a non-empty Tag is handled
    ''' itself and its children are not visited, while untagged containers are recursed into. The
    ''' tag BLOCK, in any case, skips the control and everything inside it.
    ''' </summary>
    Public Sub ProcessControls(ByRef ControlCollection As  _
                               Control.ControlCollection, ByVal Loading As Boolean)
        Dim sName As String
        Dim ctl As Control
        ' Maps each tag seen in this call to the first control name that used it. Each recursive
        ' call starts with its own dictionary, so duplicates in different containers are not
        ' reported.
        Dim sLoc As New Collections.Specialized.StringDictionary
        Dim CurrRow As ConfigStore.cfgValueRow
        For Each ctl In ControlCollection
            If ctl.Tag Is Nothing Then
                sName = String.Empty
            Else
                sName = TryCast(ctl.Tag, String)
                If sName Is Nothing Then sName = String.Empty
            End If
            If sName.Trim.Length > 0 Then
                If sName.ToUpper = "BLOCK" Then Continue For
                ' A duplicate tag only shows a message; the control is still loaded or saved
                ' against the same row, so on save the later control's value wins.
                If sLoc.ContainsKey(sName) Then
                    MsgBox("Dev Error: " & sName & " already associated with " & sLoc(sName))
                Else
                    ' A $ in a tag is reported, but the control is still registered and processed.
                    If sName.IndexOf("$") <> -1 Then
                        MsgBox("Dev Error: " & sName & " associated with " & _
                            ctl.Name & " has a $ ")
                    End If
                    sLoc.Add(sName, ctl.Name)
                End If
                ' FindValueRow adds a row when the name is new, so both loading and saving leave a
                ' row for every tagged control.
                CurrRow = FindValueRow(sName)
                If Loading Then
                    ' A null value leaves the control as it is, keeping its current state.
                    If Not CurrRow.IsValueNull Then
                        NonTrimValuesFound = NonTrimValuesFound OrElse (CurrRow.Value.Length <> CurrRow.Value.Trim.Length)
                        If Sys.IsOfType(ctl, GetType(CheckBox)) Then
                            Try
                                ' Values are parsed with CBool, so "True", "False" and numeric
                                ' strings such as "1" work; anything else unchecks the box and
                                ' shows a message.
                                If CurrRow.Value <> "" Then
                                    DirectCast(ctl, CheckBox).Checked = CBool(CurrRow.Value)
                                Else
                                    DirectCast(ctl, CheckBox).Checked = False
                                End If
                            Catch ex As Exception
                                DirectCast(ctl, CheckBox).Checked = False
                                MsgBox("Error assigning saved value for " & sName & _
                                       " to checkbox, value= " & CurrRow.Value)
                            End Try
                        ElseIf Sys.IsOfType(ctl, GetType(RadioButton)) Then
                            Try
                                If CurrRow.Value <> "" Then
                                    DirectCast(ctl, RadioButton).Checked = CBool(CurrRow.Value)
                                Else
                                    DirectCast(ctl, RadioButton).Checked = False
                                End If
                            Catch ex As Exception
                                DirectCast(ctl, RadioButton).Checked = False
                                MsgBox("Error assigning saved value for " & sName & _
                                       " to radio button, value= " & CurrRow.Value)
                            End Try
                        ElseIf Sys.IsOfType(ctl, GetType(ComboBox)) Then
                            Try
                                If CurrRow.Value <> "" Then
                                    With DirectCast(ctl, ComboBox)
                                        ' Handling depends on the current SelectedValue: with no
                                        ' value, Text is set; string values select by value;
                                        ' integer values convert the stored string with CInt; any
                                        ' other type sets SelectedText.
                                        If .SelectedValue Is Nothing Then
                                            .Text = CurrRow.Value
                                        ElseIf .SelectedValue.GetType Is GetType(String) Then
                                            .SelectedValue = CurrRow.Value
                                            ' When no item carries the stored value, the selection
                                            ' does not equal it, so the stored string is put into
                                            ' Text instead.
                                            If CStr(.SelectedValue) <> CurrRow.Value Then
                                                .Text = CurrRow.Value
                                            End If
                                        ElseIf .SelectedValue.GetType Is GetType(Integer) Then
                                            .SelectedValue = CInt(CurrRow.Value)
                                        Else
                                            .SelectedText = CurrRow.Value
                                        End If

                                    End With
                                Else
                                    ' An empty stored value clears the selection.
                                    DirectCast(ctl, ComboBox).SelectedIndex = -1
                                End If
                            Catch ex As Exception
                                DirectCast(ctl, ComboBox).SelectedIndex = -1
                                MsgBox("Error assigning saved value for " & sName & _
                                       " to selected item, value= " & CurrRow.Value)
                            End Try
                        Else
                            ' Any other control type takes the value as its Text.
                            ctl.Text = CurrRow.Value
                        End If
                    End If
                Else
                    If Sys.IsOfType(ctl, GetType(CheckBox)) Then
                        ' Booleans are saved through ToString as "True" or "False", which the
                        ' CBool on load reads back.
                        CurrRow.Value = DirectCast(ctl, CheckBox).Checked.ToString()
                    ElseIf Sys.IsOfType(ctl, GetType(RadioButton)) Then
                        CurrRow.Value = DirectCast(ctl, RadioButton).Checked.ToString()
                    ElseIf Sys.IsOfType(ctl, GetType(ComboBox)) Then
                        With DirectCast(ctl, ComboBox)
                            If .SelectedValue IsNot Nothing Then
                                ' A bound value is saved in preference to the display text,
                                ' matching the load branch that selects by value.
                                CurrRow.Value = .SelectedValue.ToString
                            Else
                                CurrRow.Value = .Text
                            End If

                        End With
                    Else
                        CurrRow.Value = ctl.Text
                    End If
                    If TrimAllValues Then CurrRow.Value = CurrRow.Value.Trim()
                End If

            ElseIf (ctl.Controls.Count > 0) Then
                ' Recursion happens only for untagged controls that contain children.
                ProcessControls(ctl.Controls, Loading)
            End If
        Next ctl
    End Sub

    ''' <summary>
    ''' Returns the row whose ItemName matches, or adds an empty row and returns it, so callers get
    ''' a row whenever dsConfig is set. Quotes are doubled for the Select filter: O'Brien becomes
    ''' ItemName='O''Brien'. With several matches the first is returned. Lookup and insert run under
    ''' one lock on dsConfig, so two threads cannot both add the same name.
    ''' </summary>
    Public Function FindValueRow(ByVal itemName As String) As ConfigStore.cfgValueRow
        If dsConfig Is Nothing Then Return Nothing
        Dim sFilter As String = "ItemName='" & Microsoft.VisualBasic.Strings.Replace(itemName, "'", "''") & "'"
        Dim rows() As DataRow
        SyncLock dsConfig
            rows = dsConfig.cfgValue.Select(sFilter)
            If rows.Length > 0 Then
                Dim nRow As ConfigStore.cfgValueRow
                nRow = rows(0)
                Return nRow
            Else
                Dim nRow As ConfigStore.cfgValueRow
                nRow = dsConfig.cfgValue.NewcfgValueRow
                nRow.ItemName = itemName
                dsConfig.cfgValue.AddcfgValueRow(nRow)
                Return nRow
            End If
        End SyncLock
    End Function

    ''' <summary>
    ''' Unlike FindValueRow, this never adds a row. Returning Nothing from a Boolean function yields
    ''' False when dsConfig is Nothing.
    ''' </summary>
    Public Function CfgItemExists(ByVal itemName As String) As Boolean
        If dsConfig Is Nothing Then Return Nothing
        Dim sFilter As String = "ItemName='" & Microsoft.VisualBasic.Strings.Replace(itemName, "'", "''") & "'"
        SyncLock dsConfig
            If dsConfig.cfgValue.Select(sFilter).Length > 0 Then
                Return True
            End If
        End SyncLock
        Return False
    End Function

    ''' <summary>
    ''' dsConfig must be set. The lock is on the row's DataSet, and since a monitor is re-entrant,
    ''' the nested FindValueRow can lock again on the same thread. ResolveItem handlers run on this
    ''' thread while the lock is held.
    ''' </summary>
    Public Function GetCfgItemValue(ByVal itemName As String) As String
        Dim nRow As ConfigStore.cfgValueRow = FindValueRow(itemName)
        Dim iValue As String
        SyncLock nRow.Table.DataSet
            If nRow.IsValueNull Then
                RaiseEvent ResolveItem(Me, itemName)
                nRow = FindValueRow(itemName)
                If nRow.IsValueNull Then Return String.Empty
            End If
            iValue = nRow.Value
        End SyncLock
        ' Expansion happens after the lock is released; for example "$$Root$$\logs" with Root set
        ' to "C:\app" gives "C:\app\logs".
        If iValue.IndexOf("$$") >= 0 Then
            iValue = SubstituteCfgVals(iValue)
        End If
        Return iValue
    End Function
    Public Function GetCfgItemValue( _
     ByVal itemName As String, ByVal defaultValue As String) As String
        ' A missing item, a null value and an empty string all return defaultValue.
        Dim fValue As String = GetCfgItemValue(itemName)
        If fValue = "" Then
            Return defaultValue
        Else
            Return fValue
        End If
    End Function
    Public Function GetCfgItemValue( _
       ByVal itemName As String, ByVal defaultValue As Boolean) As Boolean
        Dim fValue As String = GetCfgItemValue(itemName)
        Dim rValue As Boolean
        If fValue = String.Empty Then
            rValue = defaultValue
        Else
            Try
                ' CBool accepts "True" or "False" in any case and numeric strings; text such as
                ' "yes" throws, giving defaultValue.
                rValue = CBool(fValue)
            Catch ex As Exception
                rValue = defaultValue
            End Try
        End If
        Return rValue
    End Function
    Public Function GetCfgItemValue( _
       ByVal itemName As String, ByVal defaultValue As Integer) As Integer
        Dim fValue As String = GetCfgItemValue(itemName)
        Dim rValue As Integer
        If fValue = String.Empty Then
            rValue = defaultValue
        Else
            Try
                ' Numeric strings are rounded, so "12.6" becomes 13; text or out-of-range numbers
                ' give defaultValue.
                rValue = CType(fValue, Integer)
            Catch ex As Exception
                rValue = defaultValue
            End Try
        End If
        Return rValue
    End Function
    Public Function GetCfgItemValue( _
       ByVal itemName As String, ByVal defaultValue As Date) As Date
        Dim fValue As String = GetCfgItemValue(itemName)
        Dim rValue As Date
        If fValue = String.Empty Then
            rValue = defaultValue
        Else
            Try
                ' Parsed with the current culture's date formats.
                rValue = Convert.ToDateTime(fValue)
            Catch ex As Exception
                rValue = defaultValue
            End Try
        End If
        Return rValue
    End Function
    ''' <summary>
    ''' Creates the row if missing, then writes under the DataSet lock.
    ''' </summary>
    Public Sub SetCfgItemValue(ByVal itemName As String, ByVal itemValue As String)
        Dim nRow As ConfigStore.cfgValueRow = FindValueRow(itemName)
        SyncLock nRow.Table.DataSet
            nRow.Value = itemValue
        End SyncLock
    End Sub
    ''' <summary>
    ''' Writes only when the value is null, so a stored empty string is kept.
    ''' </summary>
    Public Sub SetDefaultCfgItemValue(ByVal itemName As String, ByVal itemValue As String)
        Dim nRow As ConfigStore.cfgValueRow = FindValueRow(itemName)
        If nRow.IsValueNull Then
            nRow.Value = itemValue
        End If
    End Sub
    Public Function SubstituteCfgVals(ByVal intoBlock As String) As String
        Return SubstituteCfgVals(intoBlock, False)
    End Function
    Public Function SubstituteCfgVals(ByVal intoBlock As String, ByVal withHTMLEncoding As Boolean) As String
        Dim CurrRow As ConfigStore.cfgValueRow
        Dim TokenName As String
        Dim CipherToken As String
        Dim ItemValue As String
        For Each CurrRow In dsConfig.cfgValue.Rows
            TokenName = String.Format("$${0}$$", CurrRow.ItemName)
            CipherToken = String.Format("$@{0}@$", CurrRow.ItemName)
            If Not CurrRow.IsValueNull Then
                ' This cheaply skips rows whose name does not appear in the block.
                If intoBlock.IndexOf(CurrRow.ItemName) < 0 Then Continue For
                ' bEncrypt is True when the plain $$name$$ token is present.
                Dim bEncrypt As Boolean = intoBlock.IndexOf(TokenName) >= 0
                Dim bHaveCipherToken As Boolean = intoBlock.IndexOf(CipherToken) >= 0
                If bEncrypt OrElse bHaveCipherToken Then
                    Dim iStackLevel As Integer = 0
                    Try
                        ' Recursion through GetCfgItemValue has no cycle check, so depth is
                        ' measured by stack frames. An item that refers to itself, such as A =
                        ' "$$A$$", stops with a marker text once more than 200 frames are on the
                        ' stack. If the stack cannot be read, the level is -1 and expansion
                        ' continues.
                        Dim st As New StackTrace
                        iStackLevel = st.FrameCount
                    Catch ex As Exception
                        iStackLevel = -1
                    End Try
                    If iStackLevel > 200 Then ' endless loop detected
                        ItemValue = "!!EndlessSubstitutionLoop!!"
                    Else
                        ItemValue = GetCfgItemValue(CurrRow.ItemName)
                    End If
                    ' An empty key leaves the $$name$$ value unencrypted but makes a $@name@$
                    ' token throw.
                    Dim ObfuscationKey As String = GetCfgItemObfuscationKey(CurrRow.ItemName)
                    If bEncrypt Then
                        If withHTMLEncoding Then ItemValue = System.Security.SecurityElement.Escape(ItemValue)
                        If ObfuscationKey.Length > 0 Then ItemValue = S.Encrypt(ItemValue, ObfuscationKey)
                        'USE LOWER CASE "True" or "False" when the value looks like a boolean
                        If General.InList(ItemValue, "False", "True") Then ItemValue = ItemValue.ToLower
                        ' Replace changes every occurrence of the token in the block.
                        intoBlock = intoBlock.Replace(TokenName, ItemValue)
                    End If
                    If bHaveCipherToken Then
                        If ObfuscationKey.Length <= 0 Then
                            ' The exception ends the whole substitution; replacements already made
                            ' in this call are not returned.
                            Throw New ApplicationException(String.Format(" $@ Encryption key not defined for obf.{0} ", CurrRow.ItemName))
                        End If
                        ItemValue = S.Encrypt(ItemValue, ObfuscationKey)
                        intoBlock = intoBlock.Replace(CipherToken, ItemValue)
                    End If
                End If
            End If
        Next
        Return intoBlock
    End Function
#Region "Obfuscation Support"
    ''' <summary>
    ''' The key is the value of the item named "obf." plus the item name. A value starting with =
    ''' names another item holding the key: obf.Pwd = "=MasterKey" returns MasterKey's value. If
    ''' that item does not exist, the text including = is used. Only one level is followed, and $$
    ''' tokens in the key are expanded.
    ''' </summary>
    Private Function GetCfgItemObfuscationKey(ByVal itemName As String) As String
        Dim ObfuscationKey As String = String.Empty
        If CfgItemExists("obf." & itemName) Then
            ObfuscationKey = GetCfgItemValue("obf." & itemName, "")
            If ObfuscationKey.Length > 0 AndAlso _
                ObfuscationKey.StartsWith("=") AndAlso _
                    CfgItemExists(ObfuscationKey.Substring(1)) Then
                ObfuscationKey = GetCfgItemValue(ObfuscationKey.Substring(1), "")
            End If
        End If
        Return ObfuscationKey
    End Function

#End Region

#Region "STATIC Copy, tree processing"
    ''' <summary>
    ''' Same result as CountDirFiles.
    ''' </summary>
    Public Shared Function NestedFileCount(ByVal thePath As String) As Integer
        Return CountDirFiles(thePath)
    End Function

    ''' <summary>
    ''' These options belong to the current NestedFileCopy and are read by ProcessCopyTree and
    ''' UpdateRequired.
    ''' </summary>
    Private Shared AbortCopyIfFailed As Boolean = False
    Private Shared MissingFilesOnly As Boolean = False
    Private Shared DoNotCreateTargetFolders As Boolean = False
    ''' <summary>
    ''' Failures in the current NestedFileCopy, returned and reset to zero at its end.
    ''' </summary>
    Private Shared FailedCopyCount As Integer

    Public Shared Function NestedFileCopy(ByVal theSource As String, ByVal theTarget As String, ByVal CopyOptions As FileCopyOptions) As Integer
        ' Options are kept in shared fields, so only one tree copy can run at a time.
        ' MissingFilesOnly is cleared on return, so later UpdateRequired calls are not
        ' affected by it.
        AbortCopyIfFailed = (CopyOptions And FileCopyOptions.AbortOnFirstError) = FileCopyOptions.AbortOnFirstError
        MissingFilesOnly = (CopyOptions And FileCopyOptions.MissingFilesOnly) = FileCopyOptions.MissingFilesOnly
        DoNotCreateTargetFolders = (CopyOptions And FileCopyOptions.DoNotCreateTargetFolders) = FileCopyOptions.DoNotCreateTargetFolders
        FailedCopyCount = 0
        Try
            ProcessCopyTree(theSource, theTarget)
        Finally
            MissingFilesOnly = False
        End Try
        ' The count is copied before the reset, so the next call starts at zero. AbortCopyIfFailed
        ' and DoNotCreateTargetFolders keep their values until the next NestedFileCopy.
        Dim returnValue As Integer = FailedCopyCount
        FailedCopyCount = 0
        Return returnValue
    End Function

    Public Shared Function NestedFileCopy(ByVal theSource As String, ByVal theTarget As String, ByVal AbortOnFail As Boolean) As Integer
        Dim cOptions As FileCopyOptions
        ' With AbortOnFail False, cOptions stays 0: changed files are copied too, folders are
        ' created, and copying continues past failures.
        If AbortOnFail Then cOptions = FileCopyOptions.AbortOnFirstError
        Return NestedFileCopy(theSource, theTarget, cOptions)
    End Function
    Public Shared Function NestedFileCopy(ByVal theSource As String, ByVal theTarget As String) As Integer
        Return NestedFileCopy(theSource, theTarget, False)
    End Function

    ''' <summary>
    ''' Counts the files in thePath and, recursively, in all its subfolders. Exceptions from
    ''' GetFiles or GetDirectories, such as for a missing path, reach the caller.
    ''' </summary>
    Public Shared Function CountDirFiles(ByVal thePath As String) As Integer
        Dim sRow As String
        Dim DirList As String() = Directory.GetFiles(thePath, "*.*")
        Dim Result As Integer
        Result += DirList.Length

        Dim TreeList As String() = Directory.GetDirectories(thePath)
        For Each sRow In TreeList
            Result += CountDirFiles(sRow)
        Next
        Return Result
    End Function

    ''' <summary>
    ''' descends into each sub-directory of the specified path raising the FoundFile and BeforeDirProcess events 
    ''' to process files as appropriate 
    ''' </summary>
    ''' <param name="thePath">the folder to descend into looking for sub-directories to process and files within that folder</param>
    Public Shared Sub ProcessTree(ByVal thePath As String)
        ' FoundFile receives the source file path. Cancelling it leaves this folder at once,
        ' skipping its remaining files and all its subfolders, while the parent continues with its
        ' next subfolder. Increment is raised only for files not cancelled.
        Dim sRow As String
        Dim DirList As String() = Directory.GetFiles(thePath, "*.*")
        Dim TreeList As String() = Directory.GetDirectories(thePath)
        ' first do all files in this directory
        For Each sRow In DirList
            Dim cfp As New ProcessDirectoryEventArgs(sRow)
            RaiseEvent FoundFile(Nothing, cfp)
            If cfp.Cancel Then Exit Sub
            RaiseEvent Increment()
        Next
        ' Second process each directory beneath this one recursively
        For Each sRow In TreeList
            ' BeforeDirProcess receives the source subfolder path; cancelling skips only that
            ' subtree.
            Dim e As New ProcessDirectoryEventArgs(sRow)
            RaiseEvent BeforeDirProcess(Nothing, e)
            If Not e.Cancel Then ProcessTree(sRow)
        Next
    End Sub

    ''' <summary>
    ''' descends into each sub-directory of the specified path raising the FoundFile and BeforeDirProcess events 
    ''' to process files as appropriate 
    ''' </summary>
    ''' <param name="thePath">the folder to descend into looking for sub-directories to process and files within that folder</param>
    Public Shared Sub ProcessCopyTree(ByVal thePath As String, ByVal targetPath As String)
        ' Reads the shared options set by NestedFileCopy; when called directly, it uses whatever
        ' values they last held.
        Dim sRow As String
        Dim sTarget As String
        Dim DirList As String() = Directory.GetFiles(thePath, "*.*")
        Dim TreeList As String() = Directory.GetDirectories(thePath)
        Dim fExists As Boolean
        ' first do all files in this directory
        For Each sRow In DirList
            ' With AbortOnFirstError, the first failure ends this folder's files. Every later call
            ' also stops before its first file, though subfolders are still visited and created.
            If AbortCopyIfFailed AndAlso FailedCopyCount > 0 Then Exit Sub
            sTarget = Path.Combine(targetPath, S.JustFName(sRow))
            fExists = File.Exists(sTarget)
            Dim cfp As New ProcessDirectoryEventArgs(sRow)
            RaiseEvent FoundFile(Nothing, cfp)
            ' A file is copied when FoundFile was not cancelled and the target is missing or
            ' UpdateRequired says it differs. Under MissingFilesOnly, UpdateRequired returns
            ' False, so only missing targets are copied. A cancelled file is reported as up to
            ' date.
            If Not cfp.Cancel AndAlso (Not fExists OrElse UpdateRequired(sRow, sTarget)) Then ' !copy
                Dim cfa As New CopyFileEventArgs(sRow, sTarget)
                RaiseEvent BeforeCopyFile(Nothing, cfa)
                If Not cfa.Cancel Then
                    ' A read-only target is reset to Normal first, since File.Copy cannot
                    ' overwrite a read-only file.
                    If fExists AndAlso Sys.BitsSet(File.GetAttributes(sTarget), FileAttributes.ReadOnly) Then
                        File.SetAttributes(sTarget, FileAttributes.Normal)
                    End If
                    Try
                        File.Copy(sRow, sTarget, True)
                        ' UpdateRequired runs again after the copy, repeating the version and hash
                        ' checks and raising PreHashCompare a second time; a target that still
                        ' differs counts as a failure.
                        If UpdateRequired(sRow, sTarget) Then
                            FailedCopyCount += 1
                            RaiseEvent Status(sRow & " - <<< Copy Failed <<< (update still required after copy?) ")
                        End If
                    Catch ex As Exception
                        FailedCopyCount += 1
                        RaiseEvent Status(sRow & " - <<< Copy Failed <<< " & ex.Message)
                    End Try
                End If
            Else
                ' Status lines for skipped files start with #.
                RaiseEvent Status("#" & sRow & " - is up to date")
            End If
            ' Raised once per file examined, so CountDirFiles on the source gives the expected
            ' total when nothing is cancelled or aborted.
            RaiseEvent Increment()
        Next
        ' Second process each directory beneath this one recursively
        For Each sRow In TreeList
            sTarget = Path.Combine(targetPath, S.JustFName(sRow))
            ' Unlike ProcessTree, BeforeDirProcess here receives the target folder path;
            ' cancelling skips the subtree.
            Dim e As New ProcessDirectoryEventArgs(sTarget)
            RaiseEvent BeforeDirProcess(Nothing, e)
            If Not e.Cancel Then
                ' With DoNotCreateTargetFolders, a missing target folder is not created, yet
                ' recursion still runs. Every file there then counts as missing, and unless
                ' BeforeCopyFile cancels it, its copy throws and is counted as failed.
                If Not Directory.Exists(sTarget) AndAlso Not DoNotCreateTargetFolders Then
                    Directory.CreateDirectory(sTarget)
                End If
                ProcessCopyTree(sRow, sTarget)
            End If
        Next
    End Sub

    ''' <summary>
    ''' File.Copy here does not overwrite, and any exception it throws reaches the caller.
    ''' </summary>
    Public Shared Function CopyIfMissing(ByVal fromFn As String, ByVal toFn As String) As Boolean
        If Not File.Exists(toFn) Then
            File.Copy(fromFn, toFn)
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Copies when the target is missing or UpdateRequired says it differs, clearing a read-only
    ''' target first. MissingFilesOnly is cleared when NestedFileCopy returns, so outside a tree
    ''' copy all checks apply. Returns True only when the copy finished; exceptions reach the
    ''' caller.
    ''' </summary>
    Public Shared Function CopyIfNewer(ByVal fromFn As String, ByVal targetFn As String) As Boolean
        Dim returnValue As Boolean = False
        Dim fileExists As Boolean = File.Exists(targetFn)
        ' This function reads MissingFilesOnly through UpdateRequired.
        Dim savedMFO As Boolean = MissingFilesOnly
        If Not fileExists OrElse UpdateRequired(fromFn, targetFn) Then
            Try
                If fileExists AndAlso Sys.BitsSet(File.GetAttributes(targetFn), FileAttributes.ReadOnly) Then
                    File.SetAttributes(targetFn, FileAttributes.Normal)
                End If
                File.Copy(fromFn, targetFn, True)
                returnValue = True
            Finally
                MissingFilesOnly = savedMFO
            End Try
        End If

        Return returnValue
    End Function

    ''' <summary>
    ''' Returns True when the strings from GetFileHash differ for the two files.
    ''' </summary>
    Public Shared Function DefaultHashChecker(ByVal fromFn As String, ByVal toFn As String) As Boolean
        Dim fromHash As String = GetFileHash(fromFn)
        Dim toHash As String = GetFileHash(toFn)
        Return fromHash <> toHash
    End Function

    ''' <summary>
    ''' Checks run in order. MissingFilesOnly gives False, and different lengths give True.
    ''' Optionally, equal size and write time give False. For .dll and .exe, a BaseIsOlder result
    ''' from Sys.CompareFileVersion(toFn, fromFn) gives True. Then PreHashCompare may cancel, giving
    ''' False, and otherwise the hash checker decides. For example, two .txt files of equal size go
    ''' straight to the hash step.
    ''' </summary>
    Public Shared Function UpdateRequired(ByVal fromFn As String, ByVal toFn As String) As Boolean
        If MissingFilesOnly Then
            Return False
        End If

        ' FileInfo.Length throws for a missing file, so both files must exist; the callers test
        ' the target's existence first.
        Dim fromFInfo As New FileInfo(fromFn)
        Dim toFInfo As New FileInfo(toFn)
        If fromFInfo.Length <> toFInfo.Length Then Return True

        If b_UpdateNotRequiredWhenSameSizeAndLastWriteTime AndAlso fromFInfo.Length = toFInfo.Length AndAlso fromFInfo.LastWriteTime = toFInfo.LastWriteTime Then
            Return False
        End If

        Select Case Path.GetExtension(toFn).ToLower
            Case ".dll", ".exe"
                Dim myVersionStatus As Sys.CompareFileVersionResult = Sys.CompareFileVersion(toFn, fromFn)
                ' Only a BaseIsOlder result returns True. Every other version result falls through to the
                ' hash test.
                If myVersionStatus <> Sys.CompareFileVersionResult.NoCheck Then
                    Select Case myVersionStatus
                        Case Sys.CompareFileVersionResult.BaseIsOlder
                            Return True
                        Case Sys.CompareFileVersionResult.Same
                            'look at hashes
                    End Select
                End If
        End Select  ' else fall thru to hash test

        Dim cfa As New CopyFileEventArgs(fromFn, toFn)
        RaiseEvent PreHashCompare(Nothing, cfa)
        ' A cancelled PreHashCompare reports the files as current, so no copy happens.
        If cfa.Cancel Then Return False
        Return UpdateRequiredHashChecker(fromFn, toFn)
    End Function

#End Region

    ''' <summary>
    ''' Shared hashing entry point used by DefaultHashChecker.
    ''' </summary>
    Public Shared Function GetFileHash(ByVal fn As String) As String
        Return UtilityToolkit.IO.HashForFile(fn)
    End Function

#Region "Recent File Management"
    ''' <summary>
    ''' Records that keyValue under ResourceID was used now: an existing pair only gets its time
    ''' refreshed, while a new pair is added and that ResourceID's list trimmed. With the cap of 20,
    ''' adding a 21st entry sorts newest first and deletes index 20, the oldest. Only one row is
    ''' removed per add.
    ''' </summary>
    Public Sub SetRecentResourceUsed(ByVal ResourceID As String, ByVal keyValue As String)
        If dsConfig Is Nothing Then Exit Sub
        With dsConfig
            Dim aRow As ConfigStore.RecentResourceRow = .RecentResource.FindByResourceIDkeyvalue(ResourceID, keyValue)
            If aRow IsNot Nothing Then
                aRow.OpenedWhen = Now
            Else
                aRow = .RecentResource.NewRecentResourceRow
                aRow.ResourceID = ResourceID
                aRow.keyvalue = keyValue
                aRow.OpenedWhen = Now
                .RecentResource.AddRecentResourceRow(aRow)
                ' This sort affects only the table's default view; the trim below uses Select with
                ' its own sort order.
                .RecentResource.DefaultView.Sort = "OpenedWhen desc"
                Dim rRows() As DataRow = .RecentResource.Select("ResourceID = '" & Microsoft.VisualBasic.Strings.Replace(ResourceID, "'", "''") & "'", "OpenedWhen desc")
                If rRows.Length > RecentListSizeCap Then
                    rRows(RecentListSizeCap).Delete()
                    ' AcceptChanges removes the deleted row from the table and also marks every
                    ' other pending change in dsConfig as accepted.
                    .AcceptChanges()
                End If
            End If
        End With

    End Sub

#End Region

End Class ' cfgSupport
