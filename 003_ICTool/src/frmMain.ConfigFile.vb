' Loads an XML configuration file into the shared cfgLogic data set, pushes its values into the
' form's controls, and saves them back to disk, keeping a .BAK copy and a dated daily backup.
' LoadConfiguration drives the load: it converts the old file format, reads the XML, fills in
' missing defaults through SetNewCFGItems, fills the UI, then syncs the farm member table into
' ConfigControl.FarmPoint. UpdateConfigFromUI does the reverse and runs only when forced or when
' autosave is checked. The same routines also write the log file, status bar and progress bars,
' and prune old trace and backup files.
Imports System.IO
Imports System.Threading
Imports Bradenex.Configuration
Imports UtilityToolkit

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    Implements IMainCFGForm

    Private Sub LoadConfiguration(ByVal configFN As String)
        CleanupLogFile(configFN)

        cfgLogic.dsConfig.cfgValue.Clear()

        'Legacy Code to convert old file format to new
        Dim sTmp As String = Strings.FileToStr(configFN)
        ' Old-format files are first copied to a file with the .OLD extension, then have their
        ' root element and schema reference renamed and are written back in place, so the ReadXml
        ' call below only ever sees the new format.
        If sTmp.IndexOf("</config>") > 0 Then
            Strings.StrToFile(sTmp, Strings.ChangeExt(configFN, "OLD"))
            sTmp = sTmp.Replace("</config>", "</ConfigStore>")
            sTmp = sTmp.Replace("<config ", "<ConfigStore ")
            sTmp = sTmp.Replace("org/config.xsd", "org/configstore.xsd")
            Strings.StrToFile(sTmp, configFN)
            MsgBox("Converted to new data store format, old version saved")
        End If

        ' Merge copies ConfigControl.FarmPoint into dsConfig when no table of that name exists
        ' yet. DataSet.Clear below removes rows from every table but keeps its schema, so ReadXml
        ' can load farm rows into it.
        If Not cfgLogic.dsConfig.Tables.Contains(cfgLogic.FarmMemberInfoTableName) Then
            cfgLogic.dsConfig.Merge(ConfigControl.FarmPoint)
        End If

        cfgLogic.dsConfig.Clear()
        ConfigControl.Clear()
        Try
            cfgLogic.dsConfig.ReadXml(configFN)
        Catch ex As ConstraintException
            ' FindConstraintError builds a description of the row that broke the constraint, so
            ' the log and the dialog can show it before the exception is rethrown to the caller.
            Dim sError As String = UtilityToolkit.DataAccessLayerBase.FindConstraintError(cfgLogic.dsConfig, "", Nothing)
            LogMsg(sError)
            MsgBox("Configuration data has READ constraint error: " & sError, MsgBoxStyle.OkOnly, "DEV Abort")
            Throw ex
        Catch ex As Exception
            Throw ex
        End Try

        LogMsg(cfgLogic.LogBreaker)     'New line for file data entry
        cfgLogic.LoadControlData()
        Try
            ' Control data is merged only after the file is read, so constraint failures here come
            ' from the control data itself and are reported separately from read errors.
            ConfigControl.Merge(cfgLogic.controlData)
        Catch ex As ConstraintException
            MsgBox("Configuration data has constraint error: " & UtilityToolkit.DataAccessLayerBase.FindConstraintError(cfgLogic.controlData, "", Nothing), MsgBoxStyle.OkOnly, "DEV Abort")
            Throw ex
        End Try

        ' The path of the loaded file is stored as a config item of its own, and the executable
        ' folder is stored as ICFGXPATH.
        cfgLogic.SetCfgItemValue("ThisCFGStore", configFN)
        cfgLogic.OSInfo(Me)

        StatusMsg("@: Loaded " & Today.ToLongDateString)

        'Setup ConfigDirs name
        Dim sBasePath As String = Strings.JustPath(System.Windows.Forms.Application.ExecutablePath)
        cfgLogic.SetCfgItemValue("ICFGXPATH", sBasePath)

        'Even though the CD path is not in the loading flow, this method will trigger the 
        'CDPath (via LostFocus) and configure the path properly; needed for backwards compatibility
        SetupInstallCDPath("default")

        'Make any necessary changes to the config for newly installed updates/compatability issues
        SetNewCFGItems()

        'Autoload UI with config data
        cfgLogic.ConfigSupport.ProcessControls(tcMain.Controls, True)

        'Display Warning Dialog if Lead/Trail values are found
        If cfgSupport.NonTrimValuesFound Then
            ' Counts every value whose untrimmed text differs from its trimmed text but lists at
            ' most the first four item names. Example: six such rows give "6 values", followed by
            ' four names.
            Dim strTrimWarning As String = String.Empty
            Dim trimCount As Integer = 0
            For Each cRow As ConfigStore.cfgValueRow In cfgLogic.dsConfig.cfgValue
                If Not cRow.IsValueNull Then
                    If Not cRow.Value = cRow.Value.Trim Then
                        trimCount += 1
                        If trimCount < 5 Then
                            If strTrimWarning.Length > 0 Then strTrimWarning &= ", "
                            strTrimWarning &= cRow.ItemName
                        End If
                    End If
                End If
            Next

            strTrimWarning = String.Format("Warning: Your configuration includes {1} value{2} with leading and/or trailing white space.{0}Items: {3}{0}Enable legacy support to preserve these characters?", vbCrLf, trimCount, IIf(trimCount > 1, "s", String.Empty), strTrimWarning)
            ' TrimAllValues becomes True only when the user answers No, which declines legacy
            ' support and lets the leading and trailing spaces be dropped.
            cfgSupport.TrimAllValues = MsgBox(strTrimWarning, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Configuration File") = MsgBoxResult.No
        End If

        ' Reloads the form's FarmPoint table from the loaded farm data, which includes the default
        ' rows SetNewCFGItems may have just merged in.
        If cfgLogic.dsConfig.Tables.Contains(cfgLogic.FarmMemberInfoTableName) Then
            ConfigControl.FarmPoint.Clear()
            ConfigControl.FarmPoint.Merge(cfgLogic.dsConfig.Tables(cfgLogic.FarmMemberInfoTableName))

            'Checks to see if the server Shared cache is compatible with all FMs - in case of upgrade
            Dim primeMember As ConfigControl.FarmPointRow = cfgLogic.GetDefaultSiteMemberRow(ConfigControl.FarmPoint)
            If primeMember Is Nothing Then
                MsgBox("Warning: Shared Site configuration entry could not be found.  Check Member grid on SFPMS tab")
            Else
                ' The prime member's two cache-second values must exist as rows in
                ' FarmPointCacheSec; CheckFarmSecValue adds any that are missing.
                CheckFarmSecValue(primeMember.CachePDSSec)
                CheckFarmSecValue(primeMember.CacheVSSec)
            End If

            ' AcceptChanges marks the freshly loaded rows as unchanged, so the grid starts with no
            ' pending edits.
            ConfigControl.FarmPoint.AcceptChanges()
            ConfigControl.FarmPointCacheSec.AcceptChanges()
        End If

        ' Calling the Leave handler validates the stored CD path. A non-empty StateMsg means the
        ' path failed, so the user is offered the default path through "verify" mode.
        ctiCDPath_Leave(ctiCDPath, Nothing)
        If ctiCDPath.StateMsg.Length > 0 Then
            SetupInstallCDPath("verify")
        End If

        SetWindowTitle()

        'Check for running in Page Tracing Mode
        If Not BypassLoadChecks Then
            CheckPageTrace()
            DailyCFGBackup(configFN)
        End If

        ' Trace logs are pruned only when tracing is on, a trace file name is set, and
        ' ctisfPMSLogFN_TextChanged left no validation message.
        If cfgLogic.GetCfgItemValue("sfPMSTraceEnabled").ToLower() = "true" _
            AndAlso cfgLogic.GetCfgItemValue("sfPMSTraceFn") <> "" _
            AndAlso ctisfPMSLogFN.StateMsg = "" Then

            CleanupTraceLogs()
        End If


        cboManifestPick.SelectedValue = Bradenex.SWSClient.SWSClient.ManifestListID
    End Sub

    Public Sub SetWindowTitle() Implements IMainCFGForm.SetWindowTitle
        Dim defaultFPM As ConfigControl.FarmPointRow = cfgLogic.GetDefaultSiteMemberRow(ConfigControl.FarmPoint)
        If defaultFPM Is Nothing Then
            Me.Text = strOrigTitle & " - " & cfgLogic.GetCfgItemValue("HostName") & "/" & cfgLogic.GetCfgItemValue("sfPMSAppRoot") & " (no prime member)"
            Return
        End If

        With defaultFPM
            Me.Text = String.Format("{0} - http{4}://{1}/{2} - {3}", strOrigTitle,
            .ClientHttp, cfgLogic.GetCfgItemValue("sfPMSAppRoot"), .Note, IIf(.ClientUsesSSL, "s", String.Empty))
        End With
    End Sub

    ''' <summary>
    ''' Adds a lookup row for a cache-second value unless a row with that value already exists. The
    ''' title is zero-padded by adding 1000 and dropping the first digit: 30 gives "1030", then
    ''' "030".
    ''' </summary>
    Private Sub CheckFarmSecValue(customValue As Integer)
        If ConfigControl.FarmPointCacheSec.Select("value=" & customValue.ToString).Length > 0 Then
            Return
        End If
        Dim formattedTitle As String = (1000 + customValue).ToString.Substring(1)
        ConfigControl.FarmPointCacheSec.AddFarmPointCacheSecRow(customValue, formattedTitle)
    End Sub

    ''' <summary>
    ''' Runs on every load and fills in items that are empty or out of date, so older files gain the
    ''' newer settings. Most checks write only when the value is empty, so values the user has set
    ''' are kept.
    ''' </summary>
    Private Sub SetNewCFGItems()
        If cfgLogic.ConfigSupport.GetCfgItemValue("ATCServiceName", String.Empty).Trim.Length = 0 Then
            cfgLogic.SetCfgItemValue("ATCServiceName", "SFATC")
            cfgATCSvcName.Text = "SFATC"
        End If
        If cfgLogic.ConfigSupport.GetCfgItemValue("SSRSPROTOCOL", String.Empty).Trim.Length = 0 Then
            cfgLogic.SetCfgItemValue("SSRSPROTOCOL", "http")
            cboSSRSProtocol.Text = "http"
        End If
        ' MaxReqLen is raised to 32768 whenever it is below that, so a larger stored value is
        ' kept.
        If cfgLogic.ConfigSupport.GetCfgItemValue("MaxReqLen", 0) < 32768 Then
            cfgLogic.ConfigSupport.SetCfgItemValue("MaxReqLen", 32768)
        End If
        If cfgLogic.ConfigSupport.GetCfgItemValue("BrowserAgentTags", String.Empty).Length = 0 Then
            cfgLogic.ConfigSupport.SetCfgItemValue("BrowserAgentTags", "*")
        End If

        ' An empty map URL, or one without the $$CITY placeholder, is replaced with the built-in
        ' template.
        If cfgLogic.ConfigSupport.GetCfgItemValue("MapProviderURL", String.Empty).Length = 0 OrElse cfgLogic.ConfigSupport.GetCfgItemValue("MapProviderURL", String.Empty).IndexOf("$$CITY", StringComparison.CurrentCultureIgnoreCase) < 0 Then
            'Change MapProvider to Google - only support that exists!  Can be changed in custom build
            cfgLogic.ConfigSupport.SetCfgItemValue("MapProviderURL", "http://" & "maps.google.com/maps?ie=UTF-8&amp;q=$$ADDR1$$+$$CITY$$,$$ZIP$$")
        End If
        Dim StrongHintOld As String = "Password must be from 4-32 characters and must contain at least one numeric and one alpha; most special characters are allowed."
        Dim StrongHintInterim As String = "Password must be from 4-32 characters and must contain a numeric digit, with limited special characters."
        Dim currHintText As String = cfgLogic.ConfigSupport.GetCfgItemValue("StrongPWHint", String.Empty)
        ' An empty hint, or one equal to the interim text (compared case-insensitively), is set
        ' back to the older hint text.
        If currHintText.Length = 0 OrElse (String.Compare(StrongHintInterim, currHintText, True) = 0) Then
            cfgLogic.ConfigSupport.SetCfgItemValue("StrongPWHint", StrongHintOld)
        End If

        If cfgLogic.ConfigSupport.GetCfgItemValue("ATCPopSSLMode", String.Empty).Length = 0 Then
            cfgLogic.ConfigSupport.SetCfgItemValue("ATCPopSSLMode", "0")
        End If
        If cfgLogic.ConfigSupport.GetCfgItemValue("UnsolicitedInboundMode", String.Empty).Length = 0 Then
            cfgLogic.ConfigSupport.SetCfgItemValue("UnsolicitedInboundMode", "Accept All")
        End If
        ' Both machine keys are generated together, and only when the validation key is empty, so
        ' an existing pair is never regenerated.
        If cfgLogic.ConfigSupport.GetCfgItemValue("MachineValidationKey", String.Empty).Length = 0 Then
            cfgLogic.ConfigSupport.SetCfgItemValue("MachineValidationKey", Strings.GenerateKey(256))
            cfgLogic.ConfigSupport.SetCfgItemValue("MachineDecryptionKey", Strings.GenerateKey(256))
        End If

        ' The address is rebuilt from ATCHOST's resolved IP when it is empty or exactly 64
        ' characters long; an empty ATCHOST stores an empty string.
        If cfgLogic.ConfigSupport.GetCfgItemValue("ATCRXFromAddr", String.Empty).Length = 0 OrElse cfgLogic.ConfigSupport.GetCfgItemValue("ATCRXFromAddr", String.Empty).Length = 64 Then
            Dim IP As String = cfgLogic.GetCfgItemValue("ATCHOST")
            If IP.Trim.Length > 0 Then
                IP = cfgLogic.ResolveHostIP(IP)
            Else
                IP = ""
            End If
            cfgLogic.ConfigSupport.SetCfgItemValue("ATCRXFromAddr", IP)
        End If

        If cfgLogic.ConfigSupport.GetCfgItemValue("DefaultIconHeight", String.Empty).Length = 0 Then
            cfgLogic.ConfigSupport.SetCfgItemValue("DefaultIconHeight", "20")
        End If

        If cfgLogic.ConfigSupport.GetCfgItemValue("SQLBradenexIsDBOwner", String.Empty).Length = 0 Then
            cfgLogic.ConfigSupport.SetCfgItemValue("SQLBradenexIsDBOwner", True)
        End If

        If cfgLogic.ConfigSupport.GetCfgItemValue("PullUpdate.Enabled", String.Empty).Length = 0 Then
            cfgLogic.ConfigSupport.SetCfgItemValue("PullUpdate.Enabled", True)
        End If

        If cfgLogic.ConfigSupport.GetCfgItemValue("PublishUpdate.Enabled", String.Empty).Length = 0 Then
            cfgLogic.ConfigSupport.SetCfgItemValue("PublishUpdate.Enabled", True)
        End If

        ' These three obf items are overwritten on every load, whatever value the file held.
        cfgLogic.ConfigSupport.SetCfgItemValue("obf.ReportServerPWD", "=MachineDecryptionKey")
        cfgLogic.ConfigSupport.SetCfgItemValue("obf.MAIL.SmtpPWD", "=MachineDecryptionKey")
        cfgLogic.ConfigSupport.SetCfgItemValue("obf.ATCPopPWD", "=MachineDecryptionKey")

        ' The IIS site name is looked up only when it is empty and both the server name and the
        ' app root are known. Otherwise it stays empty.
        If cfgLogic.ConfigSupport.GetCfgItemValue("iisSiteName", String.Empty).Length = 0 Then
            Dim IIsServerName As String = cfgLogic.ConfigSupport.GetCfgItemValue("HostServerName")
            Dim AppPath As String = cfgLogic.ConfigSupport.GetCfgItemValue("sfPMSAppRoot")
            If IIsServerName.Length > 0 AndAlso AppPath.Length > 0 Then
                'Attempt to find and reconsile the site name and the app path entered in the UI
                Dim SiteName As String = IISAdmin.FindWebsiteFromVDNameOnly(IIsServerName, AppPath)
                cfgLogic.SetCfgItemValue("iisSiteName", SiteName)
            End If
        End If

        If cfgLogic.ConfigSupport.GetCfgItemValue("PublicSiteURL", String.Empty).Length = 0 Then
            cfgLogic.SetCfgItemValue("PublicSiteURL", cfgLogic.LaunchURL)
        End If


        'Batch build the appServer farm point record (if one does not exist)
        If Not cfgLogic.dsConfig.Tables.Contains(cfgLogic.FarmMemberInfoTableName) OrElse cfgLogic.dsConfig.Tables(cfgLogic.FarmMemberInfoTableName).Rows.Count = 0 Then
            ConfigControl.FarmPoint.AddFarmPointRow("0", "00", "SHARED", "CFG", IIf(cfgLogic.ConfigSupport.GetCfgItemValue("sfPMSUsesSSL", False), 443, 80), cfgLogic.ConfigSupport.GetCfgItemValue("HostName", "server/app"), cfgLogic.ConfigSupport.GetCfgItemValue("sfPMSUsesSSL", False), cfgLogic.ConfigSupport.GetCfgItemValue("WEBCONFIGPATH", ""), cfgLogic.ConfigSupport.GetCfgItemValue("sfPMSTraceFn", ""), "DF", cfgLogic.ConfigSupport.GetCfgItemValue("PageDataCacheTimeoutSeconds", 30), cfgLogic.ConfigSupport.GetCfgItemValue("ViewStateCacheTimeoutSeconds", 90), cfgLogic.ConfigSupport.GetCfgItemValue("VSPPath", ""), cfgLogic.ConfigSupport.GetCfgItemValue("VSPPath", ""), cfgLogic.ConfigSupport.GetCfgItemValue("SessionStateConnectionString", ""), "XX", String.Empty)
            ConfigControl.FarmPoint.AddFarmPointRow("W", "40", cfgLogic.ConfigSupport.GetCfgItemValue("HostServerName", "sfIISServer"), cfgLogic.ConfigSupport.GetCfgItemValue("sfPMSAppRoot", ""), IIf(cfgLogic.ConfigSupport.GetCfgItemValue("sfPMSUsesSSL", False), 443, 80), cfgLogic.ConfigSupport.GetCfgItemValue("HostName", "server/app"), cfgLogic.ConfigSupport.GetCfgItemValue("sfPMSUsesSSL", False), cfgLogic.ConfigSupport.GetCfgItemValue("WEBCONFIGPATH", ""), cfgLogic.ConfigSupport.GetCfgItemValue("sfPMSTraceFn", ""), "SS", -1, -1, "", "", "", "A", String.Empty)
            cfgLogic.dsConfig.Merge(ConfigControl.FarmPoint)
        End If
    End Sub

    ''' <summary>
    ''' The trace items default to True or to a non-"None" level, so any item missing from the file
    ''' also triggers the prompt.
    ''' </summary>
    Private Sub CheckPageTrace()
        'Check for running in Page Tracing Mode
        If cfgLogic.ConfigSupport.GetCfgItemValue("TraceEnabled", True) _
            OrElse cfgLogic.ConfigSupport.GetCfgItemValue("ASPDBG", True) _
            OrElse cfgLogic.ConfigSupport.GetCfgItemValue("CopyPDBFiles", True) _
            OrElse cfgLogic.ConfigSupport.GetCfgItemValue("DALTraceLevel", "None") <> "None" Then

            ' The dialog is offered when no offer date is stored or the stored date is more than
            ' one day old.
            If cfgLogic.GetCfgItemValue("TraceOfferDate") = "" OrElse Today.Subtract(cfgLogic.GetCfgItemDateValue("TraceOfferDate")).TotalDays > 1 Then
                'Launch Config TraceSetting Form
                Dim pageSettings As New frmPageTraceSettings
                ' Yes turns off all four trace settings; any other answer leaves page tracing
                ' checked. UpdateConfigFromUI then saves the change only if autosave is on.
                If pageSettings.ShowDialog(Me) = DialogResult.Yes Then
                    'Disable Trace
                    chkPageTrace.Checked = False
                    chkASPXDbg.Checked = False
                    chkPDB.Checked = False
                    cboDALTrace.Text = "None"
                Else
                    chkPageTrace.Checked = True
                End If
                UpdateConfigFromUI()
            End If
        End If
    End Sub

    Private Sub CleanupTraceLogs()
        Try
            ' Files are matched as stem-*.ext in the trace file's folder. Example:
            ' C:\logs\trace.log matches C:\logs\trace-*.log.
            Dim di As New System.IO.DirectoryInfo(UtilityToolkit.Strings.JustPath(cfgLogic.GetCfgItemValue("sfPMSTraceFn")))
            If di.Exists Then
                Dim NoOfDays As Integer = cfgLogic.GetCfgItemValue("TraceLogNoOfDays")
                Dim aryFi() As System.IO.FileInfo = di.GetFiles(UtilityToolkit.Strings.JustStem(cfgLogic.GetCfgItemValue("sfPMSTraceFn")) & "-*" & UtilityToolkit.Strings.JustExt(cfgLogic.GetCfgItemValue("sfPMSTraceFn")))
                For Each f As System.IO.FileInfo In aryFi
                    'Even day 0 should be kept to have traces for the day
                    If DateAndTime.DateDiff(DateInterval.Day, f.LastWriteTime, DateTime.Today) > NoOfDays Then
                        f.Attributes = System.IO.FileAttributes.Normal
                        LogMsg("Removed old application log - " & f.FullName)
                        f.Delete()
                    End If
                Next
            End If
        Catch ex As Exception
            ' Cleanup errors are only logged, so a failure here never stops the load.
            LogMsg("Error while cleaning up sfPMS Trace Logs: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCleanupTraceLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCleanupTraceLogs.Click
        ' Copies the UI into the config first, but only when autosave is on, so the file name
        ' checked below may be the previously saved one.
        UpdateConfigFromUI()
        If cfgLogic.GetCfgItemValue("sfPMSTraceFn") <> "" AndAlso ctisfPMSLogFN.StateMsg = "" Then
            CleanupTraceLogs()
            MsgBox("Cleanup complete.")
        Else
            MsgBox("Please enter a valid log file path.")
        End If
    End Sub

    ''' <summary>
    ''' StateMsg doubles as the validity flag: an empty string means the folder exists and the name
    ''' ends in ".log" (case-insensitive). Both trace cleanup paths test it.
    ''' </summary>
    Private Sub ctisfPMSLogFN_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctisfPMSLogFN.TextChanged
        Dim sender_cast As CfgTextItem = DirectCast(sender, CfgTextItem)
        Dim value As String = sender_cast.Value
        Dim dir As String = UtilityToolkit.Strings.JustPath(value)

        If Not System.IO.Directory.Exists(dir) Then
            sender_cast.StateMsg = "Path does not exist!"
        Else
            If Not value.ToLower().EndsWith(".log") Then
                sender_cast.StateMsg = "Log file must have a "".log"" extension"
            Else
                sender_cast.StateMsg = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tries to determine install CD path based on app start path,
    ''' otherwise uses default; stores default to CFG and optionally
    ''' asks user to verify when loading configuration.
    ''' </summary>
    ''' <param name="mode">Passing "verify" will flag user when default is used.</param>
    ''' <returns>String representing path to installation media</returns>
    Private Function SetupInstallCDPath(ByVal mode As String) As String
        ' The default is the parent of the startup folder. If finding or reading that parent
        ' throws, for example at a drive root, the startup folder itself is used.
        Dim CDPath As String = String.Empty
        Try
            CDPath = UtilityToolkit.Strings.AddBS(Directory.GetParent(Application.StartupPath).FullName)
        Catch ex As Exception
            CDPath = UtilityToolkit.Strings.AddBS(Application.StartupPath)
        Finally
            ' Runs in Finally so the prompt or the default always happens whichever path was
            ' chosen. In "verify" mode, accepting the prompt stores the path and revalidates it
            ' through the Leave handler.
            If mode = "verify" AndAlso MsgBox("The Install CD path stored in the Configuration file is not valid." & vbCrLf &
                              "Do you wish to load the default path?" & vbCrLf & vbCrLf &
                              "Current Path: " & ctiCDPath.Value & vbCrLf &
                              "Suggested Path: " & CDPath, vbOKCancel) = MsgBoxResult.Ok Then

                ctiCDPath.Value = CDPath
                ctiCDPath_Leave(ctiCDPath, Nothing)
            ElseIf mode = "default" Then
                cfgLogic.ConfigSupport.SetDefaultCfgItemValue("INSTALLCDPATH", CDPath)
            End If

        End Try
        Return CDPath
    End Function

    Private Function DefaultSettingsFile() As String
        Dim defaultPath As String
        Try
            'Default Settings folder is located at the same level of the bin directory
            defaultPath = Strings.AddBS(Directory.GetParent(Directory.GetParent(Application.StartupPath).FullName).FullName) & "cfgFiles"
            LogMsg("Configuration File default folder: " & defaultPath)
            IO.CheckAndCreateFolderTree(defaultPath)
        Catch ex As Exception
            defaultPath = Application.StartupPath
        End Try
        Return Strings.AddBS(defaultPath) & "BradenexConfig.xml"
    End Function

    Private Sub cmdLoadBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        fdOpenSettings.FileName = configFN
        ' Autosave is turned off so the restart below, which triggers the closing handler's save,
        ' does not write the old UI values over the chosen file.
        chkAutoSave.Checked = False
        If fdOpenSettings.ShowDialog = DialogResult.OK Then
            configFN = fdOpenSettings.FileName
            Try
                If File.Exists(configFN) Then
                    BypassLoadChecks = True
                    LoadConfiguration(configFN)
                End If
                ' Records the choice for the next run even when the file does not exist; the
                ' Finally block then always restarts the application, on success or failure.
                UpdateCfgFnForNextRun(configFN)
            Catch ex As Exception
                MsgBox($"{ex.Message}{vbCrLf}{vbCrLf}ICTool will now close", MsgBoxStyle.Exclamation, "Loading Configuration")
            Finally
                Application.Restart()
            End Try
        End If
    End Sub

    Private Sub UpdateCfgFnForNextRun(configFN As String)
        ' Two registry values are written: one general value, and one keyed by the install's
        ' startup path so each install can remember its own file.
        oReg.SetValue("cfgStoreFN", configFN)
        oReg.SetValue("cfgFN-" & Application.StartupPath, configFN)
    End Sub

    ''' <summary>
    ''' ProgressBar1 counts whole steps, and pbInner shows progress within the current step on a
    ''' 0–1000 scale, reset at each step.
    ''' </summary>
    Private Sub IncrementThermom()
        ProgressBar1.Increment(1)
        pbInner.Value = 0
    End Sub

    Private Sub SetInnerThermom(ByVal pct As Double)
        pbInner.Maximum = 1000
        ' pct is a fraction from 0 to 1; 0.25 sets the value to 250. A value outside that range
        ' throws, because ProgressBar rejects values above Maximum.
        pbInner.Value = CInt(1000 * pct)
        Dim currentMsg As String = tsLabel.Text
        pbInner.Visible = True
        tsLabel.Text = currentMsg
        pbInner.Visible = True
        StatusStrip1.Update()
    End Sub

    Private Sub ResetThermom(ByVal nMax As Integer)
        With ProgressBar1
            .Value = 0
            .Maximum = nMax
        End With
        With pbInner
            .Value = 0
            .Maximum = 1000
        End With
    End Sub

    Public Sub LogMsg(ByVal sMsg As String) Implements IMainCFGForm.LogMsg
        If System.IO.File.Exists(configFN) Then
            Try
                ' The log sits beside the config file with a .log extension. Substring(1) keeps
                ' the colon, so "@: Loaded" is written as the time followed by ": Loaded".
                Dim w As System.IO.StreamWriter = File.AppendText(Strings.ChangeExt(configFN, "log"))
                If sMsg.StartsWith("@:") Then sMsg = Now.ToLongTimeString & sMsg.Substring(1)
                w.WriteLine(sMsg)
                w.Close()
            Catch ex As Exception
                ' A write failure is appended to the message, so it still reaches Trace below.
                ' When the config file does not exist, messages go only to Trace.
                sMsg &= vbCrLf & "Log Error: " & ex.Message
            End Try
        Else
            Trace.WriteLine("NOTE: diagnostic trace logging only - cfg file does not exist: " & configFN)
        End If
        Trace.WriteLine(sMsg)
    End Sub

    Public Sub StatusMsg(ByVal sMsg As String) Implements IMainCFGForm.StatusMsg
        If Me.IsDisposed Then Return
        Dim sDisp As String = sMsg
        ' The display strips "@:" and "#". Messages starting with "#" or "proceed" (any case) are
        ' shown but not logged. DoEvents lets the status strip repaint during long work on the UI
        ' thread.
        If sDisp.StartsWith("@:") Then sDisp = sDisp.Substring(2)
        If sDisp.StartsWith("#") Then sDisp = sDisp.Substring(1)
        tsLabel.Text = sDisp
        If Not sMsg.ToLower.StartsWith("proceed") AndAlso Not sMsg.StartsWith("#") Then LogMsg(sMsg)
        With pbInner
            .Value = 0
            .Maximum = 1000
            .Visible = False
        End With
        pbInner.Visible = False
        StatusStrip1.Update()
        Application.DoEvents()
    End Sub

    Public Sub AssertMsg(ByVal sMsg As String) Implements IMainCFGForm.AssertMsg
        ' Calls from worker threads are marshalled with Invoke, which blocks the caller until the
        ' user closes the dialog.
        If Me.InvokeRequired Then
            Dim d As New SimpleStringDelegate(AddressOf AssertMsg)
            Me.Invoke(d, sMsg)
        Else
            StatusMsg(sMsg)
            MsgBox(sMsg, vbOKOnly, "Severe Configuration Issue")
        End If
    End Sub

    Public Sub FatalMsg(ByVal sMsg As String) Implements IMainCFGForm.FatalMsg
        If Me.InvokeRequired Then
            Dim d As New SimpleStringDelegate(AddressOf FatalMsg)
            Me.Invoke(d, sMsg)
        Else
            StatusMsg(sMsg)
            MsgBox(sMsg, vbOKOnly, "Fatal Configuration Issue")
        End If
    End Sub

    Public Sub AutoUpdateConfigFromUI() Implements IMainCFGForm.AutoUpdateConfigFromUI
        If chkAutoSave.Checked Then
            UpdateConfigFromUI()
        End If
    End Sub

    Public Sub UpdateConfigFromUI(Optional forceSave As Boolean = False) Implements IMainCFGForm.UpdateConfigFromUI
        If forceSave OrElse chkAutoSave.Checked Then
            ' False copies control values into the config, the reverse of the True used at load
            ' time.
            cfgLogic.ConfigSupport.ProcessControls(tcMain.Controls, False)

            ' Only cfgValue and FarmPoint are copied into a fresh store, so other tables in
            ' dsConfig are not written to the file.
            Dim dsTmp As New ConfigStore()
            Dim configBak As String = Strings.ChangeExt(configFN, "BAK")
            dsTmp.Merge(cfgLogic.dsConfig.cfgValue)
            dsTmp.Merge(ConfigControl.FarmPoint)
            Try
                ' The previous file replaces the single .BAK copy before the new file is written,
                ' so the .BAK always holds the state from one save back.
                If File.Exists(configFN) Then
                    If File.Exists(configBak) Then File.Delete(configBak)
                    File.Copy(configFN, configBak)
                    File.Delete(configFN)
                End If
                dsTmp.WriteXml(configFN)
                StatusMsg("@: " & IIf(forceSave, "Save", "Autosave") & " completed")
            Catch ex As Exception
                StatusMsg("@: Error Saving - " & ex.Message)
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Error Saving Configuration")
            End Try
        End If
    End Sub

    Public Sub DailyCFGBackup(ByVal cfn As String) Implements IMainCFGForm.DailyCFGBackup
        'We want to verify if there is a backup of this file for today
        'if not, we want to backup the configuration for the day.  The
        'idea is to cpature points in time for the configuration so that
        'we can always find out the last working "state" of the configuration
        'and then we can compare versions by comparing the difference between
        'the files.
        Dim cfnTODAY As String = String.Format("{0} -backed up on- {1}.xml", cfn.Substring(0, cfn.Length - 4), Now.ToString("yyyyMMdd"))
        If Not File.Exists(cfn) Then Exit Sub
        If File.Exists(cfnTODAY) Then Exit Sub
        Dim aryCFN() As String = Directory.GetFiles(Path.GetDirectoryName(cfn), "* -backed up on- *.xml")
        ' The sorted list puts the newest date last for a given file name. The loop spares the
        ' last entry and deletes earlier entries older than 21 days. The pattern matches backups
        ' of every config file in the folder.
        Array.Sort(aryCFN)

        Dim origFi As FileInfo
        Dim sFn As String = "??"
        For i As Integer = 0 To aryCFN.Count - 2 'Leave the last file alone (control for cleanup below)
            Try
                sFn = aryCFN(i)
                If File.Exists(sFn) Then
                    origFi = New FileInfo(sFn)
                    If Now.Subtract(origFi.LastWriteTime).TotalDays > 21 Then
                        File.SetAttributes(sFn, FileAttributes.Normal)
                        File.Delete(sFn)
                    End If
                End If
            Catch ex As Exception
                LogMsg("Could not process " & sFn & " - " & ex.Message)
            End Try
        Next
        Try
            File.Copy(cfn, cfnTODAY, True)
            ' The backup is made read-only, which is why the pruning loop above resets the
            ' attributes before deleting.
            File.SetAttributes(cfnTODAY, FileAttributes.ReadOnly)
        Catch ex As Exception
            LogMsg("Could not create " & cfnTODAY & " - " & ex.Message)
        End Try

    End Sub

    Private Sub frmMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' Stopping the worker thread is best-effort; any exception is swallowed so the form
            ' can still close.
            If WorkThread IsNot Nothing AndAlso Not WorkThread.ThreadState = ThreadState.Stopped Then
                WorkThread.Abort()
            End If
        Catch ex As Exception
        End Try
        ' Saves on close only when autosave is checked, because forceSave defaults to False.
        UpdateConfigFromUI()
        ' Under Mono a form closed during Load (as a silent run exits) is still being created when
        ' Load returns, and setting its menu then fails: a closing form lets its menu go.
        If Not e.Cancel Then Me.Menu = Nothing
    End Sub

End Class
