' Runs a complete publish of the sfPMS configuration from one shared method. It checks what it
' needs first: the shared site row, a SQL connection, a usable database state and a main password.
' It then takes every active site offline and applies the selected SQL packages in a fixed order:
' XTS, sfPMS, then the external database. After the packages it updates the application files,
' sets up the database login and the starter user, and writes each site's IIS setup and
' web.config. It finishes by storing the version, writing the sfATC task files and bringing the
' sites back online. Progress goes out through the Status, LogMsg, SwitchConfigActive and
' SwitchConfigParams events, and sites whose NodeState is "XX" are skipped in every loop.
Option Explicit On
Option Strict On

Imports System.Environment
Imports System.IO
Imports System.Xml
Imports System.Text.RegularExpressions
Imports UtilityToolkit
Imports UtilityToolkit.General
Imports UtilityToolkit.IO
Imports UtilityToolkit.Strings
Imports Bradenex.Configuration
Imports System.Security.Cryptography
Imports System.Data.SqlClient
Imports Microsoft.APPFW.CONFIGLib
Imports System.Web.Services.Protocols
Imports System.CodeDom.Compiler
Imports Microsoft.Win32
Imports System.Security.AccessControl
Imports System.Threading
Imports System.DirectoryServices
Imports System.Web
Imports Microsoft.SFAPI.ApplyPackageSupport
Imports BradeNex
Imports System.ServiceProcess

Partial Public Class cfgLogic

    ''' <summary>
    ''' Each Boolean argument switches one publish step on or off. BringOffline and BringOnline are
    ''' called once per active site, after SetCurrentSiteCFG has made that site current, and each
    ''' receives a reason string.
    ''' </summary>
    Public Shared Sub PublishConfiguration _
        ( _
            ByVal UpdateSFPMSFiles As Boolean, _
            ByVal UpdateSolomonFiles As Boolean, _
            ByVal blnApplySFPackage As Boolean, _
            ByVal blnApplyXTSPackage As Boolean, _
            ByVal blnApplySolomonPackage As Boolean, _
            ByVal blnUpdatesfATCFiles As Boolean, _
            ByVal blnConfigureWebApp As Boolean, _
            ByVal ConfigureSFPMS As Boolean, _
            ByVal UploadRSReports As Boolean, _
            ByVal BringOffline As TakeOfflineDelegate, _
            ByVal BringOnline As MakeOnlineDelegate _
        )

        ' strOut starts empty so the shared SqlCommand below begins with no text. Later it holds
        ' script text and then the generated web.config and task file contents.
        Dim strOut As String = String.Empty
        Dim strCfg As String
        Dim strPW As String
        ' Stays empty until the first active site's web.config is built. That value is then reused
        ' for every later site and for the sfATC site task file, so they all carry the same
        ' password.
        Dim strATCPwd As String = String.Empty
        Dim PubState As DBState
        Dim cn As SqlConnection
        Dim blnMigrate As Boolean
        Dim TakeContentSnapshots As Boolean = True
        Dim SQLError As String = String.Empty
        Dim blnPublishSqlErrors As Boolean = False

        ' DisableATC turns off the status check, the task file writing and the restart of the
        ' sfATC service.
        Dim disableATC As Boolean = ConfigSupport.GetCfgItemValue("DisableATC", False)
        Dim ATCServiceName As String = ConfigSupport.GetCfgItemValue("ATCServiceName", "sfATC")
        ' AndAlso keeps GetServiceStatus from being called when sfATC is disabled. The service is
        ' restarted at the end only if it was Running at this moment.
        Dim RestartATC As Boolean = Not disableATC AndAlso GetServiceStatus(ATCServiceName, GetCfgItemValue("ATCHOST")) = ServiceControllerStatus.Running

        Dim SharedSiteSettings As ConfigControl.FarmPointRow = GetDefaultSiteMemberRow()
        Dim MemberServerInfo As String = String.Empty
        Dim blnSkipPWGen As Boolean
        Dim mode As String = String.Empty
        Dim poolname As String = String.Empty

        ' Without a shared site row, nothing else in the method can run, so it returns before it
        ' touches SQL or any site.
        If SharedSiteSettings Is Nothing Then
            MsgBox("Shared Site configuration entry could not be found.  Correct Member grid on SFPMS tab and try again ")
            Exit Sub
        End If

        If RestartATC Then
            RaiseEvent LogMsg("sfATC service detected, currently running...")
        Else
            ' The status query can throw, for example when the host cannot be reached, so the
            ' exception message is logged in place of a status.
            Try
                RaiseEvent LogMsg("sfATC service: not running, but: " & GetServiceStatus(ATCServiceName, GetCfgItemValue("ATCHOST")).ToString)
            Catch ex As Exception
                RaiseEvent LogMsg("sfATC service: " & ex.Message)
            End Try
        End If

        RaiseEvent Status("@: Publishing Configuration and Updates ...")

        'Connect to SQL
        cn = ConnectToSql("SQLSERVER")

        If cn Is Nothing Then

            MsgBox("Unable to connect")
            Exit Sub

        End If

        ' One command bound to cn is shared by every SQL step below. Its text is set later by each
        ' script that runs on it.
        Dim sqlCmd As New SqlCommand(strOut, cn)

        PubState = sfPMSDBState(sqlCmd)

        ' A backlevel server asks the user, and the default button is No. Ready and NoRecentBackup
        ' let the publish go on, and any other state closes the connection and returns.
        If PubState = DBState.NotCorrectServerVersion Then
            If MsgBox( _
                "The Application database SQL Server requires an upgrade. " & _
                " Proceed with Publish anyway?", _
                MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2 Or _
                MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, _
                "Server Upgrade Required" _
            ) = MsgBoxResult.No Then
                cn.Close()
                Exit Sub
            Else
                RaiseEvent LogMsg("!!! << ------------ Proceeding even though SQL server software is backlevel ---------------- >> !!!  ")
            End If
        ElseIf PubState <> DBState.Ready AndAlso PubState <> DBState.NoRecentBackup Then
            MsgBox("The sfPMS Application database is not ready.  Please return to the SQL tab and click [Test SQL]")
            cn.Close()
            Exit Sub
        End If

        RaiseEvent LogMsg(String.Format("INFO: Recovery Model - {0}; Last Backup - {1}", LastRecoveryModel, LastFullDBBackup))

        'Obtain the Migration Flag from the Database (if this a Migration?)
        blnMigrate = ConfigSupport.GetCfgItemValue("ICLastPublish", String.Empty) <> String.Empty

        TakeContentSnapshots = ConfigSupport.GetCfgItemValue("TakeContentSnapshots", True)

        Dim blnGenerateNewPWs As Boolean = True

        ' A non-empty ICLastPublish marks a repeat publish, because that value is written at the
        ' end of each site's publish. A fresh install has it empty and takes the first-publish
        ' branch.
        If blnMigrate Then

            RaiseEvent LogMsg("Previously published: " & ConfigSupport.GetCfgItemValue("ICLastPublish", String.Empty))

            ' Any non-empty BradenexPWLock value stops new passwords being generated, so
            ' GetBradenexPWD must supply the existing one.
            If ConfigSupport.GetCfgItemValue("BradenexPWLock", "") <> String.Empty Then
                ' If a migration has a password lock in place, skip pw generation here from within the config pane
                blnGenerateNewPWs = False
            End If

        Else
            RaiseEvent LogMsg("Milestone: This is the first publish of sfPMS ")
        End If

        ' New passwords are not generated when a migration has BradenexPWLock set. An empty result
        ' means the existing login's password must be entered.
        strPW = GetBradenexPWD(BradenexPwdType.Main, blnGenerateNewPWs)

        ' SentSiteDeployedInfo is a shared flag, reset here so that each publish starts with it
        ' False.
        SentSiteDeployedInfo = False

        ' Returning here comes before any site is taken offline.
        If strPW = String.Empty Then
            MsgBox("SQL Server already has a [Bradenex] Login - shared login password must be specified on the SFPMS|Admin tab ")
            cn.Close()
            Exit Sub
        End If

        ' Take a content snapshot here to capture any changes before any conversions, etc
        If blnMigrate AndAlso TakeContentSnapshots AndAlso Now.Subtract(PrePublishContentSnapshotTakenAt).TotalHours >= 1 Then

            ' A pre-publish snapshot is taken only on a repeat publish, with snapshots enabled,
            ' and when the last one is at least an hour old. For example, a snapshot taken 40
            ' minutes earlier gives 0.67 hours, so the final branch only logs. The timestamp is a
            ' shared field, so the one-hour rule applies across publishes within the same process.
            CreateContentSnapshot(sqlCmd, String.Format("Beginning publish {0}", LocalVersionNow))
            PrePublishContentSnapshotTakenAt = Now

        ElseIf Not blnMigrate Then
            RaiseEvent LogMsg("Note: Content snapshots are disabled (First publish)")

        ElseIf Not TakeContentSnapshots Then
            RaiseEvent LogMsg("Note: Content snapshots are disabled (Admin Tab)")
        Else
            RaiseEvent LogMsg("Note: Pre-publish content snapshots are skipped - recent taken")
        End If

        For Each siteRow As ConfigControl.FarmPointRow In controlData.FarmPoint
            ' From this loop on, a return from the method skips the BringOnline loop near the end.
            If siteRow.NodeState <> "XX" Then
                SetCurrentSiteCFG(SharedSiteSettings, siteRow)
                BringOffline("SQL Package to be applied")
            End If
        Next

        ' EnableXTS set to False overrides the caller's request for the XTS package.
        If Not ConfigSupport.GetCfgItemValue("EnableXTS", True) Then
            blnApplyXTSPackage = False
        End If

        If blnApplyXTSPackage Then

            RaiseEvent SwitchConfigActive(ConfigPublishSteps.XTSPackage)

            ' CfgSQL reports through SQLError in both outcomes: on failure the message is logged,
            ' on success it is shown as status. A failure also sets blnPublishSqlErrors, which the
            ' external package step checks.
            If Not CfgSQL(SQLError) Then
                blnPublishSqlErrors = True
                RaiseEvent LogMsg(SQLError)
            Else
                RaiseEvent Status(SQLError)
            End If

            ' The XTS package is applied to the SQLDBN database even when CfgSQL failed. A failed
            ' apply only reports the failure, and the publish continues.
            If Not ApplySFPackage(GetInstallCDPath() & "PackageData\XTSPack_1.xml", GetCfgItemValue("SQLDBN"), False) Then

                RaiseEvent Status("Failed to apply XTS package")
                MsgBox("Failed to apply XTS package -- see log")

            Else

                RaiseEvent SwitchConfigParams(ConfigPublishSteps.XTSPackage)
                blnApplyXTSPackage = False

            End If

        End If


        ' The sfPMS package step runs CfgSQL again whether or not the XTS step already ran it.
        If blnApplySFPackage Then

            RaiseEvent SwitchConfigActive(ConfigPublishSteps.sfPMSPackage)

            'Apply Migration DLL
            If Not CfgSQL(SQLError) Then
                blnPublishSqlErrors = True
                RaiseEvent LogMsg(SQLError)
            Else
                RaiseEvent Status(SQLError)
            End If

            ' The report server base folder is saved to the database before the sfPMS package is
            ' applied. A failure here is reported but does not stop the package.
            If Not SaveCfgKeyValToDB(GetCfgItemValue("SQLDBN"), "ReportServerBaseFolder", GetCfgItemValue("RSBaseFolder")) Then
                MsgBox("Unable to save Base RS folder name to SQL -- see log")
                RaiseEvent Status("Failed to save Base RS folder name to SQL ")
            End If

            If Not ApplySFPackage(GetInstallCDPath() & "PackageData\PDMPack_1.xml", GetCfgItemValue("SQLDBN"), False) Then
                ' When DSLIntegrationVersionChangeDetected is set, a failed package is treated as
                ' an integration version change instead of an error. The same flag changes the
                ' closing message that asks for a republish.
                If DSLIntegrationVersionChangeDetected Then
                    RaiseEvent Status("Integration version has changed...")
                Else
                    RaiseEvent Status("Failed to apply SFPMS package")
                    MsgBox("Failed to apply sfPMS package -- see log")
                End If
            Else

                RaiseEvent SwitchConfigParams(ConfigPublishSteps.sfPMSPackage)

            End If

        End If

        If blnApplySolomonPackage Then

            RaiseEvent SwitchConfigActive(ConfigPublishSteps.SOLPackage)

            ' When an earlier package step already reported SQL errors, CfgSQL is not run again
            ' here. CfgSQL returns False on error and leaves its message in SQLError.
            If Not blnPublishSqlErrors Then

                'Apply Migration DLL
                If Not CfgSQL(SQLError) Then
                    blnPublishSqlErrors = True
                    RaiseEvent LogMsg(SQLError)
                Else
                    RaiseEvent Status(SQLError)
                End If
            End If

            Dim solomonRoot As String = String.Empty

            ' AssureSFTargetFolder runs before the external package is applied.
            AssureSFTargetFolder(solomonRoot)

            ' This package targets the SQLSOLSYSDBN database rather than SQLDBN, and its third
            ' argument comes from ApplyCST, which defaults to False.
            If Not ApplySFPackage(GetInstallCDPath() & "PackageData\sf4c_package_2.xml", GetCfgItemValue("SQLSOLSYSDBN"), ConfigSupport.GetCfgItemValue("ApplyCST", False)) Then
                RaiseEvent Status("Failed to apply external database package")
                MsgBox("Failed to apply external database package -- see log")
            Else

                RaiseEvent SwitchConfigParams(ConfigPublishSteps.SOLPackage)

            End If

        End If

        ' The SolAppFiles step is marked active even when the update is disabled. It is marked
        ' complete only when UpdateSolomonFiles returns True.
        RaiseEvent Status("@: Updating Microsoft Dynamics SL Application Files")
        RaiseEvent SwitchConfigActive(ConfigPublishSteps.SolAppFiles)

        'update Solomon Files
        If UpdateSolomonFiles Then
            If cfgLogic.UpdateSolomonFiles() Then
                RaiseEvent SwitchConfigParams(ConfigPublishSteps.SolAppFiles)
            End If
        Else
            RaiseEvent LogMsg("Update of Microsoft Dynamics SL application files was disabled")
        End If

        RaiseEvent Status("@: Updating sfATC Application Files")
        RaiseEvent SwitchConfigActive(ConfigPublishSteps.ATCAppFiles)

        If blnUpdatesfATCFiles Then
            ' UpdateSFATCFiles receives the ConfigureSFPMS flag, so the file update can depend on
            ' whether sfPMS is being configured.
            If UpdateSFATCFiles(ConfigureSFPMS) Then
                RaiseEvent SwitchConfigParams(ConfigPublishSteps.ATCAppFiles)
            End If
        Else
            RaiseEvent LogMsg("Update of sfATC application files was disabled")
        End If

        If ConfigureSFPMS Then

            RaiseEvent SwitchConfigActive(ConfigPublishSteps.sfPMSWebConfig)

            If cn IsNot Nothing Then

                'Assure the Bradenex login
                Try
                    ' A failure to create or fix the Bradenex login ends the publish with the
                    ' sites still offline.
                    AssureBradenexLogin(sqlCmd, strPW)
                Catch ex As Exception
                    RaiseEvent Status(ex.Message)
                    MsgBox(ex.Message)
                    Exit Sub
                End Try

                ' Closing and reopening the connection gives the next scripts a new session. A
                ' failure here is only shown, and the scripts are still tried.
                Try
                    ' Disconnect / Reconnect to the BRADENEX login before running DB execs here
                    cn.Close()
                    cn.Open()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                Try
                    ' The 99-second timeout stays on this shared command for every later script,
                    ' not just wrapup.sql.
                    sqlCmd.CommandTimeout = 99
                    ExecuteSQLBatches(sqlCmd, ConfigSupport.SubstituteCfgVals(FileToStr(GetInstallCDResourcePath() & "wrapup.sql")))
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                sqlCmd.Parameters.Clear()

                ' The scripts that follow run in the SQLDBN application database.
                sqlCmd.Connection.ChangeDatabase(GetCfgItemValue("SQLDBN"))

                ' If there is an admin / set up user to be made available, enable or disable the log on here.
                Dim pwToApply As String = GetCfgItemValue("StarterUserPW")
                ' A non-empty StarterUserPW is trimmed, lowercased and hashed before use, so "
                ' Admin " is hashed as "admin". An empty value is passed through as an empty @PWD,
                ' which the status calls the disabling case.
                If pwToApply <> "" Then
                    RaiseEvent Status("Enabling BradenexSetup")
                    pwToApply = IO.HashForString(pwToApply.Trim.ToLower, "bradenexsetup@")
                Else
                    RaiseEvent Status("Disabling BradenexSetup")
                End If
                sqlCmd.Parameters.Add("@PWD", SqlDbType.VarChar).Value = pwToApply

                ' A fixed key is sent as text in @UserKey, so SetupStarterUser.sql always works on
                ' the same user row.
                Dim UserKey As New Guid("948612B7-D368-418B-B646-FFB3817BDB98")
                sqlCmd.Parameters.Add("@UserKey", SqlDbType.VarChar).Value = UserKey.ToString
                Try
                    strOut = FileToStr(GetInstallCDResourcePath() & "SetupStarterUser.sql")
                    strOut = ConfigSupport.SubstituteCfgVals(strOut)
                Catch ex As Exception
                    RaiseEvent Status(ex.Message)
                    MsgBox(ex.Message)
                    Exit Sub
                End Try
                Try
                    ExecuteSQLBatches(sqlCmd, strOut)
                Catch ex As Exception
                    RaiseEvent Status(sqlCmd.CommandText)
                    MsgBox(ex.Message)
                End Try

                ' Clearing the parameters keeps @PWD and @UserKey off the revoke script that runs
                ' next on the same command.
                sqlCmd.Parameters.Clear()

                ' End the creation of the initial BradenexSetup log on.

                If Not ConfigSupport.GetCfgItemValue("SQLBradenexIsDBOwner", False) Then

                    ' Revoking database ownership runs only when SQLBradenexIsDBOwner is False,
                    ' which is its default. A failure ends the publish.
                    Try
                        strOut = FileToStr(GetInstallCDResourcePath() & "RevokeDBOwner.sql")
                        strOut = ConfigSupport.SubstituteCfgVals(strOut)
                        ExecuteSQLBatches(sqlCmd, strOut)
                    Catch ex As Exception
                        RaiseEvent Status(ex.Message)
                        MsgBox(ex.Message)
                        Exit Sub
                    End Try

                End If

                CheckBFASitePreferences()

            End If

        End If

        blnSkipPWGen = True

        ' Each active site's entry is appended through AddMemberSiteInfo, which takes the list
        ' built so far. The full list must exist before any web.config is written, because each
        ' one embeds it.
        For Each siteRow As ConfigControl.FarmPointRow In controlData.FarmPoint
            If siteRow.NodeState <> "XX" Then
                SetCurrentSiteCFG(SharedSiteSettings, siteRow)
                MemberServerInfo = AddMemberSiteInfo(MemberServerInfo)
            End If
        Next

        ' The list is also saved as a config value, so SubstituteCfgVals can use it.
        SetCfgItemValue("MemberServerInfoList", MemberServerInfo)
        blnSkipPWGen = True

        ' Calling SignedDeploymentApplicationCacheFlush() will wipe out files that match
        ' the name of application / data files - according to config settings - remove them here before
        ' running additional app pool configuration and other tasks...
        SignedDeploymentApplicationCacheFlush()

        For Each siteRow As ConfigControl.FarmPointRow In controlData.FarmPoint

            If siteRow.NodeState <> "XX" Then

                ' Each site is made current before its files, IIS setup and web.config are
                ' handled, so the config reads below refer to that site.
                SetCurrentSiteCFG(SharedSiteSettings, siteRow)

                RaiseEvent Status("@: Updating sfPMS Application Files")
                RaiseEvent SwitchConfigActive(ConfigPublishSteps.sfPMSAppFiles)

                If UpdateSFPMSFiles Then
                    If cfgLogic.UpdatesfPMSFiles() Then
                        RaiseEvent SwitchConfigParams(ConfigPublishSteps.sfPMSAppFiles)
                    End If
                Else
                    RaiseEvent LogMsg("Update of sfPMS application files was disabled")
                End If

                Dim ServName As String = GetCfgItemValue("HostServerName")
                Dim SiteName As String = GetCfgItemValue("sfPMSAppRoot")
                Dim AppName As String = GetCfgItemValue("iisSiteName")

                mode = "x64 Mode"
                Dim blnisX64 As Boolean = False

                If blnisX64 Then
                    RaiseEvent Assert("x32 Application pools are no longer supported")
                End If

                ' The pool name is fixed to v4, so the template chosen below is always the web-4
                ' one.
                poolname = "v4.0.30319"

                If blnConfigureWebApp Then
                    RaiseEvent SwitchConfigActive(ConfigPublishSteps.IISConfig)

                    Try
                        ' The handlers are removed in Finally, so an IIS failure or a later
                        ' publish does not leave duplicate subscriptions on IISAdmin.
                        AddHandler IISAdmin.LogMsg, AddressOf HandleLogMsg
                        AddHandler IISAdmin.AssertMsg, AddressOf HandleAssertMsg

                        IISAdmin.ConfigureVirtualDirectory(ServName, AppName, SiteName, ICTool.cfgLogic.GetAppRoot)
                        RaiseEvent SwitchConfigParams(ConfigPublishSteps.IISConfig)
                    Catch ex As Exception
                        RaiseEvent LogMsg(ex.ToString)
                        RaiseEvent Assert("Failed to configure sfPMS Web Application")
                    Finally
                        RemoveHandler IISAdmin.AssertMsg, AddressOf HandleAssertMsg
                        RemoveHandler IISAdmin.LogMsg, AddressOf HandleLogMsg
                    End Try
                End If

                ' The meter range is set to 5 again for each site, and two Increment calls follow
                ' within that site's work.
                RaiseEvent SetRangeMeter(5)
                RaiseEvent Increment()

                RaiseEvent SwitchConfigActive(ConfigPublishSteps.sfPMSWebConfig)

                RaiseEvent Status("@: Updating sfPMS Application WEB.CONFIG ")

                Try

                    ' The whole template path is lowercased before "web." is replaced. For
                    ' example, "...\Resources\web.config" becomes "...\resources\web-4.config".
                    strCfg = GetInstallCDResource("web.config")

                    If poolname.StartsWith("v2", System.StringComparison.CurrentCultureIgnoreCase) Then
                        strCfg = strCfg.ToLower.Replace("web.", "web-2.")
                    Else
                        strCfg = strCfg.ToLower.Replace("web.", "web-4.")
                    End If

                    strOut = FileToStr(strCfg)

                    ' General config values are substituted first. The member list, the SQL
                    ' password and the ATC host IP are placed afterwards, straight into their
                    ' tokens.
                    strOut = ConfigSupport.SubstituteCfgVals(strOut)

                    strOut = strOut.Replace("$$MemberServerInfoList$$", MemberServerInfo)
                    strOut = strOut.Replace("$$SQLPW$$", strPW)
                    strOut = strOut.Replace("$$ATCIP$$", ResolveHostIP(GetCfgItemValue("ATCHOST")))

                    'Support running 4.x on the v4.0.30319 pool
                    If poolname.StartsWith("v4", System.StringComparison.CurrentCultureIgnoreCase) Then
                        If strOut.IndexOf("v2.0") > 0 Then
                            If mode.StartsWith("i", System.StringComparison.CurrentCultureIgnoreCase) Then
                                strOut = strOut.Replace("classicMode", "integratedMode")
                            End If
                        End If
                    End If

                    If strATCPwd.Length = 0 Then
                        ' The ATC password is a hash of the first site's finished web.config text,
                        ' which still contains $$ATCPW$$, salted with the machine name plus "@".
                        ' Later sites keep that first value.
                        strATCPwd = HashForString(strOut, System.Environment.MachineName & "@")
                    End If

                    strOut = strOut.Replace("$$ATCPW$$", strATCPwd)

                Catch ex As Exception
                    MsgBox(ex.Message)
                    ' A failure while building web.config ends the publish. Sites already written
                    ' keep their new files, and every site stays offline.
                    Exit Sub
                End Try

                RaiseEvent Status("@: Saving new web.config")
                ' The file goes to the current site's WEBCONFIGPATH.
                StrToFile(strOut, GetTargetFilePath("WEBCONFIGPATH"))

                RaiseEvent Increment()

                RaiseEvent SwitchConfigParams(ConfigPublishSteps.sfPMSWebConfig)

                'Sets / resets long date so that we know when we did our last update...
                SetCfgItemValue("ICLastPublish", Now.ToLongDateString & " at " & Now.ToLongTimeString)
                ' ICLastPublish is written only when at least one site is active. That is what
                ' makes the next publish take the repeat-publish path.
                blnSkipPWGen = False

            End If

        Next

        ' Setup location for the LocalDashboard agent, if the folder is specified, we assume that it exists, and update any relevant files
        Dim DBoardAgentFolder = GetCfgItemValue("LocalDashboardAgentFolder")
        ' An empty setting skips the dashboard update, and so does a folder that does not exist.
        If DBoardAgentFolder.Length > 0 Then
            If Directory.Exists(DBoardAgentFolder) Then
                UpdatesLocalDashboardFiles(DBoardAgentFolder)
            End If

        End If

        RaiseEvent SwitchConfigActive(ConfigPublishSteps.sfPMSWebConfig)

        Try
            'Update the Version in the Database
            RaiseEvent Status("@: Storing version ID")

            ' The version is compared as text, not as a number. For example, "4.5" sorts after
            ' both "3" and "4.3", so the .NET 4.5 check runs for it.
            If LocalVersionNow.Length > 0 Then
                If LocalVersionNow > "3" Then
                    If LocalVersionNow > "4.3" Then
                        If Not CheckDotNetVersions.HasDotNetVersion(CheckDotNetVersions.NETFW.FW45) Then
                            RaiseEvent Assert("Microsoft .NET v4.5 is required!")
                        End If
                    End If
                End If

                ' LastPublishedVersion is saved to the SQLDBN configuration table. An empty
                ' LocalVersionNow is only logged.
                If Not SaveCfgKeyValToDB(GetCfgItemValue("SQLDBN"), "LastPublishedVersion", LocalVersionNow) Then
                    RaiseEvent Assert("Unable to store 'LastPublishedVersion' in xsfConfig")
                End If
            Else
                RaiseEvent LogMsg("Unable to store new version in xsfConfig - LocalVersionNow not available!")
            End If

        Catch ex As Exception
            RaiseEvent Status(ex.Message)
            MsgBox(ex.Message)
            Exit Sub
        End Try

        If Not disableATC Then

            RaiseEvent Status("@: Updating sfATC TaskConfig.xml ")

            Try
                strCfg = GetInstallCDResourcePath() & "TaskConfig.xml"
                strOut = FileToStr(strCfg)

                'Full substitution occurs when generating the content (by the installer)...
                strOut = ConfigSupport.SubstituteCfgVals(strOut, True)
                ' The shared task file is written to ATCCONFIGPATH. Its path is also the base for
                ' the per-host file name below.
                strCfg = GetTargetFilePath("ATCCONFIGPATH")
                StrToFile(strOut, strCfg)

                strOut = FileToStr(GetInstallCDResourcePath() & "TASKConfig@SITE.xml")
                ' $@SQLPW@$ uses different delimiters from the $$ tokens. It is replaced with the
                ' password encrypted under MachineDecryptionKey before the general substitution
                ' runs.
                strOut = strOut.Replace("$@SQLPW@$", Encrypt(strPW, GetCfgItemValue("MachineDecryptionKey")))
                strOut = ConfigSupport.SubstituteCfgVals(strOut, True)
                ' This is the same ATC password that went into the web.config files. It stays
                ' empty when no site was active.
                strOut = strOut.Replace("$$ATCPW$$", strATCPwd)

                StrToFile(strOut, strCfg.Substring(0, strCfg.Length - 4) & "@" & ATCConfigFileHostName("^"c) & ".xml")

            Catch ex As Exception
                RaiseEvent Status(ex.Message)
                MsgBox(ex.Message)
                Exit Sub
            End Try

            ' The service is restarted only if it was Running when the publish started, so it
            ' picks up the new task files.
            If RestartATC Then
                RestartService(ATCServiceName, GetCfgItemValue("ATCHOST"))
            End If

            RaiseEvent Increment()

        End If

        For Each siteRow As ConfigControl.FarmPointRow In controlData.FarmPoint
            If siteRow.NodeState <> "XX" Then
                SetCurrentSiteCFG(SharedSiteSettings, siteRow)
                ' Each active site is made current again before it is brought back online.
                BringOnline("Complete")
            End If
        Next

        If blnMigrate AndAlso TakeContentSnapshots Then
            ' The closing snapshot has no one-hour check. It follows the same repeat-publish and
            ' enabled conditions as the opening one.
            CreateContentSnapshot(sqlCmd, String.Format("Completed publish of {0}", LocalVersionNow))
        End If

        ' Silently upload report files without asking you every time...
        If UploadRSReports Then

            RaiseEvent SwitchConfigActive(ConfigPublishSteps.ReportFiles)

            ' The report step is marked complete only when UploadRSFiles returns True.
            If UploadRSFiles() Then

                RaiseEvent SwitchConfigParams(ConfigPublishSteps.ReportFiles)

            End If

        End If

        RaiseEvent SwitchConfigActive(ConfigPublishSteps.XTSPackage)
        ' The meter is reset to a range of 1 as the publish ends.
        RaiseEvent SetRangeMeter(1)

        ' A detected integration version change produces a closing reminder that the publish must
        ' be run again.
        If DSLIntegrationVersionChangeDetected Then
            RaiseEvent Status("@: Publish complete - Integration version has changed")
            MsgBox("Reminder: During the publish a change in the DSL Integration version was detected.  You must republish now!")
        Else
            RaiseEvent Status("@: Publish complete ")
        End If

    End Sub

End Class
