' Edits a batch-load configuration dataset (one Config row plus a Folder table) and holds a single
' web-service login shared by every instance of the form. Loading the form, leaving the URL box
' and pressing OK each run CheckService, which builds a proxy, logs in through AuthenticateWS and
' merges the service's doc type list into the configuration. The credentials and the open session
' live in shared fields, so AuthenticateWS, ReAuthenticateWS and DisconnectWS must keep them in
' step: a login records its proxy, and the previous session is closed before the next login. OK
' copies doc type names into the folder rows, then SaveConfig writes the XML to isolated storage
' and a second copy under local application data.
Option Explicit On 

Imports Bradenex.DashboardRemoteInterface
Imports Bradenex.DashboardRemoteInterface.RemoteChannelLink
Imports Bradenex.DashboardRemoteInterface.WebDataPortal
Imports System.IO

Public Class frmConfig

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Const nBatchTypeGridCol As Integer = 4


    ''' <summary>
    ''' Key of the single "AP Scan" doc type row added when login fails, and the default doc type
    ''' for new folder rows.
    ''' </summary>
    Public Const APSCAN_DOCTYPE As String = "6B6B0D7B-99A2-462C-9F1F-7F25AE1B85B4"
    Public Shared ReadOnly sConfigFn As String = "sfBatchLoadConfig.xml"
    ''' <summary>
    ''' Last credentials that logged in successfully, reused by AuthenticateWS for the same user and
    ''' by ReAuthenticateWS without a prompt.
    ''' </summary>
    Private Shared SavedPW As String
    Private Shared SavedUID As String
    ''' <summary>
    ''' The one session recorded for the whole process, so DisconnectWS can close it even when a
    ''' caller passes Nothing.
    ''' </summary>
    Private Shared IsConnected As Boolean = False
    Private Shared ConnectedDAL As WebDataPortal.sfData
    ''' <summary>
    ''' Merge copies the caller's rows into the form's own dsConfig, and all edits are made on that
    ''' copy.
    ''' </summary>
    Public Sub New(ByVal ds As dsBatchLoadConfig)
        Me.New()
        dsConfig.Merge(ds)
    End Sub
    Private Sub StatusMsg(ByVal msg As String)
        ' Requires the form's Owner to be a frmMain; the cast fails if the form is shown without
        ' one.
        CType(Me.Owner, frmMain).StatusMsg(msg)
    End Sub

    ''' <summary>
    ''' Returns "OK", "Canceled ..." or "Bad credentials ...", and callers treat a length of 2 or
    ''' less as success. The password comes from the config row first, then from the cache if the
    ''' user name matches, and only then from the frmPW prompt. Example: config user "alice" with an
    ''' empty password and SavedUID "alice" logs in with SavedPW and shows no dialog.
    ''' </summary>
    Public Shared Function AuthenticateWS(ByVal odal As WebDataPortal.sfData, ByVal dsCfg As dsBatchLoadConfig) As String
        Dim sPW As String = String.Empty
        Dim frmDialog As frmPW

        ' Closes the old session first, so that only one is ever recorded.
        If IsConnected Then DisconnectWS(odal)

        If Not dsCfg.Config(0).IsUserPwNull Then sPW = dsCfg.Config(0).UserPw

        If sPW.Length = 0 AndAlso SavedUID = dsCfg.Config(0).UserName Then   ' we cached password and ID for this config instance
            sPW = SavedPW
        End If

        If sPW = "" Then             ' bind the batch load dataset to the PW screen
            frmDialog = New frmPW(dsCfg)
            frmDialog.SiteInfo = String.Format("Connecting to {0} as {1}", dsCfg.Config(0).ServiceUrl, dsCfg.Config(0).UserName)
            ' Cancelling returns before any shared state changes.
            If frmDialog.ShowDialog = DialogResult.Cancel Then Return "Canceled ..."
            sPW = frmDialog.HashedPW
        End If

        If Not odal.Authenticate(dsCfg.Config(0).UserName, sPW, True) Then
            ' A failed login clears only the password, so ReAuthenticateWS returns False until the
            ' next successful login.
            SavedPW = String.Empty
            Return "Bad credentials ..."
        Else
            IsConnected = True
            ConnectedDAL = odal
            SavedPW = sPW
            SavedUID = dsCfg.Config(0).UserName
            Return "OK"
        End If
    End Function
    Public Shared Sub DisconnectWS(ByVal odal As WebDataPortal.sfData)
        ' A missing proxy, or one with no session id, is replaced by the recorded proxy so the
        ' real session still gets closed.
        If (odal Is Nothing OrElse odal.SessionHeaderValue.SessionId Is Nothing) AndAlso IsConnected AndAlso Not (ConnectedDAL Is Nothing) Then odal = ConnectedDAL

        If odal Is Nothing Then Return
        If Not IsConnected Then Return
        odal.CloseWebServiceSession()

        ' If the recorded proxy holds a different session than the one just closed, it is closed
        ' too, so no session stays open.
        If Not (ConnectedDAL Is Nothing) AndAlso ConnectedDAL.SessionHeaderValue.SessionId <> odal.SessionHeaderValue.SessionId Then ConnectedDAL.CloseWebServiceSession()
        ConnectedDAL = Nothing
        IsConnected = False

    End Sub

    ''' <summary>
    ''' Logs in again with the cached credentials and no prompt, and returns False when nothing is
    ''' cached or the login fails.
    ''' </summary>
    Public Shared Function ReAuthenticateWS(ByVal odal As WebDataPortal.sfData) As Boolean
        If String.IsNullOrEmpty(SavedUID) OrElse String.IsNullOrEmpty(SavedPW) Then Return False

        If IsConnected Then DisconnectWS(odal)

        If Not odal.Authenticate(SavedUID, SavedPW, True) Then
            SavedPW = String.Empty
            Return False
        Else
            IsConnected = True
            ConnectedDAL = odal
            Return True
        End If

    End Function

    Private Sub frmConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        StatusMsg("Loading configuration editor...")

        ' Creates a default Config row when none exists, because the code throughout reads
        ' Config(0).
        If dsConfig.Config.Count = 0 Then
            With dsConfig.Config
                Dim cfgStub As dsBatchLoadConfig.ConfigRow = .NewConfigRow
                .AddConfigRow(cfgStub)
                With .Item(0)
                    .Path = ""
                    .Mask = "*.TIF"
                    .ServiceUrl = "???/sfPMS"
                    .CopyLocal = False
                    .WithoutSep = 0
                End With
            End With
        End If

        '--- Load the doctype list

        CheckService()

        ' Only writes debug output showing whether txtPath is bound to dsConfig.
        If txtPath.DataBindings.Item(0).DataSource Is dsConfig Then
            Debug.WriteLine("OK")
        Else
            Debug.WriteLine("???")
        End If


        StatusMsg("Waiting for configuration ...")


    End Sub

    Private Sub cmdBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowse.Click
        ' If the dialog is cancelled, SelectedPath keeps the value set here, so the path box is
        ' unchanged.
        FolderBrowserDialog1.SelectedPath = txtPath.Text
        FolderBrowserDialog1.ShowDialog(Me)
        txtPath.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    ''' <summary>
    ''' Returns False only when the proxy can't be built or a call throws. A failed login still
    ''' returns True, with the fallback doc type list in place.
    ''' </summary>
    Private Function CheckService(Optional ByVal reportBadUrl As Boolean = False) As Boolean
        Dim oDal As WebDataPortal.sfData
        Dim sVersion As String
        Try
            oDal = NewDirectWebServiceProxy(dsConfig.Config(0).ServiceUrl)
        Catch ex As Exception
            If reportBadUrl Then MsgBox(ex.Message & " attempting to connect to " & dsConfig.Config(0).ServiceUrl)
            Return False
        End Try

        Try
            StatusMsg("Checking data service ...")
            ' Passing Nothing makes DisconnectWS close the recorded session.
            If IsConnected Then DisconnectWS(Nothing)

            ' If the service is unreachable, this call throws into the Catch below before any
            ' login is attempted.
            sVersion = oDal.Hello()
            If AuthenticateWS(oDal, dsConfig).Length <= 2 Then
                ' The list is fetched only while it is empty, so later checks reuse the first
                ' result.
                If dsPMData.DocTypeList.Count = 0 Then
                    Dim odsCodeData As New WebDataPortal.LVData
                    Dim rawdsCodeData As DataSet = Nothing
                    If oDal.GetCodeAndConfigTables(Date.MinValue, rawdsCodeData) AndAlso rawdsCodeData.Tables.Contains(odsCodeData.DocTypeList.TableName) Then
                        odsCodeData.Merge(rawdsCodeData.Tables(odsCodeData.DocTypeList.TableName))
                    End If
                    For Each orDoc As LVData.DocTypeListRow In odsCodeData.DocTypeList
                        ' ItemArray copies values by position, so the column order of both tables
                        ' must match. Only rows marked SiteActive are kept.
                        If orDoc.SiteActive Then dsPMData.DocTypeList.Rows.Add(orDoc.ItemArray)
                    Next
                    dsPMData.DocTypeList.AcceptChanges()
                End If

            Else
                ' Adds one "AP Scan" row so folders still have a doc type when the service can't
                ' be used.
                If dsPMData.DocTypeList.Count = 0 Then
                    ' add the DocTypeKey for AP Scanning
                    Dim orDocType As PMData.DocTypeListRow = dsPMData.DocTypeList.NewDocTypeListRow
                    UtilityToolkit.DataAccessLayerBase.DefaultColumnValues(orDocType, dsPMData.DocTypeList)
                    With orDocType
                        .DocTypeKey = New Guid(APSCAN_DOCTYPE)
                        .DocType = "AP Scan"
                        .SiteName = "AP Scan"
                        .Product = "S"
                    End With
                    dsPMData.DocTypeList.AddDocTypeListRow(orDocType)
                End If
            End If

            ' Replaces the stored list only if more than the fallback row was loaded, or if none
            ' is stored. Example: offline, the count is 1 and dsConfig already holds a list, so
            ' the list saved earlier is kept.
            If dsPMData.DocTypeList.Count > 1 OrElse dsConfig.Tables.Contains(dsPMData.DocTypeList.TableName) = False Then
                ' Removing the table first means Merge brings in a fresh copy instead of blending
                ' rows into the old one.
                If dsConfig.Tables.Contains(dsPMData.DocTypeList.TableName) Then dsConfig.Tables.Remove(dsPMData.DocTypeList.TableName)
                dsPMData.DocTypeList.AcceptChanges()
                dsConfig.Merge(dsPMData.DocTypeList)
            End If

            Return True
        Catch ex As Exception
            MsgBox(ex.Message & " attempting to connect to " & oDal.Url)
            Return False
        End Try

    End Function

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim oDoc As dsBatchLoadConfig.FolderRow
        ' Commits pending edits in the bound controls before the rows are read.
        Me.BindingContext(dsConfig).EndCurrentEdit()
        Me.BindingContext(dsConfig, "Config").EndCurrentEdit()
        Me.BindingContext(dsConfig, "Folder").EndCurrentEdit()

        If dsConfig.Config(0).Path = "" Then
            MsgBox("Path is required")
        Else
            If dsConfig.Config(0).WithoutSep <> spnPagesPer.Value Then
                dsConfig.Config(0).WithoutSep = CInt(spnPagesPer.Value)
            End If
            ' The version is cleared here and set only through SaveServiceVersion.
            dsConfig.Config(0).ServiceVersion = String.Empty
            ' A bad URL is reported and the form stays open. A failed login does not block saving.
            If Not CheckService(True) Then Return
            ' Updates each folder's DocType name to match its key in the current doc type list.
            For Each oDoc In dsConfig.Folder
                If Not dsPMData.DocTypeList.FindByDocTypeKey(oDoc.DocTypeKey) Is Nothing Then
                    With dsPMData.DocTypeList.FindByDocTypeKey(oDoc.DocTypeKey)
                        If oDoc.IsDocTypeNull OrElse oDoc.DocType <> .DocType Then
                            oDoc.DocType = .DocType
                        End If
                    End With
                End If
            Next
            Try
                StatusMsg("Saving configuration ...")
                ' SaveConfig shows its own errors, and on False the form stays open.
                If Not SaveConfig(dsConfig) Then Return
            Catch ex2 As FileNotFoundException
                ' Didn't find it - that's OK

            Catch ex As Exception
                If MsgBox(ex.Message & vbCrLf & "Details?", MsgBoxStyle.YesNo, "Close Configuration") = MsgBoxResult.Yes Then
                    MsgBox(ex.ToString)
                End If
            End Try

            Me.DialogResult = DialogResult.OK
            StatusMsg("Configuration saved ...")
            Me.Close()
        End If
    End Sub

    Public Shared Function SaveConfig(ByVal ds As dsBatchLoadConfig) As Boolean
        ' Writes two copies: one in the per-user, per-assembly isolated store and one in the local
        ' application data folder.
        Dim msf As IsolatedStorage.IsolatedStorageFile = IsolatedStorage.IsolatedStorageFile.GetUserStoreForAssembly()
        Try
            Try
                ' OpenOrCreate does not truncate, so the old file is deleted first to stop a
                ' shorter XML from leaving stale bytes at its end.
                msf.DeleteFile(sConfigFn)
            Catch
            End Try
            Dim fs As New IsolatedStorage.IsolatedStorageFileStream(sConfigFn, FileMode.OpenOrCreate, msf)
            ds.WriteXml(fs)
            fs.Close()
            '
            '--- Write it elsewhere where we can load it from if I update with an OCX
            '
            Try
                Dim sBasePath As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData)
                Dim sPath As String = IO.Path.Combine(sBasePath, sConfigFn)
                ds.WriteXml(sPath)
            Catch ex As Exception
                ' A failure writing the second copy is only traced and still returns True.
                Trace.WriteLine(String.Format("{0}: <!> {1} - {2} ", Now.ToLongTimeString, System.Reflection.MethodBase.GetCurrentMethod.Name, ex.ToString))
            End Try

            Return True
        Catch ex As FileNotFoundException
        Catch ex As Exception
            If MsgBox(ex.Message & vbCrLf & "Details?", MsgBoxStyle.YesNo, "Save Configuration") = MsgBoxResult.Yes Then
                MsgBox(ex.ToString)
            End If
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Stores the version in Config(0) and saves the whole configuration.
    ''' </summary>
    Public Shared Function SaveServiceVersion(ByVal ds As dsBatchLoadConfig, ByVal versionFound As String) As Boolean
        ds.Config(0).ServiceVersion = versionFound
        Return SaveConfig(ds)
    End Function

    Private Sub txtPW_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPW.Leave
        If txtPW.Modified Then
            ' Replaces the typed password with a hash salted with the lower-cased, trimmed user id
            ' plus "@". Only edited text is hashed, so text that was already hashed is not hashed
            ' again.
            txtPW.Text = UtilityToolkit.IO.HashForString(txtPW.Text.Trim, txtUID.Text.ToLower.Trim & "@")
        End If
    End Sub

    Private Sub txtUID_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUID.Leave
        If txtUID.Modified Then
            ' The hash depends on the user id, so changing the user clears the password and it
            ' must be typed again.
            txtPW.Text = ""
            txtUID.Modified = False
        End If
    End Sub

    Private Sub txtDataUrl_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDataUrl.Leave
        ' Runs the check against the new URL.
        CheckService()
    End Sub

    Private Sub grdFolders_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles grdFolders.CellValidating
        If grdFolders.Columns(e.ColumnIndex).Name = "gdcCatalogPath" Then
            ' A catalog path of two or more characters must start with "\". Example: "ab" is
            ' rejected, while "\ab", "x" and an empty value pass.
            If e.FormattedValue.ToString.Length > 1 AndAlso Not e.FormattedValue.ToString.StartsWith("\") Then

                e.Cancel = True
                grdFolders.Rows(e.RowIndex).ErrorText = "Catalog Folder path must begin with a \"
            End If
        End If
        ' Clears any earlier error once the value passes.
        If Not e.Cancel Then grdFolders.Rows(e.RowIndex).ErrorText = String.Empty
    End Sub

    ''' <summary>
    ''' Handling this event replaces the grid's default error dialog with a trace line and sets
    ''' Cancel.
    ''' </summary>
    Private Sub grdFolders_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles grdFolders.DataError
        Dim msg As String = String.Format("Error in row {0}, {1} - {2}", e.RowIndex, e.ColumnIndex, e.Exception.Message)
        Trace.WriteLine(msg)
        e.Cancel = True

    End Sub

    Private Sub grdFolders_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles grdFolders.DefaultValuesNeeded
        If e.Row.IsNewRow Then
            With CType(e.Row.DataBoundItem, dsBatchLoadConfig.FolderRow)

            End With
            ' Defaults are set by cell index, so reordering the grid columns changes which field
            ' each value lands in.
            e.Row.Cells(0).Value = "new"
            e.Row.Cells(1).Value = New Guid(APSCAN_DOCTYPE)
            e.Row.Cells(2).Value = False
            e.Row.Cells(3).Value = "Varies"
            e.Row.Cells(4).Value = -1
            e.Row.Cells(5).Value = "AUTO"
            e.Row.Cells(6).Value = False
            e.Row.Cells(7).Value = True
            e.Row.Cells(8).Value = "\"
        End If
    End Sub

    Private Sub TabControl1_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        ' Syncs the Folder table with the subfolders of Path each time the folder tab is opened.
        If e.TabPage Is tpFolder Then
            If dsConfig.Config(0).IsPathNull OrElse dsConfig.Config(0).Path.Length = 0 OrElse Not IO.Directory.Exists(dsConfig.Config(0).Path) Then
                MsgBox("Please specify the folder path location first")
                Return
            End If

            ' GetDirectories returns full paths, so the loop cuts them to the last segment to
            ' match the Name values.
            Dim sDirs() As String = IO.Directory.GetDirectories(dsConfig.Config(0).Path)
            Dim sCmd As String = String.Empty
            If sDirs.Length > 0 Then
                For k As Integer = 0 To sDirs.Length - 1
                    sDirs(k) = IO.Path.GetFileName(sDirs(k))
                Next
                sCmd = String.Format("name not in ( {0} )", FormatInList(sDirs))
                ' Deletes rows whose folder no longer exists. Example: subfolders A and B, with
                ' rows A and C, deletes C and later adds B.
                For Each orw2del As dsBatchLoadConfig.FolderRow In dsConfig.Folder.Select(sCmd)
                    dsConfig.Folder.FindByName(orw2del.Name).Delete()
                Next
            Else
                ' With no subfolders, rows are kept but marked inactive, because the filter would
                ' be an empty list.
                For Each orw2del As dsBatchLoadConfig.FolderRow In dsConfig.Folder
                    orw2del.Active = False
                Next
            End If
            For Each orw As dsBatchLoadConfig.FolderRow In dsConfig.Folder
                If orw.IsDocTypeKeyNull Then
                    orw.DocTypeKey = New Guid(APSCAN_DOCTYPE)
                End If
                If Not dsPMData.DocTypeList.FindByDocTypeKey(orw.DocTypeKey) Is Nothing Then
                    With dsPMData.DocTypeList.FindByDocTypeKey(orw.DocTypeKey)
                        If orw.IsDocTypeNull OrElse orw.DocType <> .DocType Then
                            orw.DocType = .DocType
                        End If
                    End With
                End If
            Next
            For Each s As String In sDirs
                s = IO.Path.GetFileName(s)
                If dsConfig.Folder.FindByName(s) Is Nothing Then
                    ' A new subfolder gets a row with the AP Scan key and the defaults shown.
                    dsConfig.Folder.AddFolderRow(s, "Scanned AP Doc", True, New Guid(APSCAN_DOCTYPE), "Varies", -1, String.Empty, "AUTO", False, False)
                End If

            Next
            ' Discards any uncommitted edit at the Folder binding position after the rows change.
            Me.BindingContext(dsConfig, "Folder").CancelCurrentEdit()
        End If

    End Sub

    ''' <summary>
    ''' Builds a quoted list for a DataTable.Select filter, doubling single quotes. Example:
    ''' {"A","Q1's"} gives "'A','Q1''s'". An empty array gives an empty string, which is why the
    ''' caller only calls it when folders exist.
    ''' </summary>
    Private Function FormatInList(ByVal dataPoints() As String) As String
        Dim sCmd As String = String.Empty
        For Each s As String In dataPoints
            sCmd &= String.Format("'{0}',", s.Replace("'", "''"))
        Next
        If sCmd.Length > 0 Then sCmd = sCmd.Trim(",")
        Return sCmd
    End Function

End Class
