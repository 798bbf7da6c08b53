' Event handlers for the main configuration form cover several areas: agent selection, IIS web app
' and pool inspection, archive and release-list pickers, branding, dashboard deployment, XTS cloud
' sync checks, partner types and Active Directory defaults, plus the startup entry point and
' global exception handling. Most handlers read and write settings through cfgLogic and its
' controlData tables, and IIS queries go through IISAdmin using the configured iisSiteName.
' Several handlers return early until FormReady or IsFormReady() is true, so events raised while
' the form loads do not push values or show prompts. GetWebAppInfo is shared by the tab-enter and
' picker handlers and fills the pool labels.
Imports System
Imports System.ComponentModel
Imports System.IO
Imports Microsoft.VisualBasic
Imports Bradenex
Imports Bradenex.Configuration
Imports System.Data.SqlClient
Imports System.Security.Permissions
Imports System.Threading
Imports UtilityToolkit
Imports System.Windows.Forms

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    Implements IMainCFGForm

    Private Sub spnPriorVersionArchiveAge_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles spnPriorVersionArchiveAge.ValueChanged
        ' Keeps the final archive age above the prior-version age once the latter exceeds 8. For
        ' example, a prior-version age of 10 raises the final age's minimum to 12, while values of
        ' 8 or less leave the minimum unchanged.
        If spnPriorVersionArchiveAge.Value > 8 Then spnFinalArchiveAge.Minimum = spnPriorVersionArchiveAge.Value + 2
    End Sub

    Private Sub tpAgents_GotFocus(sender As Object, e As System.EventArgs) Handles tpAgents.Enter
        If Not FormReady Then Exit Sub
        ' Re-checks the dashboard target folder so the finish-deploy button matches the folder's
        ' current contents each time the tab is entered.
        ctisfDashTarget_TextChanged(ctisfDashTarget, New System.EventArgs)
        lbAgent.Items.Clear()
        ' The list is rebuilt from AgentInfo sorted by ddtext, using a filter of "true" to select
        ' every row, so no duplicates pile up across visits.
        For Each agnRow As ConfigControl.AgentInfoRow In cfgLogic.controlData.AgentInfo.Select("true", "ddtext")
            lbAgent.Items.Add(agnRow.ddText) 'does not push to ocfg
        Next
    End Sub

    Private Sub lbAgent_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbAgent.SelectedIndexChanged
        Dim agnRow As ConfigControl.AgentInfoRow, sMask As String
        ' Shows the description of the focused item, then builds an accepted-agents mask from
        ' every selected row.
        If lbAgent.SelectedIndices.Count >= 1 Then
            agnRow = cfgLogic.controlData.AgentInfo.FindByddText(CStr(lbAgent.SelectedItem))
            If Not agnRow Is Nothing Then lblAgentInfo.Text = agnRow.Description
            'test for wildcard agents
            sMask = String.Empty
            ' Masks are joined with "^" in index order; for example, masks "A" and "B" give
            ' "A^B^", trimmed to "A^B". A "*" or "0" replaces whatever was gathered so far and
            ' stops the scan. A "!" empties the mask, so ctiAcceptedAgents keeps its old value.
            For Each i As Integer In lbAgent.SelectedIndices
                agnRow = cfgLogic.controlData.AgentInfo.FindByddText(CStr(lbAgent.Items(i)))
                If agnRow.AgentMask = "*" Then
                    sMask = "*"
                    Exit For
                ElseIf agnRow.AgentMask = "0" Then
                    sMask = "0"
                    Exit For
                ElseIf agnRow.AgentMask = "!" Then
                    sMask = String.Empty
                    Exit For
                Else
                    sMask &= agnRow.AgentMask & "^"
                End If
            Next
            sMask = sMask.TrimEnd("^"c)
            If sMask.Length > 0 Then
                ctiAcceptedAgents.Value = sMask
            End If
        Else
            lblAgentInfo.Text = "<-- Select for information"
        End If
        ' After the first selection change the list allows extended multi-select, so several
        ' agents can be combined into one mask.
        lbAgent.SelectionMode = SelectionMode.MultiExtended
    End Sub

    Private Sub tcSQL_Selected(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcSQL.Selected
        ' Entering the archive tab reloads archive data through the same path as the Get Archive
        ' button.
        If tcSQL.SelectedTab Is tpArchive Then cmdGetArchive_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The handlers and SetUnhandledExceptionMode must be set up before Application.Run creates the
    ''' form; Windows Forms rejects a mode change once controls exist.
    ''' </summary>
    <STAThread()> _
    <SecurityPermission(SecurityAction.Demand, Flags:=SecurityPermissionFlag.ControlAppDomain)> _
    Shared Sub Main()
        ' Add the event handler for handling UI thread exceptions to the event.
        AddHandler Application.ThreadException, AddressOf frmMain_UIThreadException

        ' Set the unhandled exception mode to force all Windows Forms errors to go through
        ' our handler.
        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.CatchException)

        ' Add the event handler for handling non-UI thread exceptions to the event. 
        AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf CurrentDomain_UnhandledException

        ' Runs the application.
        Application.Run(New frmMain)
    End Sub

    ''' <summary>
    ''' Retry and Ignore leave the application running after a UI-thread exception; only Abort, or a
    ''' failure to show the dialog, ends it.
    ''' </summary>
    Private Shared Sub frmMain_UIThreadException(ByVal sender As Object, ByVal t As ThreadExceptionEventArgs)
        Dim result As DialogResult = DialogResult.Cancel
        Try
            result = ShowThreadExceptionDialog("Windows Forms Error", t.Exception)
        Catch
            ' If the detailed dialog itself throws, a plain fallback box is shown and the
            ' application exits whatever the user clicks.
            Try
                MessageBox.Show("Fatal Windows Forms Error", "Fatal Windows Forms Error", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Stop)
            Finally
                Application.Exit()
            End Try
        End Try
        ' Exits the program when the user clicks Abort.
        If result = DialogResult.Abort Then
            Application.Exit()
        End If
    End Sub

    ' Handle the non-UI exceptions by showing a dialog box.
    ' NOTE: This exception cannot be kept from terminating the application - it can 
    ' only log the event, and inform the user about it. 
    Private Shared Sub CurrentDomain_UnhandledException(ByVal sender As Object, ByVal e As UnhandledExceptionEventArgs)
        Dim mSg As String = "An application error occurred. Please contact the adminstrator" & _
            " with the following information:" & vbLf & vbLf
        ' The event source is created on first use; creating it needs administrative rights, so on
        ' an ordinary account this can fail and fall through to the catch below.
        Try
            Dim ex As Exception
            ex = CType(e.ExceptionObject, Exception)
            mSg &= ex.ToString
            MessageBox.Show(mSg, "Fatal Error", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)

            ' Since we can't prevent the app from terminating, log this to the event log. 
            If Not EventLog.SourceExists("ThreadException") Then
                EventLog.CreateEventSource("ThreadException", "Application")
            End If

            ' Create an EventLog instance and assign its source.
            Dim myLog As New EventLog()
            myLog.Source = "ThreadException"
            myLog.WriteEntry(mSg)
        Catch ex As Exception
            Try
                MessageBox.Show("Fatal Non-UI Error. Could not write the error to the event log. Reason: " _
                   & ex.Message, "Event Logging Error", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Finally
                Application.Exit()
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Builds the message from the exception's message and stack trace rather than ToString, and
    ''' returns the button the user picked so the caller can decide whether to exit.
    ''' </summary>
    Private Shared Function ShowThreadExceptionDialog(ByVal title As String, ByVal e As Exception) As DialogResult
        Dim mSg As String = "An application error occurred. Please contact the adminstrator" & _
            " with the following information:" & vbLf & vbLf
        mSg &= e.Message & vbLf & vbLf & "Stack Trace:" & vbLf & e.StackTrace

        Return (MessageBox.Show(mSg, title, MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Stop))
    End Function

    Private Sub btnSelectIISApplication_Click(sender As Object, e As System.EventArgs) Handles btnSelectIISApplication.Click
        ' An IIS server name is needed before the picker can list applications.
        If ctiMainIIS.Value.Length > 0 Then
            Dim AppPick As New frmIISAppDetails
            AppPick.ServerName = ctiMainIIS.Value
            AppPick.WebAppName = ctiAppRoot.Value
            ' The picker starts from the current app root and the configured site name. On OK the
            ' chosen name is stored and the pool details are refreshed, with prompts enabled.
            AppPick.IISSiteName = cfgLogic.ConfigSupport.GetCfgItemValue("iisSiteName", "")
            If AppPick.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                ctiAppRoot.Value = AppPick.WebAppName
                GetWebAppInfo(AppPick.ServerName, AppPick.WebAppName, False, "", "")
            End If
        Else
            MsgBox("Please enter a Web server for the sfPMS application in the ""Start"" tab.")
        End If
    End Sub

    Private Sub tpSFPMS_Enter(sender As Object, e As System.EventArgs) Handles tpSFPMS.Enter
        ' The IIS sub-tab raises no Enter of its own when the outer tab is re-entered with it
        ' already selected, so its refresh is called directly here.
        If tcsfPMS.SelectedTab Is tpIIS Then tpIIS_Enter(sender, e)
    End Sub

    Private Sub tpIIS_Enter(sender As Object, e As System.EventArgs) Handles tpIIS.Enter
        ' Site resources are resolved for the current farm point first, so the host name and app
        ' root read next reflect that farm point.
        cfgLogic.ResolveGlobalSiteResources(Me.ConfigControl.FarmPoint)
        ctiMainIIS.Text = cfgLogic.GetCfgItemValue("HostServerName")
        ctiAppRoot.Value = cfgLogic.GetCfgItemValue("sfPMSAppRoot")
        GetWebAppInfo(ctiMainIIS.Value, ctiAppRoot.Value, False, "", "")
    End Sub

    Private Sub WebAppPoolsOnline(NewState As Boolean)
        cfgLogic.WebAppPoolsOnline(NewState, Me.ConfigControl)
    End Sub

    ''' <summary>
    ''' Retreives and displays IIS information for the specified application
    ''' </summary>
    ''' <param name="srvName">IIS Server</param>
    ''' <param name="AppName">IIS App "name" to match (including leading / - for default - "/")</param>
    ''' <param name="lQuiet">QUiet mode - suppress validation prompts</param>
    ''' <param name="poolName">IIS application pool </param>
    Private Sub GetWebAppInfo(srvName As String, AppName As String, lQuiet As Boolean, ByRef poolName As String, ByRef poolState As String)
        ' The ByRef outputs start as empty and "unknown", so an early return leaves them in that
        ' state.
        poolName = String.Empty
        poolState = "unknown"
        'resolve host name magic
        Dim iisSiteName As String = cfgLogic.GetCfgItemValue("iisSiteName")
        ' Without a configured IIS site name no path or pool can be looked up, so only a status
        ' message is written.
        If iisSiteName.Trim.Length = 0 Then
            StatusMsg(String.Format("Web App {1} not found on server {0}", srvName, AppName))
            Exit Sub
        End If
        Dim physicalPath As String = IISAdmin.GetPhysicalPath(srvName, iisSiteName, AppName)
        Dim drv As String
        If physicalPath.Length > 0 Then
            ' A local drive path is rewritten as an admin-share UNC path with a host placeholder.
            ' For example, "D:\Web\App" becomes "\\$$HostServerName$$\D$\Web\App".
            If physicalPath.Substring(1, 2) = ":\" Then
                'file system working path reconstitution
                drv = Microsoft.VisualBasic.Left(physicalPath, 1).ToUpper
                physicalPath = "\\$$HostServerName$$\" & drv & "$\" & physicalPath.Substring(3)
            End If
            physicalPath = UtilityToolkit.Strings.AddBS(physicalPath)
            ' The comparison ignores case; work below runs only when the resolved path differs
            ' from the shown web.config path.
            If String.Compare(ctiWebConfigPath.Value, physicalPath, True) <> 0 Then
                'new web pointer path
                Dim memberAppRoot As String = physicalPath.Replace("$$HostServerName$$", "$$")
                If String.Compare(memberAppRoot, cfgLogic.GetDefaultSiteMemberRow(Me.ConfigControl.FarmPoint).AppRoot, True) = 0 Then
                Else
                    If Not lQuiet AndAlso MsgBox("Copy new web application path to default row of member grid?", MsgBoxStyle.YesNo, "Confirmation") = MsgBoxResult.Yes Then
                        cfgLogic.GetDefaultSiteMemberRow(Me.ConfigControl.FarmPoint).AppRoot = memberAppRoot
                    End If
                End If
                ctiWebConfigPath.Value = physicalPath
            End If
            StatusMsg(String.Format("Resolved path for web app //{3}/{0}/{1} to {2}", iisSiteName, AppName, physicalPath, srvName))

            Dim adsiPath As String = IISAdmin.GetADSIPath(srvName, iisSiteName, AppName)
            poolName = IISAdmin.GetAppPoolName(adsiPath)
            ctiAppPoolName.Value = poolName
            Dim info As String = IISAdmin.GetAppPoolInfo(adsiPath)
            'decode pool info
            Dim cryptInfo As String = info
            Dim openInfo As String = String.Empty
            Dim strItem As String
            Dim AttribName As String
            lblAppPoolManagedInfo.Text = " "
            Dim lv As String = LocalBuild
            ' The info string is a ";"-separated list of name=value pairs. The loop ends when
            ' GetToken has consumed it; after the name is split off, strItem holds that
            ' attribute's value.
            While info.Length > 0
                strItem = UtilityToolkit.Strings.GetToken(info, ";")
                AttribName = UtilityToolkit.Strings.GetToken(strItem, "=")
                Select Case AttribName
                    Case "AppPoolState"
                        ' The state is decoded from the untouched copy of the info. A state whose
                        ' text contains "pp" after its first character, such as "Stopped", turns
                        ' the label red; otherwise it is green.
                        poolState = IISAdmin.PoolStateFromInfo(cryptInfo)
                        lblAppPoolState.Text = poolState
                        lblAppPoolState.ForeColor = IIf(lblAppPoolState.Text.IndexOf("pp") > 0, Color.Red, Color.DarkGreen)
                    Case "Enable32BitAppOnWin64"
                        chk32BitMode.Checked = String.Compare(strItem, "true", True) = 0
                    Case "ManagedRuntimeVersion"
                        lblAppPoolManagedInfo.Text &= " " & strItem
                        If Not lQuiet Then
                            ' These are plain string comparisons; for example, a runtime of "v2.0"
                            ' sorts below "v4", so with a local build of "4.3" or later the user
                            ' is warned.
                            If lv >= "4.3" AndAlso strItem < "v4" Then
                                MsgBox("Starting with v4.3, .NET 4.5 is required; .NET 4,5 requires application pool v4")
                            End If
                        End If
                    Case "ManagedPipelineMode"
                        lblAppPoolManagedInfo.Text &= " " & IISAdmin.PoolModeFromInfo(cryptInfo)
                        If lv >= "4.3" Then
                            If Not lQuiet AndAlso strItem = "1" Then
                                MsgBox("Starting with v4.3, IIS integrated mode is required")
                            End If
                        End If
                    Case Else
                        ' Attributes not handled above are rebuilt into "name=value;" text for the
                        ' general pool info label.
                        openInfo &= String.Format("{0}={1};", AttribName, strItem)
                End Select
            End While
            If Not lQuiet Then
                ' The label accumulates as " " plus " v4.0" plus " Classic", which trims to "v4.0
                ' Classic". It matches only when the runtime version comes before the pipeline
                ' mode in the info string.
                If String.Compare(lblAppPoolManagedInfo.Text.Trim, "v4.0 classic", True) = 0 Then
                    MsgBox("IMPORTANT: When deploying to .NET 4.x, IIS integrated mode is required")
                End If
            End If
            lblAppPoolInfo.Text = openInfo
            StatusMsg(String.Format("Resolved pool for web app //{3}/{0}/{1} to {2} - {4}", iisSiteName, AppName, poolName, srvName, cryptInfo))
        Else
            StatusMsg(String.Format("Could not resolve path for web site {2}/{1} on {0} ", srvName, AppName, iisSiteName))
        End If
    End Sub

    ''' <summary>
    ''' Returns Nothing when the sites grid's binding is suspended or its current row is not a
    ''' FarmPointRow, and callers report "No current row" in that case.
    ''' </summary>
    Private Function GetCurrentPoolRow() As ConfigControl.FarmPointRow
        Dim rowHandler As BindingManagerBase = Me.BindingContext(grdSites.DataSource, grdSites.DataMember)
        Dim farmRow As ConfigControl.FarmPointRow = Nothing
        If Not rowHandler.IsBindingSuspended Then
            Dim rowView As DataRowView = CType(rowHandler.Current, DataRowView)
            If TypeOf rowView.Row Is ConfigControl.FarmPointRow Then farmRow = CType(rowView.Row, ConfigControl.FarmPointRow)
        End If
        Return (farmRow)
    End Function

    Private Sub OpenAppRootFolderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenAppRootFolderToolStripMenuItem.Click
        Dim farmRow As ConfigControl.FarmPointRow = GetCurrentPoolRow()
        If farmRow Is Nothing Then
            StatusMsg("No current row")
        Else
            Dim uncPath As String = cfgLogic.GetCfgItemValue("WEBCONFIGPATH")
            ' A UNC path on this machine is turned back into a local one. For example,
            ' "\\PC1\D$\Web\web.config" becomes "D:\Web\web.config" before its folder is taken
            ' with JustPath and opened.
            If uncPath.StartsWith($"\\{Environment.MachineName}\", StringComparison.CurrentCultureIgnoreCase) Then _
                        uncPath = uncPath.Replace($"\\{Environment.MachineName}\", "").Replace("$\", ":\")
            Process.Start(UtilityToolkit.Strings.JustPath(uncPath))
        End If
    End Sub

    Private Sub IISApplicationPoolToolStripMenuItem_DropDownOpening(sender As Object, e As EventArgs) Handles IISApplicationPoolToolStripMenuItem.DropDownOpening
        ' Labels start with placeholder text so that the Finally block still shows something
        ' meaningful when any IIS call fails.
        Dim HostServerName As String = cfgLogic.GetCfgItemValue("HostServerName")
        Dim sfPMSAppRoot As String = cfgLogic.GetCfgItemValue("sfPMSAppRoot")
        Dim iisSiteName As String = "unknown"
        Dim poolInfo As String = "Pool not accessible"
        AppPoolNameToolStripMenuItem.Text = "Pool: TBD"
        Try
            iisSiteName = cfgLogic.GetCfgItemValue("iisSiteName")
            Dim adsiPath As String = IISAdmin.GetADSIPath(HostServerName, iisSiteName, sfPMSAppRoot)
            Dim info As String = IISAdmin.GetAppPoolInfo(adsiPath)

            AppPoolNameToolStripMenuItem.Text = IISAdmin.GetAppPoolName(adsiPath)
            ' The same "pp" test as the state label: a stopped-looking pool enables Start and
            ' disables Stop, and any other state does the reverse.
            If IISAdmin.PoolStateFromInfo(info).IndexOf("pp") > 0 Then
                StartToolStripMenuItem.Enabled = True
                StopToolStripMenuItem.Enabled = False
            Else
                StartToolStripMenuItem.Enabled = False
                StopToolStripMenuItem.Enabled = True
            End If

            ' The summary shows runtime version, pipeline mode and bitness, with "x32" when the
            ' pool runs 32-bit and "x??" otherwise.
            poolInfo = $"{UtilityToolkit.Strings.GetValueItem(info, "ManagedRuntimeVersion")} {IISAdmin.PoolModeFromInfo(info)} {IIf(IISAdmin.PoolIsx32FromInfo(info), "x32", "x??")}"
        Catch ex As Exception
            StatusMsg($"Error enumerating IIS info: {ex.Message}")
        Finally
            SiteNameToolStripMenuItem.Text = $"IIS Site: {iisSiteName}"
            AppPoolInfoToolStripMenuItem.Text = poolInfo
        End Try
    End Sub

    Private Sub LookupIISAppNameToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LookupIISAppNameToolStripMenuItem.Click
        Dim farmRow As ConfigControl.FarmPointRow = GetCurrentPoolRow()
        If farmRow Is Nothing Then
            StatusMsg("No current row")
        Else
            Dim AppPick As New frmIISAppDetails
            ' The picker is seeded from the selected grid row's server. The chosen app name is
            ' written back to that row, and then the pool info and window title are refreshed.
            AppPick.ServerName = farmRow.ServerName
            AppPick.WebAppName = cfgLogic.GetCfgItemValue("sfPMSAppRoot")
            If AppPick.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                farmRow.AppName = AppPick.WebAppName
                GetWebAppInfo(AppPick.ServerName, AppPick.WebAppName, False, "", "")
                SetWindowTitle()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Start and Stop share this handler; the sender decides the direction, so a click on Start
    ''' passes True. The pool is found on the grid row's server, not on the configured host server.
    ''' </summary>
    Private Sub StartToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StartToolStripMenuItem.Click, StopToolStripMenuItem.Click
        Dim farmRow As ConfigControl.FarmPointRow = GetCurrentPoolRow()
        If farmRow Is Nothing Then
            StatusMsg("No current row")
        Else
            Dim srvName As String = farmRow.ServerName
            Dim sfPMSAppRoot As String = cfgLogic.GetCfgItemValue("sfPMSAppRoot")
            Dim iisSiteName As String = cfgLogic.GetCfgItemValue("iisSiteName")
            Dim adsiPath As String = IISAdmin.GetADSIPath(srvName, iisSiteName, sfPMSAppRoot)
            IISAdmin.ApplicationPoolRunsNow(adsiPath, sender Is StartToolStripMenuItem)
        End If
    End Sub

    Private Sub mnuINETMGR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuINETMGR.Click
        Process.Start("INETMGR")
    End Sub

    Private Sub lblReleasePick_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReleasePick.DoubleClick
        Dim lastPick As String
        ' Clearing the list filter makes the stored release list reachable again, so selecting it
        ' can succeed. Because it equals the current ID, the selection handler does not reload
        ' anything.
        lastPick = Bradenex.SWSClient.SWSClient.ManifestListID
        bsReleaseList.Filter = ""
        cboManifestPick.SelectedValue = lastPick
    End Sub

    Private Sub cboManifestPick_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboManifestPick.SelectedIndexChanged
        If Me.Disposing OrElse Me.IsDisposed Then Exit Sub
        If cboManifestPick.SelectedValue Is Nothing Then Exit Sub
        Try
            ' Work happens only when the pick differs from the current ID. The new ID is saved in
            ' the registry so it survives a restart.
            If cboManifestPick.SelectedValue <> Bradenex.SWSClient.SWSClient.ManifestListID Then
                Bradenex.SWSClient.SWSClient.ManifestListID = CStr(cboManifestPick.SelectedValue)
                oReg.SetValue("ManifestListID", Bradenex.SWSClient.SWSClient.ManifestListID)
                ' The cached manifest list is the old list's: read the picked one and show it.
                Bradenex.SWSClient.SWSClient.FlushManifestInfo()
                tpWelcome_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            MsgBox("Could not save release list selection - " & ex.Message)
        End Try
    End Sub

    Private Sub WithChromeToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles WithChromeToolStripMenuItem.Click
        Dim sUrl As String = cfgLogic.LaunchURL()
        ' Relies on CHROME.EXE being resolvable by the shell; the default-browser variant below
        ' passes the URL straight to Process.Start instead.
        Dim psi As New ProcessStartInfo("CHROME.EXE", sUrl)
        Process.Start(psi)
    End Sub

    Private Sub WIthDefaultBrowserToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles WIthDefaultBrowserToolStripMenuItem.Click
        Dim sUrl As String = cfgLogic.LaunchURL()
        Process.Start(sUrl)
    End Sub

    Private Sub cmdUseCatLogo_Click(sender As System.Object, e As System.EventArgs) Handles cmdUseCatLogo.Click
        ctiLogo.Value = CatalogLogoImageURI
    End Sub
    ''' <summary>
    ''' The catalog-logo button is disabled when the logo already equals the catalog URI. For a
    ''' site-relative value such as "^/img/logo.png", the leading "^" is dropped and "/img/logo.png"
    ''' is appended to the app root to check that the file exists.
    ''' </summary>
    Private Sub DecideUseCatLogoUIState()
        If Not FormReady Then Exit Sub
        ctiLogo.StateMsg = String.Empty
        cmdUseCatLogo.Enabled = ctiLogo.Value <> CatalogLogoImageURI
        If ctiLogo.Value.StartsWith("^/") Then
            Dim sLocalPath As String = ctiLogo.Value.Substring(1)
            sLocalPath = UtilityToolkit.Strings.AddBS(cfgLogic.GetAppRoot) & sLocalPath
            If Not System.IO.File.Exists(sLocalPath) Then
                ctiLogo.StateMsg = "Not found: " & sLocalPath
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on both the branding tab and its parent tab, so the logo state is current whichever one
    ''' is entered.
    ''' </summary>
    Private Sub tpBranding_GotFocus(sender As Object, e As EventArgs) Handles tpSFPMS.Enter, tpBranding.Enter
        If Not FormReady Then Exit Sub
        DecideUseCatLogoUIState()
    End Sub

    Private Sub ctiLogo_TextChanged(sender As Object, e As EventArgs) Handles ctiLogo.TextChanged
        If Not FormReady Then Exit Sub
        DecideUseCatLogoUIState()
    End Sub

    Private Sub ctisfDashTarget_TextChanged(sender As Object, e As EventArgs) Handles ctisfDashTarget.TextChanged
        If Not FormReady Then Exit Sub
        Dim item As CfgTextItem
        ' The sender must be a CfgTextItem; the agents-tab handler passes ctisfDashTarget itself
        ' for this reason.
        item = CType(sender, CfgTextItem)
        Dim targDeployFolder As String = item.Value
        ' The finish button is enabled only when the folder exists and holds at least one
        ' "*.deploy" file. An empty path clears the message without warning, while a missing path
        ' shows a warning.
        If System.IO.Directory.Exists(targDeployFolder) Then
            item.StateMsg = ""
            cmdFinishDashDeploy.Enabled = 0 < System.IO.Directory.GetFiles(targDeployFolder, "*.deploy").Count
        ElseIf targDeployFolder.Length = 0 Then
            item.StateMsg = ""
            cmdFinishDashDeploy.Enabled = False
        Else
            item.StateMsg = "Path does not exist!"
            cmdFinishDashDeploy.Enabled = False
        End If
    End Sub

    Private Sub cmdFinishDashDeploy_Click(sender As Object, e As System.EventArgs) Handles cmdFinishDashDeploy.Click
        ' Reads the folder from the saved setting rather than the text box, so an edit not yet
        ' stored is not used.
        Dim targDeployFolder As String = cfgLogic.GetCfgItemValue("LocalDashboardAgentFolder")
        Try
            If targDeployFolder.Length > 0 Then
                If System.IO.Directory.Exists(targDeployFolder) Then
                    Dim o As String
                    ' Each staged file is renamed over its live name; for example,
                    ' "agent.dll.deploy" replaces "agent.dll" after the old file is deleted,
                    ' because File.Move fails when the target exists.
                    For Each f In System.IO.Directory.GetFiles(targDeployFolder, "*.deploy")
                        o = f.Replace(".deploy", "")
                        If System.IO.File.Exists(o) Then System.IO.File.Delete(o)
                        System.IO.File.Move(f, o)
                    Next
                Else
                    MsgBox("Folder not found: " & targDeployFolder)
                End If
            Else
                MsgBox("No Path Specified")
            End If
        Catch ex As Exception
            MsgBox("Failed: " & ex.Message)
        Finally
            ' The button is re-evaluated whether the moves succeeded or failed, so it stays
            ' enabled while staged files remain.
            cmdFinishDashDeploy.Enabled = targDeployFolder.Length > 0 AndAlso System.IO.Directory.Exists(targDeployFolder) AndAlso 0 < System.IO.Directory.GetFiles(targDeployFolder, "*.deploy").Count
        End Try
    End Sub

    Private Sub cmdXTSConfig_Click(sender As System.Object, e As System.EventArgs) Handles cmdXTSConfig.Click
        Dim xtsFrm As New frmXTSConfig
        xtsFrm.ShowDialog()
    End Sub

    Private Sub cmdXtsActionQEditor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdXtsActionQEditor.Click
        Dim xtsActionsFrm As New frmXtsActions
        xtsActionsFrm.ShowDialog()
    End Sub

    Private Sub btnCloudFrm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloudFrm.Click
        Dim cldfrm As New frmCloudStorage
        cldfrm.ShowDialog()
    End Sub

    Private Sub cmdGuessPublicURL_Click(sender As Object, e As System.EventArgs) Handles cmdGuessPublicURL.Click
        Dim sPublicURL As String = cfgLogic.LaunchURL
        Me.cfgPublicURL.Value = sPublicURL
        cfgLogic.SetCfgItemValue("PublicSiteURL", sPublicURL)
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://support.vendor.example/2014/07/28/kba-01522/")
    End Sub

    ''' <summary>
    ''' Checks run in sequence, and each later check runs only while no message has been set, so the
    ''' label shows the first problem found. The button is disabled during the checks and re-enabled
    ''' in Finally.
    ''' </summary>
    Private Sub VerifyCloudSyncSetup()
        Dim lblCloudMsg As String = String.Empty
        Dim sqlConn As SqlConnection = Nothing
        Try
            cmdVerifyCloudSync.Enabled = False
            sqlConn = cfgLogic.ConnectToSql("SQLSERVER")
            Dim c As New SqlCommand("", sqlConn)
            c.Connection.ChangeDatabase(cfgLogic.GetCfgItemValue("SQLDBN"))
            ' When the XTS table is missing but the base document table exists, the user may apply
            ' the XTS package. Without the base table the database is reported as not set up.
            If Not cfgLogic.DBObjectExists(c, "dbo.xtsConfig") Then
                If cfgLogic.DBObjectExists(c, "dbo.xsfDocItem") Then
                    'ensure setup
                    If MsgBox("Apply XTS Feature Package Now?", MsgBoxStyle.YesNo, "XTS Objects Needed") = MsgBoxResult.Yes Then
                        cfgLogic.SetCfgItemValue("EnableXTS", CStr(True))
                        If Not cfgLogic.ApplyXTSPackageNow Then
                            lblCloudMsg = "Failed to apply XTS package -- see log"
                        End If
                    End If
                Else
                    lblCloudMsg = "Target database not yet setup at all - publish first!"
                End If
            End If
            ' Checked again because applying the package above may have just created the table.
            If Not cfgLogic.DBObjectExists(c, "dbo.xtsConfig") Then
                If lblCloudMsg.Length = 0 Then
                    lblCloudMsg = "XTS Features have not yet been added to DB - publish first!"
                End If
            Else
                'default actions
                c.CommandText = "SELECT COUNT(*) FROM dbo.xtsAction "
                ' An empty action table is seeded with default actions through the actions form,
                ' without showing it.
                If c.ExecuteScalar = 0 Then
                    Dim xtsActionsFrm As New frmXtsActions
                    xtsActionsFrm.CreateDefaultActions()
                End If
            End If
            If lblCloudMsg.Length = 0 Then
                ' The CloudSync action must exist with this exact group, type, status and
                ' recurrence to count as present.
                c.CommandText = "SELECT COUNT(*) FROM dbo.xtsAction WHERE tdgroup='CloudSync' and tdActionType='CloudSync' and TDStatus='H' and recurs='1'"
                If c.ExecuteScalar = 0 Then
                    lblCloudMsg = "XTS CloudSync action is missing, malformed or failing: Contact support"
                End If
            End If
            If lblCloudMsg.Length = 0 Then
                'default XTS Config
                c.CommandText = "SELECT COUNT(*) FROM dbo.xtsConfig "
                ' The config table is seeded when empty and then counted again to confirm the
                ' defaults were stored.
                If c.ExecuteScalar = 0 Then
                    Dim xtsFrm As New frmXTSConfig
                    xtsFrm.CreateDefaultConfig()
                End If
                c.CommandText = "SELECT COUNT(*) FROM dbo.xtsConfig "
                If c.ExecuteScalar = 0 Then
                    lblCloudMsg = "XTS Configuration not stored"
                End If
            End If
            If lblCloudMsg.Length = 0 Then
                c.CommandText = "SELECT COUNT(*) FROM dbo.xtsControlData where TDActionType = 'CloudSync' "
                If c.ExecuteScalar = 0 Then
                    lblCloudMsg = "XTS CloudSync Control Data not stored"
                End If
            End If
            If lblCloudMsg.Length = 0 Then
                lblCloudMsg = "XTS Cloud Sync OK!"
            End If
        Catch ex As Exception
            lblCloudMsg = "Failed - " & ex.Message
        Finally
            ' The connection is closed even after a failure, and the label always receives the
            ' last message.
            If Not sqlConn Is Nothing Then sqlConn.Close()
            lblCloudSyncState.Text = lblCloudMsg
            cmdVerifyCloudSync.Enabled = True
        End Try
    End Sub

    Private Sub XtsCloudSYnc_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkXTSCloudSync.CheckedChanged
        ' Verification runs when the option is turned on, not when it is turned off.
        If chkXTSCloudSync.Checked Then
            VerifyCloudSyncSetup()
        End If
    End Sub

    Private Sub cmdVerifyCloudSync_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVerifyCloudSync.Click
        VerifyCloudSyncSetup()
    End Sub

    Private Sub cboPartnerType_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboPartnerType.SelectedIndexChanged
        Dim oCfg As ConfigControl = cfgLogic.controlData
        Dim sKey As String = CStr(cboPartnerType.SelectedValue)
        Dim pRow As ConfigControl.xtsPartnersRow = oCfg.xtsPartners.FindByPartnerType(sKey)
        ' An unknown partner type falls back to partner "00" once the form is ready, and a missing
        ' "00" row throws. The runtime type box is updated only when the real row was found.
        If pRow Is Nothing Then
            If Not IsFormReady() Then Exit Sub
            pRow = oCfg.xtsPartners.FindByPartnerType("00")
            If pRow Is Nothing Then Throw New ApplicationException("Missing partner 00")
        Else
            Me.CfgTextItem14.Value = pRow.RuntimeType
        End If
        ' Which fields are editable follows the row's AllowSQL and AllowURL flags; the DLL source
        ' is shown only after the form is ready.
        Me.cfgPartnerDBN.Enabled = pRow.AllowSQL
        Me.cfgPartnerPublicURL.Enabled = pRow.AllowURL
        Me.cfgPartnerPrivateURL.Enabled = pRow.AllowURL
        If Not IsFormReady() Then Exit Sub
        cfgPartnerTypeDLL.Value = pRow.LoadedFrom
    End Sub

    Private Sub DefaultADName(sender As Object, e As EventArgs) Handles cmdDefaultAD.Click
        Dim dm As DirectoryServices.ActiveDirectory.Domain = Nothing
        ' The user's domain is tried first and then the computer's; lookup failures are swallowed
        ' so the next source, or the final message, applies.
        Try
            dm = DirectoryServices.ActiveDirectory.Domain.GetCurrentDomain
        Catch ex As DirectoryServices.ActiveDirectory.ActiveDirectoryOperationException
        Catch ex As DirectoryServices.ActiveDirectory.ActiveDirectoryObjectNotFoundException
        End Try
        If dm Is Nothing Then
            Try
                dm = DirectoryServices.ActiveDirectory.Domain.GetComputerDomain
            Catch ex As DirectoryServices.ActiveDirectory.ActiveDirectoryOperationException
            Catch ex As DirectoryServices.ActiveDirectory.ActiveDirectoryObjectNotFoundException
            End Try
        End If
        If dm Is Nothing Then
            MsgBox("Not an Active Directory user or computer")
        Else
            If dm.DomainControllers.Count = 0 Then
                MsgBox("Domain controllers collection is empty  ")
            Else
                ' Takes the first domain controller's name. The context is the current user's
                ' distinguished name from its first "DC=", so "CN=User1,OU=Staff,DC=corp,DC=local"
                ' gives "DC=corp,DC=local".
                Me.cfgLDAPServerName.Value = dm.DomainControllers(0).Name
                Dim AcctPrincipal As System.DirectoryServices.AccountManagement.UserPrincipal = System.DirectoryServices.AccountManagement.UserPrincipal.Current
                Dim DN As String = AcctPrincipal.DistinguishedName
                Me.cfgADDomainContext.Value = DN.Substring(DN.IndexOf("DC=", StringComparison.CurrentCultureIgnoreCase))
            End If
        End If
    End Sub

    Private Sub CtiStarterPW_TextChanged(sender As Object, e As EventArgs) Handles CtiStarterPW.TextChanged
        Dim sNewVal As String = CtiStarterPW.Value
        ' Values without "$" are lowercased and trimmed, so the warning can only appear for values
        ' containing "$" with uppercase letters. For example, "Abc" becomes "abc", while "Ab$c" is
        ' kept as typed and flagged.
        If sNewVal.IndexOf("$") < 0 Then sNewVal = sNewVal.ToLower.Trim
        If sNewVal <> sNewVal.ToLower Then
            CtiStarterPW.StateMsg = "Warning: Login using lowercase only!"
        Else
            CtiStarterPW.StateMsg = ""
        End If
        CtiStarterPW.Value = sNewVal
    End Sub

    Private Sub SFPackageDependant_NumericValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown20.ValueChanged
        If Not IsFormReady() Then Exit Sub
        ' Changing this setting marks the package for re-application once the form is ready.
        chkApplySFPackage.Checked = True
    End Sub

End Class
