' Removes stale files from the install CD tree by comparing each file against
' pullupdate\manifest.xml. Load reads the manifest and attaches handlers to the cfgSupport and
' cfgLogic events, then walks the tree with cfgSupport.ProcessTree. During the walk, DirPreProcess
' skips the RB and machine-specific data directories. RemoveFile deletes unlisted files that match
' the silent patterns, and it queues the other unlisted files for frmRemoveFile. The handlers live
' only for the walk, and every step is logged through the owner, which must implement
' IMainCFGForm. Without a manifest the form cancels at once.
Imports Bradenex.SWSClient
Imports Bradenex.Configuration
Imports Microsoft.Win32

Public Class frmInstallBaseClean

    ''' <summary>
    ''' Set through the Boolean constructor; decides whether the final count is also shown in a
    ''' message box.
    ''' </summary>
    Private _showMsgBox As Boolean = False
    Private strMsg As String
    ''' <summary>
    ''' Raised only in RemoveFile after cfgLogic.RemoveFile reports a deletion, and read back by
    ''' callers through DeletedFilecount.
    ''' </summary>
    Private _DeletedFilecount As Integer = 0
    Private swsCl As SWSClient
    Private rbSettingsDialog As New frmRBSettings
    Private oReg As RegistryKey
    Private ds As SWS.SUData = Nothing
    ''' <summary>
    ''' Used as a plain prefix: it is concatenated with "pullupdate\manifest.xml" and stripped from
    ''' found paths to get manifest-relative names.
    ''' </summary>
    Private strInstallCDPath As String = cfgLogic.GetInstallCDPath
    ''' <summary>
    ''' Unlisted files that are not silent-delete candidates; after the walk they are handed to
    ''' frmRemoveFile.
    ''' </summary>
    Private Filelist As New ArrayList
    Private MainForm As IMainCFGForm


    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Sub New(ByVal showMsgBox As Boolean)
        Me.New()
        ShowSummaryMsgBox = showMsgBox
    End Sub

    Private Property ShowSummaryMsgBox() As Boolean
        Get
            Return Me._showMsgBox
        End Get
        Set(ByVal Value As Boolean)
            Me._showMsgBox = Value
        End Set
    End Property

    Public Property DeletedFilecount() As Integer
        Get
            Return Me._DeletedFilecount
        End Get
        Set(ByVal Value As Integer)
            Me._DeletedFilecount = Value
        End Set
    End Property

    Private Sub frmInstallBaseClean_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'First Check is Major version is being upgraded or not, if there is no manifest file then don't process the form 
        If System.IO.File.Exists(strInstallCDPath & "pullupdate\manifest.xml") = False Then
            ' Without a manifest there is nothing to compare against, so nothing is walked or
            ' deleted.
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
        Else

            ds = New SWS.SUData
            ds.ReadXml(strInstallCDPath & "\pullupdate\manifest.xml")
            ' Names are compared in "\" form, as IsFileInManifest writes the file's: a manifest may
            ' name "docs/notes.txt".
            For Each row As SWS.SUData.fileInfoRow In ds.fileInfo
                row.fn = row.fn.Replace("/"c, "\"c)
            Next


            ' FoundFile is detached right after the walk, but BeforeDirProcess and Status stay
            ' attached until after the frmRemoveFile dialog.
            AddHandler cfgLogic.Status, AddressOf StatusMsg
            AddHandler cfgSupport.FoundFile, AddressOf RemoveFile
            AddHandler cfgSupport.BeforeDirProcess, AddressOf DirPreProcess
            ' The cast fails unless the form was shown with an owner that implements IMainCFGForm.
            MainForm = CType(Owner, IMainCFGForm)
            MainForm.LogMsg(cfgLogic.LogBreaker)
            MainForm.LogMsg("vv------------Summary of files deleted ---------------vv")
            cfgSupport.ProcessTree(strInstallCDPath)

            RemoveHandler cfgSupport.FoundFile, AddressOf RemoveFile


            If Filelist.Count > 0 Then
                Dim fLstDialog As New frmRemoveFile(Filelist)
                fLstDialog.ShowDialog(Me)
            End If

            RemoveHandler cfgSupport.BeforeDirProcess, AddressOf DirPreProcess
            RemoveHandler cfgLogic.Status, AddressOf StatusMsg


            Me.strMsg = Me.DeletedFilecount.ToString & " files deleted"
            StatusMsg(Me.strMsg)
            MainForm.LogMsg(strMsg)
            MainForm.LogMsg("^^------------Summary of files deleted ---------------^^")

            If ShowSummaryMsgBox Then
                If MessageBox.Show(Me.strMsg, "Install Base Clean", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.OK Then
                End If
            End If
            Me.DialogResult = DialogResult.OK
        End If

    End Sub


#Region "Background Processing Support"
    Private Sub RemoveFile(ByVal sender As Object, ByVal e As ProcessDirectoryEventArgs)
        Try

            ' The manifest file and any site_wrapup.sql are never deleted, although neither is
            ' listed in the manifest.
            If WinPath(e.FileName).Equals(WinPath(strInstallCDPath) & "pullupdate\manifest.xml", StringComparison.OrdinalIgnoreCase) OrElse _
                e.FileName.ToLower.EndsWith("site_wrapup.sql") Then
                Exit Sub
            End If

            If IsFileInManifest(e.FileName) = False Then
                If SilentDeleteOk(e.FileName) Then
                    Me.strMsg = "Deleting file " & e.FileName
                    StatusMsg(Me.strMsg)
                    MainForm.LogMsg(strMsg)
                    ' Counted only when RemoveFile deleted the file (it returns False for a kept one).
                    If cfgLogic.RemoveFile(e.FileName) Then Me.DeletedFilecount = Me.DeletedFilecount + 1
                    Dim dName As String = System.IO.Path.GetDirectoryName(e.FileName)
                    'Remove directories that are left empty, walking up the tree.
                    Do While (System.IO.Directory.GetFiles(dName).Length + System.IO.Directory.GetDirectories(dName).Length) = 0
                        Me.strMsg = "Deleting directory " & dName
                        StatusMsg(Me.strMsg)
                        MainForm.LogMsg(strMsg)
                        System.IO.Directory.Delete(dName)
                        dName = System.IO.Directory.GetParent(dName).FullName
                    Loop

                Else
                    Filelist.Add(e.FileName)
                End If
            End If
        Catch ex As Exception
            ' The error is shown and not rethrown, so it stays inside this handler.
            MsgBox("Problem removing file - " & ex.ToString)
        End Try
    End Sub

    Private Function SilentDeleteOk(ByVal fn As String) As Boolean

        ' Three silent patterns apply. A .gz file (extension in any case) directly inside a
        ' directory named exactly "gz" matches, so "\data\gz\a.GZ" passes and "\GZ\a.gz" does not.
        ' Anything under either ClickOnce "Application Files" folder also matches.
        If System.IO.Directory.GetParent(fn).Name = "gz" AndAlso System.IO.Path.GetExtension(fn).ToLower = ".gz" Then
            Return True
        ElseIf (WinPath(fn).IndexOf("\dashboard\app.publish\Application Files\", StringComparison.CurrentCultureIgnoreCase) >= 0) Then
            Return True
        ElseIf (WinPath(fn).IndexOf("\cabs\sfLink\Application Files\", StringComparison.CurrentCultureIgnoreCase) >= 0) Then
            Return True
        Else
            Return False
        End If


    End Function

    Private Sub DirPreProcess(ByVal sender As Object, ByVal e As ProcessDirectoryEventArgs)

        ' Gives the directory relative to the install root, so "C:\cd\PullUpdate\RB1" with root
        ' "C:\cd\" becomes "PullUpdate\RB1" and is cancelled. The RB prefixes are case-sensitive.
        Dim fn As String = WinPath(e.FileName).Replace(WinPath(strInstallCDPath), String.Empty)
        'avoid processing the RB dirs
        If fn.StartsWith("RB") OrElse fn.StartsWith("PullUpdate\RB") Then
            e.Cancel = True
        End If

        'avoid processing the machine name dirs under cfgtool\data
        If fn.StartsWith("cfgtool\data\", StringComparison.CurrentCultureIgnoreCase) AndAlso fn.Length > 12 AndAlso (fn.IndexOf(System.Environment.MachineName, StringComparison.CurrentCultureIgnoreCase) >= 12) Then
            e.Cancel = True
        End If
    End Sub

    Private Function IsFileInManifest(ByVal strFileName As String) As Boolean

        ' The name is made relative to match the manifest's fn values, and single quotes are
        ' doubled for the DataTable.Select filter, so "o'neil.txt" becomes "fn='o''neil.txt'".
        strFileName = WinPath(strFileName).Replace(WinPath(strInstallCDPath), "")
        If ds.fileInfo.Select("fn='" & strFileName.Replace("'", "''") & "'").Length > 0 Then
            Return True
        End If
        Return False
    End Function
#End Region

    ''' <summary>
    ''' A path as the manifest and the checks above write it, with single backslashes, on any
    ''' system: on Mono "/tmp/cd/\/sfpms/x.dll" becomes "\tmp\cd\sfpms\x.dll".
    ''' </summary>
    Private Shared Function WinPath(ByVal fn As String) As String
        If System.IO.Path.DirectorySeparatorChar = "\"c Then Return fn
        Return System.Text.RegularExpressions.Regex.Replace(fn.Replace("/"c, "\"c), "\\+", "\")
    End Function

    Private Sub StatusMsg(ByVal sMsg As String)
        StatusBar1.Text = sMsg
        ' DoEvents lets the status bar repaint while the walk runs synchronously inside Load.
        Application.DoEvents()
    End Sub
End Class
