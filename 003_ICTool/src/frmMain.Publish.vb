' Drives the publish and maintenance steps of the configuration form: testing and creating the SQL
' databases, listing linked archive databases, publishing the web application, and taking the site
' offline or back online. Each handler first copies the on-screen values into the configuration
' with UpdateConfigFromUI, then calls into cfgLogic, then writes results back to state messages,
' text boxes or the status bar. Publishing checks the password rule, the site certificate, backup
' age and a major-version change before anything is written. Going offline drops a marker file
' into the application root, and going online removes it. When run with SilentUI, blocking
' conditions are logged and the process exits with a distinct exit code instead of prompting.
Imports System.Data.SqlClient
Imports System.Text
Imports System.IO
Imports System.Collections.Specialized
Imports System.Net
Imports System.Security.Cryptography.X509Certificates
Imports System.Threading

Imports Bradenex.Common
Imports Bradenex.Configuration

Imports ICTool.CfgLogic
Imports ICTool.ConfigControl

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    Implements IMainCFGForm

#Region "Misc Init"
#Region "SQL Tab"

    ''' <summary>
    ''' Runs when the button is clicked and also whenever the SQL tab is selected. It refreshes the
    ''' state message of each database field, decides whether the Create button may be used, and
    ''' reloads the list of upgrade jobs.
    ''' </summary>
    Private Sub cmdTestSql_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles cmdTestSql.Click
        Dim sqlinfo As String = ""
        Dim bReadyToUpgrade As Boolean
        Dim ddbn As cfgLogic.DBState
        Dim ddsoldbn As cfgLogic.DBState
        Dim ddsolsysdbn As cfgLogic.DBState
        Dim ddrsdbn As cfgLogic.DBState
        Dim ddsqlpdsdbn As cfgLogic.DBState

        ' FormReady guards against running while the form is still loading, because tab changes
        ' call this handler directly.
        If Not FormReady Then
            Return
        End If

        cmdTestSql.Enabled = False
        ' The configuration must hold the current UI values before TestSql reads connection
        ' settings from it.
        UpdateConfigFromUI(False)
        ' TestSql returns the report text and fills in the readiness flag and one DBState for each
        ' database through its ByRef arguments.
        sqlinfo = cfgLogic.TestSql(bReadyToUpgrade, ddbn, ddsoldbn, ddsolsysdbn, ddrsdbn, ddsqlpdsdbn)
        If Not bReadyToUpgrade Then
            cmdCreate.Text = "Update"
            cmdCreate.Visible = False
        Else
            cmdCreate.Visible = True
            cmdCreate.Text = "Create"
        End If
        ctiDBN.StateMsg = cfgLogic.StateToMsg(ddbn)
        ctiSolDBN.StateMsg = cfgLogic.StateToMsg(ddsoldbn)
        ctiSolSysDBN.StateMsg = cfgLogic.StateToMsg(ddsolsysdbn)
        ctiRSDBN.StateMsg = cfgLogic.StateToMsg(ddrsdbn)

        ctiSQLPDSDBN.StateMsg = cfgLogic.StateToMsg(ddsqlpdsdbn)

        ' Copies back the stored SQLSOLSYSDBN value so the field shows whatever the test left in
        ' the configuration.
        ctiSolSysDBN.Value = cfgLogic.GetCfgItemValue("SQLSOLSYSDBN")

        txtSqlInfo.Text = sqlinfo
        cmdTestSql.Enabled = True
        ' Create is enabled only when all three conditions hold: the system database field has no
        ' state message, the report database is not already in Exists state, and the Solomon
        ' database is Ready or FileNotFound. For example, if ddrsdbn is Exists, Create stays
        ' disabled even when the other two conditions pass.
        cmdCreate.Enabled = (ctiSolSysDBN.StateMsg = "") AndAlso (ddrsdbn <> cfgLogic.DBState.Exists) AndAlso (UtilityToolkit.General.InList(ddsoldbn, cfgLogic.DBState.Ready, cfgLogic.DBState.FileNotFound))

        '' Check RSReportServer setup
        ctiSQL_NameCheck(ctiSQLRSServer, Nothing)

        ' Passing Nothing as the event args re-runs the name check for the RS server and PDS
        ' fields, so their state messages match the new test.
        ctiSQL_NameCheck(ctiSQLPDS, Nothing)

        '' Populate upgrade jobs list as well
        lbSqlJob.Items.Clear()
        ' The filter "true" matches every row, so this lists all SQL jobs sorted by ddtext.
        For Each row As DataRow In CfgLogic.controlData.SQLJob.Select("true", "ddtext")
            Dim s As ConfigControl.SQLJobRow = CType(row, ConfigControl.SQLJobRow)
            lbSqlJob.Items.Add(s.ddText)
        Next
    End Sub
    ''' <summary>
    ''' Fills griddata with the archive databases recorded in xsfArchiveDB, shows whether a
    ''' MoveBatchToArchive job exists, and removes the Archive tab if the query fails.
    ''' </summary>
    Private Sub Fill_Grid()
        Dim dbConnection As SqlConnection
        Dim myDataAdapter As New SqlDataAdapter()
        Dim myData As New DataTable

        StatusMsg("@: Checking for linked Archive databases...")

        ' The tab is removed only by the SqlException handler below, so if it is already missing,
        ' an earlier run of this method failed.
        If Not tcSQL.TabPages.Contains(tpArchive) Then
            txtSqlInfo.Text += ControlChars.NewLine + ControlChars.NewLine + "Archive setup disabled due to prior errors; restart ICTool to reenable"
        End If


        dbConnection = cfgLogic.ConnectToSql("SQLSERVER")
        Try
        ' Switches to the application database because xsfArchiveDB is referenced by its schema
        ' name only.
        dbConnection.ChangeDatabase(cfgLogic.GetCfgItemValue("SQLDBN"))

        ' The left outer join keeps archive entries whose database no longer exists on the server;
        ' isnull then reports their State as 'Not Found'.
        myDataAdapter.SelectCommand = New SqlCommand(" SELECT ArchiveDBN, Created ,db.is_read_only as [Is Read Only], isnull(db.state_desc,'Not Found')as State FROM dbo.xsfArchiveDB xsf Left Outer Join master.sys.databases db on db.name = xsf.ArchiveDBN order by created desc", dbConnection)

        ' Only SqlException is handled here. Any other exception still closes the connection in
        ' the outer Finally and then propagates to the caller.
        Try
            myDataAdapter.Fill(myData)
        Catch sqle As SqlException
            ' Removing the tab stops later tab changes from running the archive query again until
            ' the tool is restarted.
            If tcSQL.TabPages.Contains(tpArchive) Then
                tcSQL.TabPages.Remove(tpArchive)
            End If
            txtSqlInfo.Text += ControlChars.NewLine + ControlChars.NewLine + "Archive setup disabled: " + sqle.Message
        End Try

        ' Get and set the data source to the detail grid
        With griddata
            ' After a failed Fill the grid is bound to an empty table, which clears any earlier
            ' rows.
            .DataSource = myData
        End With


        Finally
            If dbConnection IsNot Nothing Then dbConnection.Close()
        End Try

        ' The job name is built by substituting the configured SQLDBN into the $$SQLDBN$$
        ' placeholder, so each application database has its own archive job.
        If cfgLogic.DBRowValueExists(Nothing, "msdb.dbo.sysjobs", "[name]", cfgLogic.ConfigSupport.SubstituteCfgVals("MoveBatchToArchive-$$SQLDBN$$")) Then
            lblNoArchiveJob.Visible = False
        Else
            lblNoArchiveJob.Visible = True
        End If

        StatusMsg("Proceed")
    End Sub

    Private Sub cmdGetArchive_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles cmdGetArchiveInfo.Click
        If Not FormReady Then
            Return
        End If

        ' Both archive buttons are disabled while the grid loads, but only cmdGetArchiveInfo is
        ' enabled again afterwards.
        Try
            cmdGetArchiveInfo.Enabled = False
            cmdCreateArchiveDB.Enabled = False
            Fill_Grid()
        Finally
            cmdGetArchiveInfo.Enabled = True
        End Try
    End Sub
    Private Sub cmdCreate_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles cmdCreate.Click
        Dim sqlinfo As String = ""
        ' Disables the button that raised the event so the create step cannot be started twice.
        CType(sender, System.Windows.Forms.Control).Enabled = False
        UpdateConfigFromUI(False)
        ' UpdateSQL reports success through its return value and fills sqlinfo with the log text
        ' shown below, whether or not it succeeded.
        If Not cfgLogic.UpdateSQL(sqlinfo) Then
            MsgBox("Database not created!  See log")
        End If
        txtSqlInfo.Text = sqlinfo
    End Sub
    ''' <summary>
    ''' Applies the SQL configuration and moves to the next tab only if CfgSQL succeeds; on failure
    ''' the user stays on the page with the log shown.
    ''' </summary>
    Private Sub cmdSQLDone_Click(ByVal sender As System.Object, ByVal e As EventArgs)
        Dim sqlinfo As String = ""
        Dim cfgSuccess As Boolean = True
        CType(sender, System.Windows.Forms.Control).Enabled = False
        UpdateConfigFromUI(False)
        cfgSuccess = cfgLogic.CfgSQL(sqlinfo)
        txtSqlInfo.Text = sqlinfo

        CType(sender, System.Windows.Forms.Control).Enabled = True
        If cfgSuccess Then
            CmdClickToNextPage(sender, e)
        End If
    End Sub
#End Region


    ''' <summary>
    ''' Publishes the configuration after a series of gates, each of which can return early: a valid
    ''' password regex, an existing site certificate, a recent enough backup, confirmation of a
    ''' major version change, and a valid install CD path. The Finally block enables both buttons
    ''' again on every exit path.
    ''' </summary>
    Private Sub Update_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles cmdUpdate.Click
        Try
            cmdUpdate.Enabled = False
            cmdTakeOffline.Enabled = False

            '' Verify that waiting until the bitter end to pick up an invalid regular expression doesn't leave the system in an invalid or unusable state
            Try
                ' The custom password regex is checked against a sample value now, so a bad
                ' pattern stops the publish before anything is deployed.
                Dim sPWRX As String = ctiPWRX.Value
                Dim sPWTester As String = ctiPWTester.Value.Trim
                ' A blank tester value falls back to "1DEMO" so the regex is always run against
                ' some input.
                If sPWTester.Length = 0 Then
                    sPWTester = "1DEMO"
                End If
                Dim sErr As String = CheckCustomPWRegex(sPWRX, sPWTester)
                If sErr.Length > 0 Then
                    MsgBox("Your PW Rule appears to be invalid: " & sErr, MsgBoxStyle.OkOnly, "Custom Password Rule")
                    Return
                End If
            Catch ex As Exception
                MsgBox("Error testing PW rule")
            End Try

            cfgLogic.ResolveGlobalSiteResources(ConfigControl.FarmPoint)

            ' Site resources must be resolved first because the certificate file path comes from
            ' the resolved farm configuration.
            Dim sCertFN = cfgLogic.CertFileSpec(ConfigControl.FarmPoint)
            If Not File.Exists(sCertFN) Then
                ' In silent mode a missing certificate ends the run with exit code 808 so a
                ' calling script can detect it.
                If SilentUI Then
                    LogMsg(String.Format("Site Certificate does not yet exist: {0}", sCertFN))
                    Environment.ExitCode = 808
                    Application.Exit()
                    Return
                Else
                    If MsgBox("Site Certificate does not yet exist./nCreate it now?".Replace("/n", ControlChars.NewLine), MsgBoxStyle.OkCancel, "Create Site Certificate") = MsgBoxResult.Ok Then
                        '' This code is not likely to be used in a day-to-day deploy scenario, but rather at initial site setup
                        cmdMakePFXCert_Click(sender, e)
                        ' The certificate is checked again after the create attempt, because that
                        ' step may fail or be cancelled without creating the file.
                        If Not File.Exists(sCertFN) Then
                            Return
                        End If
                    Else
                        Return
                    End If
                End If
            End If
            ' Records the certificate file for manifest signing used later in the publish.
            cfgLogic.SetManifestCertificateFN(sCertFN)

            Dim sPrevVer As String = cfgLogic.GetDeployedSFPMSVersion()

            ' Backups older than 22 days trigger a lookup of the database state through
            ' sfPMSDBState; any failure there is only logged and does not stop the publish.
            If cfgLogic.LastFullDBBackup < DateAndTime.Now.AddDays(-22) Then
                Dim cn As SqlConnection = Nothing
                Try
                    cn = cfgLogic.ConnectToSql("SQLSERVER")
                    If cn Is Nothing Then
                        MsgBox("Unable to connect")
                        Return
                    End If
                    Dim cmd As New SqlCommand(String.Empty, cn)
                    Dim backupRecoveryModel As cfgLogic.DBState = CfgLogic.sfPMSDBState(cmd)  'no need to stop operation if this fails
                Catch ex As Exception
                    LogMsg("Unable to get backup/recover model info")
                Finally
                    If cn IsNot Nothing Then cn.Close()
                End Try

            End If

            ' A major upgrade is detected by comparing the first three characters of the local
            ' version with the deployed version. For example, local "4.6.1" against deployed
            ' "4.5.9" differs at "4.6", so the warning appears. A deployed value with no dot after
            ' its first character skips this branch.
            If cfgLogic.LocalVersionNow.Length > 0 AndAlso Not sPrevVer.StartsWith(cfgLogic.LocalVersionNow.Substring(0, 3)) AndAlso sPrevVer.IndexOf(".") > 0 Then
                Dim sMsg = String.Format("Your are about to upgrade from {0} to {1}{2}This is a major upgrade and it is ESSENTIAL that SQL database backups be available.  Last backup found was {3}.{2}{2}Continue the upgrade now?{2}{2}Click -NO- if you need to verify your SQL backup.", sPrevVer, cfgLogic.LocalVersionNow, ControlChars.NewLine, cfgLogic.LastFullDBBackup)
                ' Silent mode never auto-confirms a major upgrade: it logs the warning and exits
                ' with code 832.
                If SilentUI Then
                    LogMsg(sMsg)
                    Environment.ExitCode = 832
                    Application.Exit()
                    Return
                End If

                ' DefaultButton2 makes No the default answer, so pressing Enter cancels the
                ' upgrade.
                If MsgBox(sMsg, MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Version Upgrade Confirmation") = MsgBoxResult.No Then
                    Return
                End If
                ' Tracing, debug output, PDB and async SQL options are turned off for the first
                ' run after a major upgrade. SQLAsync is also written directly into the
                ' configuration.
                chkPageTrace.Checked = False
                chkASPXDbg.Checked = False
                chkPDB.Checked = False
                cboDALTrace.Text = "None"
                chkSQLAsync.Checked = False

                cfgLogic.SetCfgItemValue("SQLAsync", False)     '' Don't plan to fight with the kinks in the async stuff immediately post upgrade!

                If Not String.Compare(cfgLogic.LastRecoveryModel, "simple", True) = 0 Then
                    ' In this format string only {2} (new line) and {3} (the current recovery
                    ' model) are used; the version arguments fill unused slots.
                    If MsgBox(String.Format("It is recommended that the recovery model during a major upgrade be changed to SIMPLE; It is currently {3}.{2}{2}Continue the upgrade now?{2}{2}Click -NO- if you need to verify/change your SQL recovery model.", sPrevVer, cfgLogic.LocalVersionNow, ControlChars.NewLine, cfgLogic.LastRecoveryModel), MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Version Upgrade Recovery Model Confirmation") = MsgBoxResult.No Then
                        Return
                    End If
                End If
            Else
                Dim bFullPkg As Boolean = chkApplySFPackage.Checked   ' Means not just web/utility 
                ' The allowed backup age depends on the package choice: 9 days when the full
                ' package is applied and 22 days otherwise. For example, a backup taken 10 days
                ' ago prompts for a full package but passes for a web-only update.
                If (DateAndTime.Now.Subtract(cfgLogic.LastFullDBBackup).TotalDays > IIf(bFullPkg, 9, 22)) Then

                    Dim sMsg = String.Format("The last full backup of the Application database appears to have been {0}.  Proceed with Publish anyway?", cfgLogic.LastFullDBBackup)
                    ' In silent mode an old backup is only logged and the publish continues,
                    ' unlike the major-upgrade case.
                    If SilentUI Then
                        LogMsg(sMsg)
                    Else
                        If MsgBox(sMsg, MsgBoxStyle.Exclamation Or MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Recent Backup Recommended") = MsgBoxResult.No Then
                            Return
                        End If

                    End If
                    LogMsg("!!! << ------------ Proceeding even though no recent backup found ---------------- >> !!!  ")
                End If
            End If

            ' An empty state message on ctiCDPath means ctiCDPath_Leave accepted the path.
            If ctiCDPath.StateMsg.Length = 0 Then

                If Not SilentUI Then
                    If MsgBox("Updating will overwrite web.config and may disrupt all web sessions.  Continue?", MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then
                        Return
                    End If
                End If
                ' The UI is copied into the configuration only after the user confirms, so a
                ' cancel leaves the stored configuration unchanged.
                UpdateConfigFromUI(False)

                ' The delegates let PublishConfiguration call back into this form to change the
                ' site state at the right point in the publish. The no-op version leaves the site
                ' running.
                Dim dgMakeOnline As cfgLogic.MakeOnlineDelegate = AddressOf NoChangeToSiteServiceState
                Dim dgTakeOffline As cfgLogic.TakeOfflineDelegate = AddressOf NoChangeToSiteServiceState

                ' When chkTakeOffline is unchecked, the offline delegate stays the no-op while the
                ' online delegate is still BackOnline.
                If chkTakeOffline.Checked Then
                    dgMakeOnline = AddressOf BackOnline
                    dgTakeOffline = AddressOf TakeOffline
                Else
                    dgMakeOnline = AddressOf BackOnline

                End If

                '' 2022/09/26 >> Attempting to unify controldata
                CfgLogic.controlData.FarmPoint.Clear()
                ' The shared controlData FarmPoint table is cleared and merged from
                ' ConfigControl.FarmPoint so publishing works from the current farm rows rather
                ' than stale ones.
                CfgLogic.controlData.Merge(ConfigControl.FarmPoint)

                cfgLogic.PublishConfiguration(chkUpdsfPMS.Checked, chkUpdSolomon.Checked, chkApplySFPackage.Checked, chkApplyXTSPackage.Checked, chkApplySolomonPackage.Checked, chkUpdsfATC.Checked, chkConfigureWebApp.Checked, chkWEBConfig.Checked, chkUpdRS.Checked, dgTakeOffline, dgMakeOnline)

                ' BackOnline only deletes the offline file if it is present, so calling it again
                ' after the publish has already done it has no further effect on that file.
                If chkBringSiteOnline.Checked Then
                    '' Back online may already have been done as part of greater publish; but this WON'T hurt
                    BackOnline(String.Empty)
                End If
                HighlightConfig(cfgLogic.ConfigPublishSteps.PublishDone)
                cmdOpen.Visible = True
            Else
                MsgBox("The Install CD path is not valid.")
            End If
        Finally
            cmdUpdate.Enabled = True
            cmdTakeOffline.Enabled = True
        End Try
    End Sub
    ''' <summary>
    ''' Takes the web application offline on demand and then restarts the ATC service. Unlike
    ''' publishing, it always asks for confirmation and has no silent-mode path.
    ''' </summary>
    Private Sub Offline_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles cmdTakeOffline.Click
        Try
            cmdUpdate.Enabled = False
            cmdTakeOffline.Enabled = False
            cfgLogic.ResolveGlobalSiteResources(ConfigControl.FarmPoint)
            Dim sPrevVer As String = cfgLogic.GetDeployedSFPMSVersion()

            If ctiCDPath.StateMsg.Length = 0 Then
                If MsgBox("This will immediately take the web application offline.  Continue?", MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then
                    Return
                End If
                UpdateConfigFromUI(False)

                ' Checking and locking chkTakeOffline keeps later publish runs in this session
                ' consistent with the site being offline.
                chkTakeOffline.Checked = True
                chkTakeOffline.Enabled = False

                '' 2022/09/26 >> Attempting to unify controldata
                CfgLogic.controlData.FarmPoint.Clear()
                CfgLogic.controlData.Merge(ConfigControl.FarmPoint)

                TakeOffline("Manual")

                ' The service name comes from ATCServiceName, with "sfATC" used when that setting
                ' is not present, and the host comes from ATCHOST.
                cfgLogic.RestartService(cfgLogic.ConfigSupport.GetCfgItemValue("ATCServiceName", "sfATC"), cfgLogic.GetCfgItemValue("ATCHOST"))
            Else
                MsgBox("The Install CD path is not valid.")
            End If
        Finally
            cmdUpdate.Enabled = True
            cmdTakeOffline.Enabled = True
        End Try
    End Sub
    Private Sub CheckUsersClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheckUsers.Click
        lblCurrentSite.Text = LatestUsageInfo()
    End Sub
    ''' <summary>
    ''' Has the same signature as the offline and online delegates, so it can stand in for either
    ''' when the site state should not change.
    ''' </summary>
    Private Sub NoChangeToSiteServiceState(ByVal msg As String)
        ''Empty function to bridge call for leaving the site running as is 
    End Sub

    ''' <summary>
    ''' Sends a GET to sUrl with a timeout of tlSec seconds and returns the trimmed body. Errors are
    ''' returned as text rather than thrown. For example, tlSec = 11 gives a Timeout of 11000 ms.
    ''' </summary>
    Public Shared Function SendRequest(ByVal sUrl As String, tlSec As Integer) As String

        Dim httpReq As HttpWebRequest
        Dim rsp As String = ""

        Try
            ' TryCast yields Nothing for non-HTTP URLs; the resulting exception on the next line
            ' is caught by the outer handler as "Unable to reach".
            httpReq = TryCast(WebRequest.Create(sUrl), HttpWebRequest)

            httpReq.Timeout = 1000 * tlSec

            With httpReq
                .Referer = String.Empty
                .UserAgent = "sfDashboard: v4.5.3939 WARMUP; ICTool"
                .Accept = "text/html, application/json, */*"
            End With


            Dim httprsp As HttpWebResponse = Nothing

            Try
                ' GetResponse throws a WebException for error status codes, so most failures end
                ' up in the "Unable to get response" branch rather than the StatusDescription
                ' branch.
                httprsp = TryCast(httpReq.GetResponse(), HttpWebResponse)
                If httprsp.StatusCode = HttpStatusCode.OK Then
                    Try
                        ' The body is decoded as code page 1252 whatever charset the server
                        ' declares.
                        Dim encoding As System.Text.Encoding = System.Text.Encoding.GetEncoding(1252)
                        Dim reader As New StreamReader(httprsp.GetResponseStream(), encoding)
                        rsp = reader.ReadToEnd()
                        rsp = rsp.Trim()
                        reader.Close()
                    Catch ex As Exception
                        rsp = "Rsp read failed: " + ex.Message
                    End Try
                Else
                    rsp = httprsp.StatusDescription
                End If
            Catch ex As Exception
                rsp = "Unable to get response - " + ex.Message
            Finally
                Try
                    If httprsp IsNot Nothing Then
                        httprsp.Close()
                    End If
                Catch ex As Exception
                    ' A failure while closing replaces any body already read with the close error.
                    rsp = "RSP close failed: " + ex.Message
                End Try
            End Try
        Catch ex As Exception
            rsp = "Unable to reach - " + ex.Message
        End Try

        Return rsp
    End Function

    '' Return the time a WSS* file was most recently created, along with the # of WSS*.bz files
    Private Function LatestUsageInfo() As String
        Dim fn As String
        Dim lastDetected As DateTime
        Dim wssFileCount As Integer
        Dim processedPaths As StringCollection
        Dim defaultSiteRow As FarmPointRow

        defaultSiteRow = cfgLogic.GetDefaultSiteMemberRow(ConfigControl.FarmPoint)
        If defaultSiteRow Is Nothing Then
            Return "Unknown Site Info"
        End If

        Try
            processedPaths = New StringCollection

            ' Each node other than those with NodeState "XX" is made the current site so that
            ' GetDefaultSiteMemberRow returns that node's paths.
            For Each row As FarmPointRow In ConfigControl.FarmPoint
                Dim webPath As String

                If row.NodeState <> "XX" Then
                    cfgLogic.SetCurrentSiteCFG(defaultSiteRow, row)
                    webPath = cfgLogic.GetDefaultSiteMemberRow(ConfigControl.FarmPoint).PDSPath.Trim
                    Dim fallbackDataPath As String = cfgLogic.GetDefaultSiteMemberRow(ConfigControl.FarmPoint).FDSPath.Trim
                    ' A non-empty FDSPath replaces PDSPath as the folder to scan.
                    If fallbackDataPath.Length > 0 Then
                        webPath = fallbackDataPath
                    End If
                    If webPath.Length > 0 Then
                        ' processedPaths stops a folder shared by several nodes from being counted
                        ' twice.
                        If Not processedPaths.Contains(webPath) Then
                            processedPaths.Add(webPath)

                            For Each fn In Directory.GetFiles(webPath, "Wss*.bz")

                                wssFileCount += 1
                                Dim fi As New FileInfo(fn)
                                If fi.Exists Then
                                    ' lastDetected starts at DateTime.MinValue, so the first file
                                    ' found always sets it.
                                    If fi.LastWriteTime > lastDetected Then
                                        lastDetected = fi.LastWriteTime
                                    End If
                                End If

                            Next
                        End If
                    End If
                End If
            Next
            If wssFileCount = 0 Then
                LatestUsageInfo = String.Format("{0}: No WSS* detected", DateAndTime.Now.ToLongTimeString)
            Else
                ' The argument order is now, time, date, count, so the text reads "<now>: <count>
                ' WSS* files: last on <date> at <time>".
                LatestUsageInfo = String.Format("{0}: {3} WSS* files: last on {2} at {1}", DateAndTime.Now.ToLongTimeString, lastDetected.ToLongTimeString, lastDetected.ToLongDateString, wssFileCount)
            End If
            ' Quotes are removed from the JSON reply so it reads as plain text in the label.
            ' SendRequest reports failures as text, so this line adds an error message rather than
            ' throwing.
            LatestUsageInfo += "; " + SendRequest(cfgLogic.LaunchURL + "/util/dv.ashx/ci/json", 11).Replace("""", String.Empty)

        Catch ex As Exception
            LogMsg(ex.ToString)
            ' On any error the label shows only the exception message; the full exception goes to
            ' the log.
            LatestUsageInfo = ex.Message
        End Try


    End Function


    ''' <summary>
    ''' Copies the offline page named by the OFFLINE static data from the install CD resources into
    ''' the application root. If requested, it then discards application state files. The msg
    ''' argument is not used; it exists to match the delegate signature.
    ''' </summary>
    Private Sub TakeOffline(ByVal msg As String)
        Dim fn As String
        Try
            HighlightConfig(cfgLogic.ConfigPublishSteps.OfflineScreen)
            fn = cfgLogic.GetCfgItemStaticData("OFFLINE", "FN")
            ' Any existing copy is removed first because File.Copy without overwrite fails when
            ' the target exists.
            If File.Exists(cfgLogic.GetAppRoot + fn) Then
                cfgLogic.RemoveFile(cfgLogic.GetAppRoot + fn)
            End If
            File.Copy(cfgLogic.GetInstallCDResourcePath + fn, cfgLogic.GetAppRoot + fn)
            LogMsg("Site taken offline - " + cfgLogic.GetAppRoot)

            '' No reason not to remove avail data after shutdown
            If chkDiscardAllStateData.Checked Then
                ' State files are discarded from PDSPath, and also from FDSPath when that is set
                ' and differs from PDSPath, ignoring case.
                fn = cfgLogic.GetDefaultSiteMemberRow.PDSPath
                RemoveStateFilesFrom(fn)
                fn = cfgLogic.GetDefaultSiteMemberRow.FDSPath.Trim
                If fn.Length > 0 AndAlso String.Compare(fn, cfgLogic.GetDefaultSiteMemberRow.PDSPath, True) <> 0 Then
                    RemoveStateFilesFrom(fn)
                End If
            End If


        Catch ex As Exception
            MsgBox("Site Offline failed: " + ex.ToString)
        Finally
            ' The step highlight is cleared even when taking the site offline fails.
            ClearConfigCheckboxes(cfgLogic.ConfigPublishSteps.OfflineScreen)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the files in the state folder fn, retrying while the web application may still hold
    ''' them open. It asks the user whether to keep going when files survive beyond a few seconds.
    ''' </summary>
    Private Sub RemoveStateFilesFrom(ByVal fn As String)
        Dim cnt As Integer
        Dim keepTrying As Boolean = True
        Dim tstart As DateTime = DateAndTime.Now
        ' Application pools are stopped before the empty-path check, so they go down even when fn
        ' is blank.
        WebAppPoolsOnline(False)

        If fn Is Nothing OrElse fn.Trim.Length = 0 Then
            Return
        End If

        cnt = UtilityToolkit.IO.CleanupOldFiles(fn, "*.*", -1)
        ' Appending a blank line to web.config changes the file, which makes ASP.NET restart the
        ' application and release its open state files.
        While keepTrying AndAlso Directory.GetFiles(fn, "*.*").Count > 0
            '' Write dummy configuration line to web.config
            Dim webfn As String = cfgLogic.GetCfgItemStaticData("WEBCONFIGPATH", "FN")   ' 2023/01/22 no support for moving webconfig out of same tree as state files (and iis logs)
            If File.Exists(webfn) Then
                File.SetAttributes(webfn, FileAttributes.Normal)
                File.AppendAllText(webfn, ControlChars.NewLine)
            Else
                LogMsg("No web.config found at " + webfn)
            End If
            StatusMsg("Waiting for state files to be deletable " + cnt.ToString)
            Application.DoEvents()
            ' Each retry waits about two seconds before trying again.
            Thread.Sleep(1999)
            cnt += UtilityToolkit.IO.CleanupOldFiles(fn, "*.*", -1)
            ' Files matching PDS*.* are not counted, so the loop can finish while they remain.
            Dim remaining = Directory.GetFiles(fn, "*.*").Count - Directory.GetFiles(fn, "PDS*.*").Count '' Leaving PDS files in place does not disturb the upgrade process
            keepTrying = remaining > 0
            ' Once more than 5 seconds pass with files left, the user decides whether to continue,
            ' and the timer restarts so the next question comes after a further 5 seconds.
            If DateAndTime.Now.Subtract(tstart).TotalSeconds > 5 AndAlso remaining > 0 Then
                keepTrying = MsgBox(String.Format("{0} application state files remain: Do you want to continue trying to remove these files?", remaining), MsgBoxStyle.YesNo, "Discarding Application State") = MsgBoxResult.Yes
                tstart = DateAndTime.Now
            Else
                If DateAndTime.Now.Subtract(tstart).TotalSeconds > 19 Then keepTrying = False
            End If
        End While
        StatusMsg("Discarded files from state " + cnt.ToString)

        ' If any files are left, including PDS files, the folder is opened in the shell for the
        ' user to inspect.
        If Directory.GetFiles(fn, "*.*").Count > 0 Then
            Process.Start(fn)
        End If
    End Sub

    ''' <summary>
    ''' Deletes the offline marker file, starts the application pools again and optionally runs the
    ''' warmup. The msg argument is unused and only matches the delegate signature.
    ''' </summary>
    Private Sub BackOnline(ByVal msg As String)
        Dim fn As String
        Try
            HighlightConfig(cfgLogic.ConfigPublishSteps.OnlineScreen)
            fn = cfgLogic.GetAppRoot + cfgLogic.GetCfgItemStaticData("OFFLINE", "FN")
            If File.Exists(fn) Then
                ' The Normal attribute clears read-only so File.Delete does not fail on a
                ' protected copy.
                File.SetAttributes(fn, FileAttributes.Normal)
                File.Delete(fn)
                LogMsg("Site back online - " + fn)
            End If
            WebAppPoolsOnline(True)
            If chkWarmup.Checked Then
                cmdWarmup_Click(Me, New EventArgs)
            End If
        Catch ex As Exception
            MsgBox("Site Back online failed, : " + ex.ToString)
        Finally
            ClearConfigCheckboxes(cfgLogic.ConfigPublishSteps.OnlineScreen)
        End Try
    End Sub

#End Region
#Region " Common Routines "
    ''' <summary>
    ''' Shared by the wizard's Next buttons; moves to the following tab, which in turn runs that
    ''' tab's init through SelectedIndexChanged.
    ''' </summary>
    Private Sub CmdClickToNextPage(ByVal sender As System.Object, ByVal e As EventArgs) Handles CmdToStart.Click, cmdToSMTP.Click, cmdToFinish.Click, cmdToSol.Click, cmdToSQL2.Click
        tcMain.SelectedIndex += 1
        StatusMsg("Proceed...")
    End Sub
    Private Sub tcMain_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles tcMain.SelectedIndexChanged
        If Not FormReady Then
            Return
        End If
        ' Each tab that shows live data runs its own refresh when it is selected, so its contents
        ' reflect the current configuration.
        If tcMain.SelectedTab Is tpATC Then
            tpATC_Init(sender, e)
        ElseIf tcMain.SelectedTab Is tpSQL Then
            cmdTestSql_Click(sender, e)
        ElseIf tcMain.SelectedTab Is tpArchive Then
            cmdGetArchive_Click(sender, e)
        ElseIf tcMain.SelectedTab Is tpjVue Then
            tpJVUE_Init()
        ElseIf tcMain.SelectedTab Is tpSol Then
            tpSol_init(sender, e)
        ElseIf tcMain.SelectedTab Is tpFinish Then
            tpFinish_Init(sender, e)

        End If

        ' With auto save on, the UI is copied into the configuration on every tab change.
        If chkAutoSave.Checked Then
            UpdateConfigFromUI(False)
        End If
    End Sub
    ''' <summary>
    ''' Uploads the application files after confirmation. The note warns either that user sessions
    ''' will be interrupted, or that the target web.config was not found.
    ''' </summary>
    Private Sub cmdUpdatesfPMSNow_Click(ByVal sender As System.Object, ByVal e As EventArgs)
        Dim sMsg As String
        Dim fn As String
        fn = cfgLogic.GetTargetFilePath("WEBCONFIGPATH")

        UpdateConfigFromUI(False)
        If File.Exists(fn) Then
            sMsg = "Note: Uploading files will interupt user sessions"
        Else
            sMsg = "Note: Destination (" + fn + ") has not been verified"
        End If

        If MsgBox("Upload application files now?  " + ControlChars.NewLine + sMsg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Update Application Now") = MsgBoxResult.No Then
            StatusMsg("Application NOT updated")
        Else
            ' The signed deployment cache is flushed before the files are copied, because
            ' overwriting web.config can restart the application right away.
            cfgLogic.SignedDeploymentApplicationCacheFlush()   ' 2023/09 if web.config gets overwritten and immediately triggers an app restart
            cfgLogic.UpdatesfPMSFiles()
        End If

    End Sub

    ''' <summary>
    ''' Checks that the expected file exists in a folder typed into one of the three path fields.
    ''' The field's Tag names the configuration item that holds the folder and its file name.
    ''' </summary>
    Private Sub OnTextChange_VerifyPath(ByVal sender As System.Object, ByVal e As EventArgs) Handles ctiWebConfigPath.TextChanged, ctiATCConfigPath.TextChanged, ctiDeltaMNU.TextChanged
        Dim fn As String
        Dim msg As String

        If Not Me.Visible OrElse Not FormReady Then
            Return
        End If

        With DirectCast(sender, CfgTextItem)
            ' A trailing backslash is required because the folder and file name are joined by
            ' plain string concatenation.
            If Not .Value.EndsWith("\") Then
                .StateMsg = "Ending backslash required (\)"
                Exit Sub
            End If

            UpdateConfigFromUI(False)
            ' "?" marks the field as being checked until the final message is set below.
            .StateMsg = "?"
            fn = cfgLogic.GetCfgItemValue(.Tag) + cfgLogic.GetCfgItemStaticData(.Tag, "FN")
            If Not File.Exists(fn) Then
                msg = "Warning: file not found in specified location: " + fn
                ' For the DeltaMNU field the FN7 file name is tried as an alternative, and finding
                ' it clears the warning.
                If sender Is ctiDeltaMNU Then
                    fn = cfgLogic.GetCfgItemValue(.Tag) + cfgLogic.GetCfgItemStaticData(.Tag, "FN7")
                    If Not File.Exists(fn) Then
                        msg = "Warning: neither DELTA.MNU nor MSDynamicsSL.exe was found in specified location: " + fn
                    Else
                        msg = String.Empty
                    End If
                End If
                StatusMsg(msg)
            Else
                msg = ""
                StatusMsg("Proceed...")
            End If
            .StateMsg = msg
        End With
    End Sub
    ''' <summary>
    ''' Checks the install CD path when the field loses focus. A path is valid only if the folder
    ''' exists and has a PullUpdate subfolder; valid paths are rewritten to their full form. The
    ''' empty StateMsg set here is what the publish and offline handlers test.
    ''' </summary>
    Private Sub ctiCDPath_Leave(ByVal sender As System.Object, ByVal e As EventArgs) Handles ctiCDPath.Leave
        Dim di As DirectoryInfo
        Dim msg As String = ""

        With CType(sender, CfgTextItem)
            If .Value = "" Then
                msg = "Please enter a valid path!"
            Else
                If Directory.Exists(.Value) Then
                    di = New DirectoryInfo(.Value)
                    .Value = di.FullName
                    If di.GetDirectories("PullUpdate").Length = 0 Then
                        msg = "This path is not valid."
                    End If
                Else
                    msg = "Folder does not exist!"
                End If
            End If
            StatusMsg(IIf(msg.Length = 0, "Proceed...", msg))
            .StateMsg = msg
        End With
    End Sub
    Private Sub cmdATCMSI_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles cmdATCMSI.Click
        ' Starts the ATC installer from the msi folder, using the ATCHOST setting for the target
        ' host.
        cfgLogic.LaunchMSI(sender, "msi\SetupATC.msi", "ATCHOST")
    End Sub
    ''' <summary>
    ''' Upper-cases the ATC field when it loses focus, but only when its value has no state message.
    ''' </summary>
    Private Sub TextBoxToUpperCase(ByVal sender As System.Object, ByVal e As EventArgs) Handles ctiATC.Leave
        If Not Me.Visible Then
            Return
        End If

        With CType(sender, CfgTextItem)
            If .StateMsg = "" Then
                .Text = .Text.ToUpper
            End If
        End With
    End Sub

#End Region

End Class
