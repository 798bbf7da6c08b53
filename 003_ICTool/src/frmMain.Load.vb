Imports System.IO
Imports System.Diagnostics
Imports System.Threading
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.Xml
Imports System.IO.Compression
Imports Microsoft.Win32
Imports Microsoft.VisualBasic
Imports UtilityToolkit
Imports UtilityToolkit.Strings
Imports UtilityToolkit.IO
Imports UtilityToolkit.Sys
Imports Bradenex.Configuration
Imports Bradenex.SWSClient
Imports Bradenex.ApplyPackageSupport
Imports System.Data.OleDb

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    Implements IMainCFGForm

    ''' <summary>
    ''' Reports the flag that frmMain_Load sets only after all startup steps have finished.
    ''' </summary>
    Public Overloads Function IsFormReady() As Boolean Implements IMainCFGForm.IsFormReady
        Return FormReady
    End Function

    Public Overloads Function MsgBox(ByVal msgText As String) As MsgBoxResult Implements IMainCFGForm.MsgBox
        Return MsgBox(msgText, MsgBoxStyle.OkOnly, "Bradenex Installation and Configuration Tool")
    End Function

    Public Overloads Function MsgBox(ByVal msgText As String, ByVal Buttons As MsgBoxStyle) As MsgBoxResult Implements IMainCFGForm.MsgBox
        Return MsgBox(msgText, Buttons, "Bradenex Installation and Configuration Tool")
    End Function

    ''' <summary>
    ''' In silent mode no dialog is shown: the text goes to the log, the exit code is set, the
    ''' application is asked to exit, and Abort is returned in place of a user answer.
    ''' </summary>
    Public Overloads Function MsgBox(ByVal msgText As String, ByVal Buttons As MsgBoxStyle, ByVal title As String) As MsgBoxResult Implements IMainCFGForm.MsgBox
        If SilentUI Then
            LogMsg(msgText)
            Environment.ExitCode = 801
            Application.Exit()
            Return MsgBoxResult.Abort
        Else
            Return Interaction.MsgBox(msgText, Buttons, title)
        End If
    End Function

    Private ReadOnly Property sfDBN As String
        Get
            Return cfgLogic.GetCfgItemValue(sfDatabaseNameCFGTag)
        End Get
    End Property

    ''' <summary>
    ''' The text box itself stores this value, so setting the property also updates what the user
    ''' sees.
    ''' </summary>
    Friend Property configFN() As String
        Get
            Return txtConfigFN.Text
        End Get
        Set(ByVal value As String)
            txtConfigFN.Text = value
        End Set
    End Property

    ''' <summary>
    ''' A Nothing message is ignored, so the engine can count progress without changing the status
    ''' text.
    ''' </summary>
    Public Sub ProgressIncrement(ByVal msg As String)
        If Not msg Is Nothing Then
            StatusMsg(msg)
        End If
    End Sub

    ''' <summary>
    ''' Moves the outer progress meter on by one step and resets the inner bar for the new stage.
    ''' </summary>
    Private Sub BeginNewStage(ByVal msg As String, ByVal NumberOfIncrements As Integer)
        StatusMsg(msg)
        IncrementThermom()
        pbInner.Value = 0
    End Sub

    ''' <summary>
    ''' Runs on WorkThread. It does nothing in silent mode. BeginInvoke runs CheckManifest on the UI
    ''' thread, because this thread must not touch the form's controls.
    ''' </summary>
    Private Sub GetManifestListViaThread()
        If SilentUI Then
            Return
        End If
        SWSClient.Proxy = cfgLogic.GetCfgItemValue("Proxy")
        SWSClient.GetManifestList()
        Dim sCurManifestID As String = cfgLogic.GetRegValue(oReg, "ManifestID", "$" & "\")
        Me.BeginInvoke(New CheckManifestDelegate(AddressOf CheckManifest), sCurManifestID)
    End Sub

    ''' <summary>
    ''' An empty path falls back to DefaultShortcutFN(False). The shortcut is built through the
    ''' late-bound WScript.Shell COM object, with window style 1 for a normal window. Any failure is
    ''' shown to the user and reported as False.
    ''' </summary>
    Private Function CreateShortcut(ByVal shortcutPath As String) As Boolean
        Try
            If shortcutPath.Length = 0 Then shortcutPath = DefaultShortcutFN(False)
            Dim oShell = CreateObject("WScript.Shell")
            Dim oShortcut = oShell.CreateShortcut(shortcutPath)
            oShortcut.Description = "Shortcut to Bradenex Installation and Configuration Tool"
            ' ",0" selects the first icon embedded in this executable.
            oShortcut.IconLocation = Application.ExecutablePath & ",0"
            oShortcut.TargetPath = AddBS(Application.StartupPath) & "sfLogo.exe"
            oShortcut.WindowStyle = 1
            oShortcut.WorkingDirectory = Application.StartupPath
            oShortcut.Save()
        Catch ex As Exception
            MsgBox("Unable to create link shortcut, " & ex.Message)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Order matters here: the registry key must be open before any GetRegValue call, and the
    ''' configuration must be loaded before the fresh-install and first-time checks read it.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Menu = Me.MainMenu1
        Randomize()

        If Not CheckDotNetVersions.HasDotNetVersion(CheckDotNetVersions.NETFW.v4_7_2) Then
            MsgBox("This version of sfPMS requires Microsoft .NET 4.7 (4.7.2 recommended) -- please install and then restart ICTool")
            ' Close does not stop the rest of Load, so the Return is needed.
            Me.Close()
            Return
        End If
        Me.grdSites.AutoGenerateColumns = False
        'remove columns after note column
        Dim bKeepGoing As Boolean = True
        ' Columns are collected first and removed afterward, because removing them inside the For
        ' Each would change the collection being enumerated.
        Dim oRemoveColumns = New List(Of DataGridViewColumn)
        For Each oCol As DataGridViewColumn In grdSites.Columns
            If bKeepGoing AndAlso (oCol.DataPropertyName = "Note") Then
                bKeepGoing = False
            ElseIf bKeepGoing = False Then
                oRemoveColumns.Add(oCol)
            End If
        Next
        For Each oCol In oRemoveColumns
            Me.grdSites.Columns.Remove(oCol)
        Next
        oRemoveColumns.Clear()
        Try
            ' Opening HKLM for writing throws SecurityException when the process lacks
            ' administrative rights.
            oReg = RegOpen(Registry.LocalMachine, "SOFTWARE\Bradenex\sfPMSiConfig", True)
        Catch ex As System.Security.SecurityException
            Dim bMadeShortCut As Boolean
            Try
                RecreateDesktopShortcutIfNeeded()
                bMadeShortCut = True
            Catch exShortcut As Exception
                bMadeShortCut = False
            End Try
            ' The wording depends on whether a desktop shortcut could be made; the form then
            ' closes.
            MsgBox(String.Format("This tool requires local administrative access: {0} desktop shortcut to 'Run as Administrator' and try again!", IIf(bMadeShortCut, "modify the ", "create a ")))
            Me.Close()
            Return
        End Try

        SWSClient.ManifestListID = cfgLogic.GetRegValue(oReg, "ManifestListID", SWSClient.ManifestListID)
        ' For manifest list IDs starting with "S", the release list filter is cleared so every
        ' release is listed.
        If SWSClient.ManifestListID Like "S*" Then
            Me.bsReleaseList.Filter = String.Empty
        End If

        SWSClient.SetServiceURL(cfgLogic.GetRegValue(oReg, "SWSURL", ""))
        SWSClient.SetUserAgentMode(cfgLogic.GetRegValue(oReg, "UserAgentType", 1))
        ' The thread is created here but started only later, when the run is not a fresh install.
        WorkThread = New Thread(AddressOf GetManifestListViaThread)
        WorkThread.Name = "SWSManifestReader"
        WorkThread.Priority = ThreadPriority.Normal
        strOrigTitle = Me.Text
        txtServerNow.Text = Environment.MachineName

        Dim sCmdLine As String = Environment.CommandLine
        configFN = ""
        ' The check is case-insensitive. If the exact "-CFG" is missing, the whole command line is
        ' upper-cased so GetValueItem can find the tag.
        If sCmdLine.IndexOf("-CFG", StringComparison.CurrentCultureIgnoreCase) > 0 Then
            If sCmdLine.IndexOf("-CFG") < 0 Then sCmdLine = sCmdLine.ToUpper
            configFN = GetValueItem(sCmdLine, "-CFG")
            'may have spaces in folder path, so GetValueItem will break at spaces
            If Not File.Exists(configFN) Then configFN = configFN.Replace("+", " ")
            If sCmdLine.IndexOf(" -SILENT") > 0 Then SilentUI = True
            If sCmdLine.IndexOf(" -Publish", StringComparison.CurrentCultureIgnoreCase) > 0 Then AutoPublish = True
        End If

        ' Without a command-line file, the per-folder registry key is tried first, then
        ' cfgStoreFN, then DefaultSettingsFile.
        If configFN.Length = 0 Then configFN = cfgLogic.GetRegValue(oReg, "cfgFN-" & Application.StartupPath, cfgLogic.GetRegValue(oReg, "cfgStoreFN", DefaultSettingsFile))
        If File.Exists(configFN) Then
            LoadConfiguration(configFN)
            chkAutoSave.Checked = True
        Else 'if no registry entry, e.g. because RegDelete was run earlier, then set some default values
            StatusMsg("Proceed to Start Tab and load prior configuration")
            Dim sStartupFolder As String = JustPath(Application.ExecutablePath)
            cfgLogic.SetCfgItemValue("ICFGXPATH", sStartupFolder)
            ctiCDPath.Value = SetupInstallCDPath("default")
            ctiCDPath_Leave(ctiCDPath, Nothing)
        End If
        Dim bHaveBaseContent As Boolean
        ' A missing wrapup.sql under the install resource path marks a fresh install: defaults are
        ' saved and the user is sent to the Update Now tab instead of fetching manifests.
        bHaveBaseContent = Not File.Exists(cfgLogic.GetInstallCDResourcePath & "wrapup.sql")
        If bHaveBaseContent Then
            chkAutoSave.Checked = True
            UpdateCfgFnForNextRun(configFN)
            cfgLogic.SetCfgItemValue("ICLastPublish", "")     'fresh install
            cfgLogic.SetCfgItemValue("ICFirstTimeInitNeeded", "true")
            cfgLogic.SetCfgItemValue("Proxy", frmUpdateNow.GetWebProxy())
            UpdateConfigFromUI(False)

            'Redirect to Update Now tab
            mnuUpdateNow_Click(Nothing, Nothing)
        Else
            WorkThread.Start()
        End If

        ' Handlers are attached only after the configuration is loaded, so events raised during
        ' LoadConfiguration do not reach these handlers.
        AddHandler cfgLogic.Status, AddressOf StatusMsg
        AddHandler cfgLogic.Assert, AddressOf AssertMsg
        AddHandler cfgLogic.LogMsg, AddressOf LogMsg
        AddHandler cfgLogic.UpdateConfigDs, AddressOf AutoUpdateConfigFromUI
        AddHandler cfgLogic.SetRangeMeter, AddressOf ResetThermom
        AddHandler cfgLogic.Increment, AddressOf IncrementThermom
        AddHandler cfgLogic.Fatal, AddressOf FatalMsg
        AddHandler cfgLogic.InnerThermometerPct, AddressOf SetInnerThermom

        AddHandler cfgLogic.oEngine.Status, AddressOf StatusMsg
        AddHandler cfgLogic.oEngine.OnBeginNextStage, AddressOf BeginNewStage
        AddHandler cfgLogic.oEngine.ProcessIncrement, AddressOf ProgressIncrement
        AddHandler cfgLogic.oEngine.InnerProgress, AddressOf SetInnerThermom
        AddHandler cfgLogic.oEngine.LogInfo, AddressOf LogMsg

        AddHandler cfgLogic.SwitchConfigParams, AddressOf ClearConfigCheckboxes
        AddHandler cfgLogic.SwitchConfigActive, AddressOf HighlightConfig

        ' The flag is cleared first so these defaults are written only on the first run that sees
        ' it set to true.
        If cfgLogic.ConfigSupport.GetCfgItemValue("ICFirstTimeInitNeeded", False) Then
            LogMsg("First Time Initializations - ")
            cfgLogic.SetCfgItemValue("ICFirstTimeInitNeeded", "false")
            cfgLogic.SetCfgItemValue("BradenexSQLPW", cfgLogic.GenerateRandomPW())
            cfgLogic.SetCfgItemValue("BradenexSQLROPW", cfgLogic.GenerateRandomPW())
            cfgLogic.SetCfgItemValue("ATCHOST", Environment.MachineName)
            cfgLogic.SetCfgItemValue("HOSTNAME", Environment.MachineName)
            cfgLogic.SetCfgItemValue("JVUEHOST", Environment.MachineName)
            cfgLogic.SetCfgItemValue("DisableJVUE", CStr(True))
            cfgLogic.SetCfgItemValue("HostServerName", Environment.MachineName)
            cfgLogic.SetCfgItemValue("SessionStateMode", "StateServer")
            ' "\Bradenex" is 9 characters, so +10 also keeps the next character.
            ' "C:\Bradenex\ICTool" gives "C:\Bradenex\sfATC\".
            Dim iVendorPos As Integer = Application.StartupPath.IndexOf("\Bradenex")
            If iVendorPos >= 0 Then cfgLogic.SetCfgItemValue("ATCCONFIGPATH", AddBS(Application.StartupPath.Substring(0, iVendorPos + 10)) & "sfATC\")
            Try
                RecreateDesktopShortcutIfNeeded()
                If Not Directory.Exists("C:\BRADENEX\VSPD") Then CheckAndCreateFolderTree("C:\Bradenex\VsPd")
                If Not Directory.Exists("C:\BRADENEX\AppLogs") Then CheckAndCreateFolderTree("C:\Bradenex\AppLogs")
            Catch exFolder As Exception
                Trace.WriteLine(exFolder.ToString)
                LogMsg("Unable to create folders - " & exFolder.ToString)
            End Try
            ' The screen shows the values just set, so that saving it keeps them.
            cfgLogic.ConfigSupport.ProcessControls(tcMain.Controls, True)
            UpdateConfigFromUI(False)
        End If
        ' Because first-time setup sets DisableJVUE to True, a first run always hides this tab.
        If cfgLogic.ConfigSupport.GetCfgItemValue("DisableJVUE", False) Then
            tcMain.TabPages.Remove(tpjVue)
        End If
        Me.FormReady = True
        Dim sSampleFile As String = cfgLogic.GetInstallCDPath & "sfpms\controls.dll"

        ' InstallBaseClean(False) runs only when the pulled manifest.xml was written today.
        If File.Exists(cfgLogic.GetInstallCDPath & "pullupdate\manifest.xml") AndAlso File.GetLastWriteTime(cfgLogic.GetInstallCDPath & "pullupdate\manifest.xml").Date = Now.Date Then InstallBaseClean(False)
        ' Unattended publish: the Finish tab is shown, pending messages are processed so it
        ' paints, the update runs, and the application then exits.
        If AutoPublish Then
            tcMain.SelectTab(tpFinish)
            Application.DoEvents()
            Update_Click(Nothing, Nothing)
            Application.Exit()
        End If
    End Sub 'Form_Load

    ''' <summary>
    ''' Rotates the log that sits beside the configuration file once it reaches the size limit. For
    ''' example, "C:\x\site.cfg" logs to "C:\x\site.log", which is moved to "C:\x\site_old.log".
    ''' </summary>
    Private Sub CleanupLogFile(ByVal cfgFileName As String)
        Try
            Dim fiLog As FileInfo = New FileInfo(ChangeExt(cfgFileName, "log"))
            If fiLog.Exists Then
                ' Clearing the attributes lets a read-only log still be moved.
                fiLog.Attributes = FileAttributes.Normal
                If fiLog.Length >= 655360 Then 'if 640 KB or bigger
                    Dim sArchiveFN As String = fiLog.FullName.Replace(JustFName(fiLog.FullName), JustStem(fiLog.FullName) & "_old.log")
                    ' MoveTo fails if the target exists, so any earlier archive is made writable
                    ' and deleted first; only one old copy is kept.
                    If File.Exists(sArchiveFN) Then
                        File.SetAttributes(sArchiveFN, FileAttributes.Normal)
                        File.Delete(sArchiveFN)
                    End If
                    fiLog.MoveTo(sArchiveFN)
                    LogMsg("Old log data renamed: " & sArchiveFN)
                End If
            End If
        Catch ex As Exception
            ' Errors are logged and not rethrown, so cleanup never stops the caller.
            LogMsg("Error while attempting Log File Cleanup: " & ex.Message)
        End Try
    End Sub

End Class
