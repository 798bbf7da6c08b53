' Handles the configuration form's service, tab-page, menu and publish-progress events by reading
' and writing values through cfgLogic and the Windows registry. Control values are pushed into the
' shared configuration with UpdateConfigFromUI before cfgLogic is asked to connect, install or
' apply anything, so those calls see what the user just typed. Many handlers return early on a
' guard first: FormReady during loading, an empty StateMsg on a CfgTextItem meaning its value was
' verified, or a user declining a MsgBox. Service state is always re-read from the registry rather
' than cached, and the publish helpers repaint the form between steps.
Imports System.IO
Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports System.Configuration
Imports System.Security.Principal
Imports System.Xml
Imports UtilityToolkit.Strings
Imports UtilityToolkit.IO
Imports UtilityToolkit.Sys
Imports ICTool.cfgLogic
Imports ICTool.Logger
Imports System.Data.SqlTypes
Imports System.Text

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    Implements IMainCFGForm

    ''' <summary>
    ''' Installs the service when it is not registered, or removes it when it is, by running
    ''' InstallUtil; answering No to removal instead just stores the auto-start choice in the
    ''' service's registry Start value.
    ''' </summary>
    Private Sub AtcService_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdATCService.Click
        ' The host comparison ignores case. On a different machine the button is disabled for the
        ' rest of the session, because installing the service here would not match the configured
        ' ATCHOST.
        If (String.Compare(Environment.MachineName, cfgLogic.GetCfgItemValue("ATCHOST"), True) <> 0) Then
            DirectCast(sender, Control).Enabled = False
            MsgBox("Service is configured for Host " & cfgLogic.GetCfgItemValue("ATCHOST") & _
                    ", but this system is " & Environment.MachineName)
            Exit Sub
        End If
        Dim atcKey As RegistryKey = cfgLogic.GetServiceKey(chkATCAutoStart.ServiceName)
        Dim ATCService As Boolean = atcKey IsNot Nothing
        If ATCService Then
            If MsgBox("Already registered: Do you want to remove the service?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                ' Windows service Start value 2 means automatic and 3 means manual, so the
                ' checkbox maps directly onto those two values.
                atcKey.SetValue("Start", IIf(chkATCAutoStart.checked, 2, 3))
                atcKey.Close()
                Exit Sub
            End If
            atcKey.Close()
        Else
            If MsgBox("Register the sfATC service now?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Exit Sub
            End If
        End If
        Dim atcpath As String = cfgLogic.GetCfgItemValue("ATCCONFIGPATH")
        Dim tgt As String
        ' InstallUtil needs a local path. UNC paths are accepted only in administrative-share
        ' form, which can be turned back into a drive path.
        If atcpath.StartsWith("\\") Then
            If atcpath.IndexOf("$\") < 0 Then
                MsgBox("The service can only be installed using physical (C:\...) or administrative paths " &
                            "(\\systemname\c$)" & vbCrLf &
                            "Please update the path and try again.", MsgBoxStyle.OkOnly, "Install sfATC Service")
                Exit Sub
            Else
                ' Worked example: "\\host\c$\apps\atc" has "$\" at the "$", so rootname is
                ' "\\host\c$", drvName is "c", and atcpath becomes "c:\apps\atc".
                Dim rootname = atcpath.Substring(0, atcpath.IndexOf("$\") + 1)
                Dim drvName = rootname.Substring(rootname.Length - 2, 1)
                atcpath = atcpath.Replace(rootname, drvName & ":")
            End If
        End If
        tgt = System.Environment.SystemDirectory
        ' Cuts the last nine characters of the system directory (for example "\system32"), leaving
        ' the Windows folder that holds Microsoft.NET.
        tgt = tgt.Substring(0, tgt.Length - 9)
        ' The framework folder is built from the running CLR version, e.g. 4.0.30319 gives
        ' "...\Framework\v4.0.30319\InstallUTIL.exe".
        tgt &= "\Microsoft.NET\Framework\v" & _
            Environment.Version.Major.ToString & "." & _
            Environment.Version.Minor.ToString & "." &
            Environment.Version.Build.ToString & "\InstallUTIL.exe"
        ' With a registered service the arguments are " /u sfatc.exe " (uninstall); otherwise "
        ' sfatc.exe " (install).
        Dim opts As String = IIf(ATCService, " /u ", " ") + "sfatc.exe "
        cfgLogic.RunTaskAndWait(tgt, opts, atcpath)
        ' The registry is checked again after the installer finishes, so the auto-start checkbox
        ' follows the real outcome and not the requested one.
        atcKey = cfgLogic.GetServiceKey("sfATC")
        ATCService = atcKey IsNot Nothing
        If atcKey IsNot Nothing Then atcKey.Close()
        chkATCAutoStart.Enabled = ATCService
        StatusMsg("Task has ended; Proceed...")
    End Sub

    Private Sub tpSol_init(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Runs the same path check as a text change, which sets ctiDeltaMNU.StateMsg.
        OnTextChange_VerifyPath(ctiDeltaMNU, e)
        If ctiDeltaMNU.StateMsg = "" Then
        End If

    End Sub

    ''' <summary>
    ''' Fills the ATC tab: resolves the host IP, lists site configuration files when the config path
    ''' verifies, and sets the service buttons from the registry.
    ''' </summary>
    Private Sub tpATC_Init(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim needsService As Boolean = False
        txtATCIP.Text = cfgLogic.ResolveHostIP(cfgLogic.GetCfgItemValue("ATCHOST"))

        OnTextChange_VerifyPath(ctiATCConfigPath, e)

        ' An empty StateMsg means the path check passed, so the folder can be enumerated without a
        ' missing-directory error.
        If ctiATCConfigPath.StateMsg.Length = 0 Then
            needsService = True
            Dim atcPath As String = cfgLogic.GetCfgItemValue(CStr(ctiATCConfigPath.Tag))
            lbATCSites.Items.Clear()
            For Each fi As String In Directory.GetFiles(atcPath, "TaskConfig@*.xml")
                lbATCSites.Items.Add(fi.Substring(fi.IndexOf("TaskConfig@") + 11))
            Next
        End If
        Dim atcKey As RegistryKey = cfgLogic.GetServiceKey(chkATCAutoStart.ServiceName)
        Dim ATCService As Boolean = atcKey IsNot Nothing
        If Not ATCService Then
            chkATCAutoStart.Enabled = False
            cmdATCService.Text = "Install Service"
            ' A checked "disable" box is cleared when the config path is valid, and stays checked
            ' when the path failed.
            If (chkDisableATC.Checked) Then
                chkDisableATC.Checked = Not needsService
            End If
        Else
            cmdATCService.Text = "Remove Service"
            ' A missing Start value defaults to 3 (manual), so the box is unchecked unless the
            ' service is set to automatic.
            chkATCAutoStart.checked = atcKey.GetValue("Start", 3) = 2
            ' The MSI installer button is turned off while the service is already registered.
            cmdATCMSI.Enabled = False
            atcKey.Close()
        End If
    End Sub

    ''' <summary>
    ''' Deletes a site's TaskConfig@ file after confirmation and drops it from the list; the list
    ''' item holds only the part after "TaskConfig@".
    ''' </summary>
    Private Sub lbATCSites_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbATCSites.DoubleClick
        Dim atcPath As String = cfgLogic.GetCfgItemValue(CStr(ctiATCConfigPath.Tag))
        Dim sfatcRegFn As String
        With lbATCSites
            If .SelectedItem Is Nothing Then
                MsgBox("Double click on a site to remove its configuration", MsgBoxStyle.OkCancel, "ICTool")
                Exit Sub
            Else
                ' The configured path is concatenated directly with the file name, so it is
                ' expected to end with a path separator.
                sfatcRegFn = atcPath & "TaskConfig@" & DirectCast(.SelectedItem, String)
            End If
            If File.Exists(sfatcRegFn) Then
                Dim fi = New FileInfo(sfatcRegFn)
                If MsgBox($"Remove site {DirectCast(.SelectedItem, String)}, last published {fi.LastWriteTime}?", MsgBoxStyle.YesNo, "Confirm") = MsgBoxResult.Yes Then
                    Try
                        File.Delete(sfatcRegFn)
                        .Items.Remove(.SelectedItem)
                        ' Clearing the selection means a second double-click on empty space shows
                        ' the hint message and does not try to delete again.
                        .SelectedItem = Nothing
                    Catch exDel As Exception
                        ' On failure the item stays in the list, so the list still matches the
                        ' files on disk.
                        MsgBox("Failed to remove site from ATC - " & sfatcRegFn, MsgBoxStyle.OkOnly, "Failed")
                    End Try
                End If
            End If
        End With

    End Sub

    ''' <summary>
    ''' Same registry-driven setup as the ATC tab: the auto-start box reflects Start = 2, and the
    ''' installer button is disabled once the service exists.
    ''' </summary>
    Private Sub tpJVUE_Init()
        txtATCIP.Text = cfgLogic.ResolveHostIP(cfgLogic.GetCfgItemValue("ATCHOST"))

        Dim jVueKey As RegistryKey = cfgLogic.GetServiceKey(chkJVueAutoStart.ServiceName)
        Dim JVueService As Boolean = jVueKey IsNot Nothing
        If Not JVueService Then
            chkJVueAutoStart.Enabled = False
        Else
            chkJVueAutoStart.checked = jVueKey.GetValue("Start", 3) = 2
            cmdInstallJVUE.Enabled = False
            jVueKey.Close()
        End If
    End Sub

    Private Sub InstallJVUE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdInstallJVUE.Click
        Dim jInstall As String = "Cimmetry\jInstall.exe"

        ' The installer is looked up relative to the install CD path; GetInstallCDPath is expected
        ' to end with a separator.
        If Not File.Exists(cfgLogic.GetInstallCDPath() & jInstall) Then
            MsgBox("Installer missing: " & jInstall)
            Exit Sub
        End If

        cfgLogic.LaunchMSI(sender, jInstall, "JVUEHostServerName")
    End Sub

    Private Sub InstallSolMSI(ByVal sender As Object, ByVal e As System.EventArgs)

        cfgLogic.LaunchMSI(sender, "msi\BradenexConstructionSetup.msi", "SolomonFS")
    End Sub

    ''' <summary>
    ''' Entering the SQL tab re-runs the connection test so the status shown is current.
    ''' </summary>
    Private Sub tpSQL_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tpSQL.GotFocus
        cmdTestSql_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Entering the archive tab refreshes the archive list the same way.
    ''' </summary>
    Private Sub tpArchive_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tpArchive.GotFocus
        cmdGetArchive_Click(sender, e)
    End Sub

    Private Sub txtSolDBN_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctiSolDBN.TextChanged, ctiSQLPDSDBN.TextChanged,
            ctiDBN.TextChanged, ctiRSDBN.TextChanged
        ' FormReady stops these handlers while controls are being filled during load, which would
        ' otherwise trigger SQL tests and flag package steps.
        If Not FormReady Then Exit Sub
        cmdTestSql_Click(sender, e)
        ' A changed database name means the packages must be applied again to it, so both package
        ' steps are selected for the next publish.
        chkApplySFPackage.Checked = True
        chkApplySolomonPackage.Checked = True
    End Sub

    ''' <summary>
    ''' Enables archive creation once the new database name has non-blank text.
    ''' </summary>
    Private Sub txtDatabaseName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNewArchiveDBN.TextChanged
        If Len(Trim(txtNewArchiveDBN.Text)) > 0 Then
            cmdCreateArchiveDB.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Validates a server-name field when focus leaves it: resolves the host by DNS and reports the
    ''' result through the item's StateMsg, where empty means valid.
    ''' </summary>
    Private Sub CheckServerName(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctiATC.Leave,
            ctiSQLHost.Leave, ctiSMPT.Leave, ctijVue.Leave
        If Not FormReady Then Exit Sub
        Dim ti As CfgTextItem = CType(sender, CfgTextItem)
        ' "?" is set first so that, until the checks below finish, the item never shows a stale
        ' "valid" state.
        ti.StateMsg = "?"
        Dim cfgName As String = ti.Value
        ' "$$" marks embedded configuration values, which are substituted before the name is
        ' resolved.
        If cfgName.IndexOf("$$") > -1 Then
            cfgName = cfgLogic.ConfigSupport.SubstituteCfgVals(cfgName)
        End If
        ' Leading or trailing spaces are rejected, not trimmed, because the stored value would
        ' still contain them.
        If cfgName.Length <> cfgName.Trim.Length Then
            ti.StateMsg = "Check whitespace"
            Exit Sub
        End If
        ' Instance and port suffixes are stripped before DNS lookup: "SQL01\INST" resolves as
        ' "SQL01", and "web01:8080" as "web01".
        If cfgName.IndexOf("\") > -1 Then
            cfgName = cfgName.Substring(0, cfgName.IndexOf("\"))
        End If
        If cfgName.IndexOf(":") > -1 Then
            cfgName = cfgName.Substring(0, cfgName.IndexOf(":"))
        End If
        Dim serverIP As String = cfgLogic.ResolveHostIP(cfgName)
        ' ResolveHostIP returns an empty string when the name cannot be resolved.
        If serverIP = "" Then
            ti.StateMsg = "DNS lookup failed"
        ElseIf sender Is ctiMainIIS AndAlso String.Compare(ti.Value.Trim(), Environment.MachineName.Trim(), True) = 0 AndAlso
                        (Environment.OSVersion.Version.Major < 4 OrElse
                          (Environment.OSVersion.Version.Major = 5 AndAlso
                           Environment.OSVersion.Version.Minor = 2 AndAlso Environment.OSVersion.Version.Build < 3790)) Then
            ti.StateMsg = "Server Version inadequate"
        Else
            ti.StateMsg = ""
            StatusMsg(ti.Value & " is " & serverIP)
        End If
    End Sub

    ''' <summary>
    ''' Adds a live SQL connection test on top of CheckServerName for the SQL server fields, run
    ''' only when the name resolved.
    ''' </summary>
    Private Sub ctiSQL_NameCheck(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctiSQL.Leave, ctiSQLRSServer.Leave, ctiSQLPDS.Leave
        If Not FormReady Then Exit Sub
        CheckServerName(sender, e)
        Dim ti As CfgTextItem = CType(sender, CfgTextItem)
        If ti.StateMsg = "" Then
            ' The UI is pushed into the configuration first, because ConnectToSql reads the server
            ' from the config item named by the control's Tag.
            UpdateConfigFromUI(False)
            StatusMsg("Trying to connect...")
            Dim conn As SqlConnection = cfgLogic.ConnectToSql(CStr(ti.Tag))
            ' ConnectToSql returns Nothing on failure; a successful connection is closed at once,
            ' since only reachability is tested.
            If (conn Is Nothing) Then
                ti.StateMsg = "Unable to connect"
            Else
                conn.Close()
            End If
            StatusMsg("Proceed...")
        End If
    End Sub

    Private Sub cmdRS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRS.Click
        UpdateConfigFromUI(False)
        ' A password lock set without the shared read-only password produces a warning and a focus
        ' change, but the configuration below still runs.
        If (cfgLogic.ConfigSupport.GetCfgItemValue("BradenexPWLock", String.Empty) <> String.Empty AndAlso
                    cfgLogic.ConfigSupport.GetCfgItemValue("BradenexSQLROPW", String.Empty) = String.Empty) Then
            MsgBox("Shared configuration detected: you must supply the common password for the [BradenexRO] SQL Login")
            cfgSQLROPW.Focus()
        End If

        ' With integration disabled, both report-server buttons are turned off and nothing is
        ' configured.
        If chkDisableRS.Checked Then
            MsgBox("Report server integeration disabled!")
            cmdRS.Enabled = False
            cmdRSUpload.Enabled = False
            chkDisableRS.Focus()
            Exit Sub
        End If

        If cfgLogic.RSConfig() Then
            StatusMsg("RS Config complete")
        End If

    End Sub

    Private Sub chkRS_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDisableRS.Click
        ' Keeps both report-server buttons in step with the disable checkbox.
        cmdRS.Enabled = Not chkDisableRS.Checked
        cmdRSUpload.Enabled = Not chkDisableRS.Checked
    End Sub

    Private Sub rsUpload_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRSUpload.Click

        cfgLogic.UploadRSFiles()
    End Sub

    Private Sub mnuExit_Click(sender As Object, e As EventArgs) Handles mnuExit.Click
        Application.Exit()
    End Sub

    Private Sub mnuOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuOpen.Click
        ' The current UI is saved into the configuration, and autosave is switched off before
        ' another file is loaded; it stays off afterwards.
        UpdateConfigFromUI(False)
        chkAutoSave.Checked = False
        cmdLoadBtn_Click(sender, e)
    End Sub

    Private Sub mnuSaveAs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSaveAs.Click
        ' The user's autosave setting is kept here so it can be restored on both the cancel path
        ' and the save path.
        Dim autoSaveEnabled As Boolean = chkAutoSave.Checked
        UpdateConfigFromUI(False)
        chkAutoSave.Checked = False
        With fdSaveAs
            .InitialDirectory = Path.GetDirectoryName(configFN)
            If .ShowDialog() = DialogResult.Cancel Then
                chkAutoSave.Checked = autoSaveEnabled
                Exit Sub
            End If

            ' Autosave is forced on around the following UpdateConfigFromUI call so that it writes
            ' to the newly chosen configFN.
            chkAutoSave.Checked = True
            configFN = .FileName
            StatusMsg("@: Creating new config file: " & configFN)
            ' The last-publish marker is cleared, so the new file does not inherit the publish
            ' record of the file it was copied from.
            cfgLogic.ConfigSupport.SetCfgItemValue("ICLastPublish", String.Empty)
            UpdateConfigFromUI(False)
            chkAutoSave.Checked = autoSaveEnabled
            ' Records the new file name as the one to open on the next run.
            UpdateCfgFnForNextRun(configFN)
        End With
    End Sub


    Private Sub mnuSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        UpdateConfigFromUI(True)
    End Sub

    Private Sub mnuStart_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        tcMain.SelectedTab = tpStart
    End Sub

    ''' <summary>
    ''' Generic menu handler: selects the first tab whose caption exactly matches the menu item's
    ''' text (case-sensitive); menu captions must be kept identical to tab captions.
    ''' </summary>
    Private Sub MenuItem8_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim findTab As String = CType(sender, MenuItem).Text
        For Each tp As TabPage In tcMain.TabPages
            If tp.Text = findTab Then
                tcMain.SelectedTab = tp
                Exit Sub
            End If
        Next
        MsgBox("Unable to resolve tab page for this menu item: " & findTab)

    End Sub

    Private Sub mnuAbout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Dim aboutDlg As New AboutBox1
        aboutDlg.ShowDialog()
    End Sub

    ''' <summary>
    ''' Applies a SQL package file to one of two databases, chosen by which menu item raised the
    ''' event; the file name prefix must match that choice.
    ''' </summary>
    Private Sub mnuApplySolomonPackage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuApplySolomonPackage.Click, mnuApplysfPMSPackage.Click
        Dim isSolDB As Boolean = (sender Is mnuApplysfPMSPackage)
        fdPackage.InitialDirectory = cfgLogic.GetInstallCDPath()
        If fdPackage.ShowDialog() = DialogResult.OK Then
            Dim pkgFile As String = fdPackage.FileName
            Try
                If File.Exists(pkgFile) Then

                    ' Packages with a .cst extension are refused here; the message sends the user
                    ' to the other application instead.
                    If Path.GetExtension(pkgFile).ToLower.EndsWith("cst") Then
                        MsgBox("CST packages are installed within Microsoft Dynamics SL!")
                        Exit Sub
                    End If
                    StatusMsg("@: About to apply " & pkgFile)
                    ' The check rejects a mismatch. For the sfPMS menu, isSolDB is True and a
                    ' "PDM..." or "XTS..." name gives True Xor True = False, so it proceeds. For
                    ' the other menu, such a name gives False Xor True = True and is rejected, and
                    ' other names must use the other menu.
                    If isSolDB Xor ((JustStem(pkgFile).ToUpper.StartsWith("PDM")) OrElse (JustStem(pkgFile).ToUpper.StartsWith("XTS"))) Then
                        MsgBox("Incorrect package type!")
                        Exit Sub
                    End If
                    Dim targetDB As String = cfgLogic.GetCfgItemValue(IIf(isSolDB, "SQLDBN", "SQLSOLSYSDBN"))
                    ' Screen customizations are applied only for the non-sfPMS target, and only
                    ' when the ApplyCST config item is set.
                    Dim withScreenCustomizations As Boolean = (Not isSolDB AndAlso cfgLogic.ConfigSupport.GetCfgItemValue("ApplyCST", False))
                    If Not cfgLogic.DBExists(Nothing, targetDB) Then
                        MsgBox("Target database not accessible -- check configuration: " & targetDB)
                        Exit Sub
                    End If
                    If MsgBox("About to apply SQL update package to " + targetDB + IIf(withScreenCustomizations, " with screen customizations ", ""), MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                        Exit Sub
                    End If

                    ' Errors are treated as warnings only after a failed run has made this menu
                    ' option visible and the user has then checked it.
                    cfgLogic.oEngine.TreatErrorsAsWarnings = (mnuPackageErrorsAsWarnings.Visible AndAlso mnuPackageErrorsAsWarnings.Checked)

                    If cfgLogic.ApplySFPackage(pkgFile, targetDB, withScreenCustomizations) Then
                        If cfgLogic.oEngine.WarningsCount = 0 Then
                            MsgBox("Completed!")
                        Else
                            MsgBox("Completed, with " & cfgLogic.oEngine.WarningsCount.ToString & "  warnings!")
                        End If
                    Else
                        ' A failure reveals the errors-as-warnings option for the next attempt.
                        MsgBox("Problem(s) encountered, see log")
                        mnuPackageErrorsAsWarnings.Visible = True
                        mnuPackageErrorsAsWarnings.Enabled = True
                    End If
                End If
            Catch ex As Exception
                LogMsg(ex.ToString)
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "Apply Package")
            End Try
        End If
    End Sub

    Private Sub mnuUpdateNow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuUpdateNow.Click
        ' The update dialog opens only when the install CD path has been verified (empty
        ' StateMsg).
        If ctiCDPath.StateMsg.Length = 0 Then
            UpdateConfigFromUI(False)
            Dim updnow As New frmUpdateNow
            updnow.ShowDialog(Me)
        Else
            MsgBox("The Install CD Path is not valid.")
        End If
    End Sub

    ' Verify we have a valid package available
    Private Sub CheckManifest(manifestID As String)
        ' Defaults stand in when the manifest lookup fails, so the version comparisons below still
        ' run on local values.
        Dim manifestInfo As Bradenex.SWSClient.SWS.SUData.ManifestInfoRow = Nothing
        Dim manName As String = "TBD(Release Type)"
        Dim manEntry As String = "sfPMS.DLL"
        Dim primaryVersion = "1.3.4567.43210"

        lbxVersions.Items.Clear()
        Try
            manifestInfo = Bradenex.SWSClient.SWSClient.GetManifestInfo(manifestID)
            If manifestInfo Is Nothing Then
                lblManifestName.Text = ">> " & manifestID.ToString
                ' LatestBuild is form state, also used in the status message at the end.
                LatestBuild = "information not available"
                lbxVersions.Items.Add("Latest Version: " & vbTab & LatestBuild)
            Else
                With manifestInfo
                    manName = manifestInfo.Item("ManifestName").ToString
                    lblManifestName.Text = ">> " & manName
                    LatestBuild = manifestInfo.Item("PrimaryVersion").ToString
                    lbxVersions.Items.Add("Latest Version: " & vbTab & LatestBuild)
                    manEntry = manifestInfo.Item("BaseFn").ToString.Trim
                    primaryVersion = manifestInfo.PrimaryVersion.Trim
                End With
            End If
        Catch exVer As Exception
            StatusMsg("Could not retrieve version information")
            LogMsg(exVer.ToString)
        End Try

        Dim deployedVersion As String = String.Empty
        Try
            deployedVersion = manEntry
            ' A folder prefix in the manifest entry is dropped for the deployed copy:
            ' "bin\sfPMS.DLL" is looked up as "sfPMS.DLL" under the app root. The IndexOf > 0 test
            ' leaves names that start with "\" unchanged.
            If deployedVersion.IndexOf("\") > 0 Then
                deployedVersion = deployedVersion.Substring(deployedVersion.IndexOf("\") + 1)
            End If
            ' GetAssemblyName reads the version from the file without loading it, and throws if
            ' the file is missing or is not an assembly.
            Dim runningVersion = System.Reflection.AssemblyName.GetAssemblyName(cfgLogic.GetAppRoot() & deployedVersion)
            deployedVersion = runningVersion.Version.ToString()
        Catch exDeployed As Exception
            ' "n/a" never equals a real version string, so the deployed line is always listed when
            ' the running build could not be read.
            deployedVersion = "n/a"
            StatusMsg("Could not compare with running build")
            LogMsg(String.Format("Could not compare {0}=={1} with running build {2} in {4}{5} - {3} ", manName, primaryVersion, deployedVersion, exDeployed.ToString, cfgLogic.GetAppRoot(), manEntry))
        End Try
        Try
            ' The local copy is read with the full manifest entry, including any folder, under the
            ' install CD path.
            Dim localVersion = System.Reflection.AssemblyName.GetAssemblyName(cfgLogic.GetInstallCDPath() & manEntry)
            LocalBuild = localVersion.Version.ToString()
            cfgLogic.LocalVersionNow = LocalBuild
            lbxVersions.Items.Add("Local Version: " & vbTab & LocalBuild)
            ' The deployed version is listed only when it differs from the local one.
            If LocalBuild <> deployedVersion Then
                lbxVersions.Items.Add("Deployed Version: " & vbTab & deployedVersion)
            End If
            ' Update is enabled only when the comparison returns BaseIsOlder (the latest build is newer). Any other
            ' result, including equal versions, disables it.
            If (CompareFileVersionResult.BaseIsOlder <> CompareFileVersionStrings(localVersion.Version.ToString.Trim, primaryVersion)) Then
                cmdUpdateNow.Enabled = False
            Else
                cmdUpdateNow.Enabled = True
            End If
            StatusMsg("Latest " & manName & " build is " & LatestBuild)
        Catch exLocal As Exception
            StatusMsg("Could not compare with local build")
            LogMsg(exLocal.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Delegates to the menu handler, which does not use its arguments.
    ''' </summary>
    Private Sub btnUpdateNow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdUpdateNow.Click
        mnuUpdateNow_Click(Nothing, Nothing)
    End Sub

    Private Sub ctiDashboardName_Leave(sender As Object, e As EventArgs) Handles ctiDashboardName.Leave
        ' The lookahead escapes only ampersands not already followed by "amp;". So "R&D" becomes
        ' "R&amp;D", and leaving the field again leaves it unchanged.
        ctiDashboardName.Text = System.Text.RegularExpressions.Regex.Replace(ctiDashboardName.Text, "&(?!amp;)", "&amp;")
        ' Branding is then re-derived, since it can fall back to the dashboard name.
        ctiDeploymentBranding_leave()

    End Sub

    ''' <summary>
    ''' Fills an empty branding field from the dashboard name, or else from "HOSTNAME/sfPMSAppRoot",
    ''' then replaces characters that are not wanted in the branding text.
    ''' </summary>
    Private Sub ctiDeploymentBranding_leave() Handles ctiDeploymentBranding.Leave
        If ctiDeploymentBranding.Text.Trim.Length = 0 Then
            ctiDeploymentBranding.Text = ctiDashboardName.Text
            If ctiDeploymentBranding.Text.Trim.Length = 0 Then
                ctiDeploymentBranding.Text = $"{cfgLogic.GetCfgItemValue("HOSTNAME")}/{cfgLogic.GetCfgItemValue("sfPMSAppRoot")}"
            End If
        End If
        If ctiDeploymentBranding.Text.Trim.Length > 0 Then
            ' Worked example: "web01/app" becomes "web01 app", and a dashboard name "R&amp;D"
            ' becomes "R-n-amp;D".
            ctiDeploymentBranding.Text = ctiDeploymentBranding.Text.Replace("/", " ").Replace(":", " ").Replace("&", "-n-").Replace("'", "-")
        End If
    End Sub

    ''' <summary>
    ''' Marks publish steps as done by unchecking every step whose flag is set in configStatus;
    ''' package steps are also disabled so they cannot be selected again.
    ''' </summary>
    Private Sub ClearConfigCheckboxes(ByVal configStatus As ConfigPublishSteps)
        ' Each flag is tested by masking, so combined values work: RunUpdATC Or RunUpdRS clears
        ' exactly chkUpdsfATC and chkUpdRS.
        If (configStatus And ConfigPublishSteps.RunUpdSolPMS) = ConfigPublishSteps.RunUpdSolPMS Then
            chkUpdsfPMS.Checked = False
        End If
        If (configStatus And ConfigPublishSteps.RunUpdSolEng) = ConfigPublishSteps.RunUpdSolEng Then
            chkUpdSolomon.Checked = False
        End If
        If (configStatus And ConfigPublishSteps.RunApplySFPackage) = ConfigPublishSteps.RunApplySFPackage Then
            chkApplySFPackage.Checked = False
            chkApplySFPackage.Enabled = False
        End If
        If (configStatus And ConfigPublishSteps.RunApplySolPackage) = ConfigPublishSteps.RunApplySolPackage Then
            chkApplySolomonPackage.Checked = False
            chkApplySolomonPackage.Enabled = False
        End If
        If (configStatus And ConfigPublishSteps.RunApplyXTSPackage) = ConfigPublishSteps.RunApplyXTSPackage Then
            chkApplyXTSPackage.Checked = False
            chkApplyXTSPackage.Enabled = False
        End If
        If (configStatus And ConfigPublishSteps.RunUpdATC) = ConfigPublishSteps.RunUpdATC Then
            chkUpdsfATC.Checked = False
        End If
        If (configStatus And ConfigPublishSteps.RunConfigureWebApp) = ConfigPublishSteps.RunConfigureWebApp Then
            chkConfigureWebApp.Checked = False
        End If
        If (configStatus And ConfigPublishSteps.RunWEBConfig) = ConfigPublishSteps.RunWEBConfig Then
            chkWEBConfig.Checked = False
        End If
        If (configStatus And ConfigPublishSteps.RunUpdRS) = ConfigPublishSteps.RunUpdRS Then
            chkUpdRS.Checked = False
        End If
        If (configStatus And ConfigPublishSteps.RunTakeOffline) = ConfigPublishSteps.RunTakeOffline Then
            chkTakeOffline.Checked = False
        End If
        If (configStatus And ConfigPublishSteps.RunBringOnline) = ConfigPublishSteps.RunBringOnline Then
            chkBringSiteOnline.Checked = False
        End If
        ' Refresh plus DoEvents repaints the form during a long publish, which otherwise blocks
        ' the UI thread.
        Me.Refresh()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Shows the pending publish steps in dark magenta and the rest in the normal checkbox colour,
    ''' using chkAppLogEnabled's colour as the reference.
    ''' </summary>
    Private Sub HighlightConfig(ByVal configStatus As ConfigPublishSteps)
        Dim baseC As Color = chkAppLogEnabled.ForeColor
        Dim highC As Color = Color.DarkMagenta
        lblCurrentSite.Text = cfgLogic.GetCfgItemValue("HostServerName")
        chkTakeOffline.ForeColor = IIf((configStatus And ConfigPublishSteps.RunTakeOffline) = ConfigPublishSteps.RunTakeOffline, highC, baseC)
        chkUpdsfPMS.ForeColor = IIf((configStatus And ConfigPublishSteps.RunUpdSolPMS) = ConfigPublishSteps.RunUpdSolPMS, highC, baseC)
        chkUpdSolomon.ForeColor = IIf((configStatus And ConfigPublishSteps.RunUpdSolEng) = ConfigPublishSteps.RunUpdSolEng, highC, baseC)
        chkApplySFPackage.ForeColor = IIf((configStatus And ConfigPublishSteps.RunApplySFPackage) = ConfigPublishSteps.RunApplySFPackage, highC, baseC)
        chkApplySolomonPackage.ForeColor = IIf((configStatus And ConfigPublishSteps.RunApplySolPackage) = ConfigPublishSteps.RunApplySolPackage, highC, baseC)
        chkApplyXTSPackage.ForeColor = IIf((configStatus And ConfigPublishSteps.RunApplyXTSPackage) = ConfigPublishSteps.RunApplyXTSPackage, highC, baseC)
        chkUpdsfATC.ForeColor = IIf((configStatus And ConfigPublishSteps.RunUpdATC) = ConfigPublishSteps.RunUpdATC, highC, baseC)
        chkConfigureWebApp.ForeColor = IIf((configStatus And ConfigPublishSteps.RunConfigureWebApp) = ConfigPublishSteps.RunConfigureWebApp, highC, baseC)
        chkWEBConfig.ForeColor = IIf((configStatus And ConfigPublishSteps.RunWEBConfig) = ConfigPublishSteps.RunWEBConfig, highC, baseC)
        chkUpdRS.ForeColor = IIf((configStatus And ConfigPublishSteps.RunUpdRS) = ConfigPublishSteps.RunUpdRS, highC, baseC)
        chkBringSiteOnline.ForeColor = IIf((configStatus And ConfigPublishSteps.RunBringOnline) = ConfigPublishSteps.RunBringOnline, highC, baseC)
        Me.Refresh()
        Application.DoEvents()

    End Sub

    Private Sub mnuViewTrace_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuViewTrace.Click
        If chkPageTrace.Checked Then
            MsgBox("Note: The trace is cached by your browser; you may need to REFRESH to see the latest.")
            ' Trace.axd is the ASP.NET trace viewer, at the application root on the configured
            ' host.
            Process.Start("http://" & cfgLogic.GetCfgItemValue("HOSTNAME") & "/" & cfgLogic.GetCfgItemValue("sfPMSAppRoot") & "/Trace.axd")
        Else
            MsgBox("You do not have the ASP.NET page trace enabled on the sfPMS tab page")
        End If
    End Sub

    Private Sub cmdOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOpen.Click
        Dim launchPath As String = cfgLogic.LaunchURL()
        Process.Start(launchPath)
    End Sub

    Private Sub cmdWarmup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdWarmup.Click
        Dim wu As New frmWarmup()
        Dim launchPath As String = cfgLogic.WarmupURL()
        ' The password is trimmed and lower-cased before hashing, so case and surrounding spaces
        ' do not change the hash; an empty password is passed on unhashed.
        Dim unlockPW As String = cfgLogic.GetCfgItemValue("StarterUserPW")
        If unlockPW.Length > 0 Then
            unlockPW = UtilityToolkit.IO.HashForString(unlockPW.Trim.ToLower, "bradenexsetup@")
        End If
        wu.WarmupServer(launchPath, "BradenexSetup", unlockPW, "00000000-0000-0000-0000-000000000000", SilentUI)
        ' The warmup window is shown modeless and owned by this form.
        wu.Show(Me)

    End Sub

    Private Sub mnuViewAppLog_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuViewAppLog.Click
        Dim logfn As String = cfgLogic.GetCfgItemValue("sfPMSTraceFn")
        If logfn.Length = 0 Then
            MsgBox("sfPMS Application logging has not been configured")
        ElseIf Not cfgLogic.ConfigSupport.GetCfgItemValue("sfPMSTraceEnabled", False) Then
            MsgBox("sfPMS Application logging is currently disabled")
        Else
            Try
                ' Finds the log files in the folder of the configured trace name whose names start
                ' with its stem and end in .log.
                Dim logFiles = Directory.GetFiles(JustPath(logfn), JustStem(logfn) & "*.log")
                If logFiles.Length = 0 Then
                    MsgBox("sfPMS Application log file (" & logfn & ") does not exist; has the configuration been updated?")
                    Exit Sub
                ElseIf logFiles.Length > 50 Then
                    MsgBox("You have many files in the log file path -- you might want to delete some older files...")
                    Process.Start(JustPath(logfn))
                End If
                ' logfn is emptied so the first file is always taken, and each later file replaces
                ' it when its last write time is newer, leaving the most recent log.
                logfn = String.Empty
                For Each fi As String In logFiles
                    If logfn.Length = 0 OrElse File.GetLastWriteTime(logfn) < File.GetLastWriteTime(fi) Then logfn = fi
                Next
                Process.Start(logfn)
            Catch exLog As Exception
                MsgBox("Encountered error (" & exLog.Message & ") while trying to verify log file (" & logfn & ")")
            End Try
        End If
    End Sub

    Private Sub mnuViewInstallBase_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuViewInstallBase.Click
        ' Opens the folder that holds the install CD path in the shell.
        Dim sfcdPath As String = ctiCDPath.Value
        Process.Start(UtilityToolkit.Strings.JustPath(sfcdPath))
    End Sub

End Class
