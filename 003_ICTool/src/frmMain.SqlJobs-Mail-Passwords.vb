' Event handlers and helpers for the main configuration form: testing report-server and SMTP
' settings, listing and creating SQL Agent jobs, checking password regexes, maintaining the
' desktop shortcut and creating an archive database. The test handlers call
' UpdateConfigFromUI(False) first and then read settings by key through cfgLogic, so they work on
' what is on screen rather than on what was last saved. Several checkbox and text handlers only
' tick chkApplySFPackage or chkApplySolomonPackage, so the related package is reapplied later. The
' FormReady guards keep those side effects from firing while the form is still loading its
' controls.
Option Strict Off
Option Explicit On

Imports System.Net
Imports System.Net.Mail
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Data.SqlClient
Imports System.Security.Cryptography.X509Certificates
Imports System.DirectoryServices
Imports System.DirectoryServices.AccountManagement
Imports Microsoft.Win32
Imports Bradenex.Dashboard.Common
Imports UtilityToolkit
Imports ICTool.Common

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    Implements IMainCFGForm

    Private Sub mnuViewLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewLog.Click
        ' The log sits beside the config file under the same name with a "log" extension;
        ' Process.Start opens it with whatever program the shell has associated.
        Process.Start(Strings.ChangeExt(configFN, "log"))
    End Sub

    Private Sub mnuViewReleaseNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewReleaseNotes.Click
        ' An empty LatestBuild means the build inquiry has not yet produced a result, so there is
        ' no upper bound for the release-notes range.
        If LatestBuild = "" Then
            MsgBox("Latest build not known -- try later")
        Else
            Dim sURL As String
            sURL = "https://sws.sollatra.com/sws/rv.aspx?p=/CRM/Release+Notes&pFrom=$$FBLD$$&pThru=" & LatestBuild
            ' The placeholder is swapped for LocalBuild, so the page covers the notes from the
            ' installed build through the latest one.
            sURL = sURL.Replace("$$FBLD$$", LocalBuild)
            Process.Start(sURL)
        End If
    End Sub

    Private Sub tpWelcome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tpWelcome.DoubleClick
        ' Runs GetManifestListViaThread on a named worker thread so the form stays responsive
        ' while the inquiry waits; WorkThread is replaced on each double-click.
        StatusMsg("Inquiring about latest build...")
        WorkThread = New Threading.Thread(New Threading.ThreadStart(AddressOf GetManifestListViaThread))
        WorkThread.Name = "SWSManifestReader"
        WorkThread.Priority = Threading.ThreadPriority.Normal
        WorkThread.Start()
    End Sub

    Private Sub mnuKB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuKB.Click
        Dim sURL As String

        sURL = "http://support.sollatra.com/tag/configuration/"
        Process.Start(sURL)
    End Sub

    Private Sub ctiRSUser_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctiRSUser.TextChanged
        Dim ctiItem As CfgTextItem
        ctiItem = sender
        If ctiItem.Text.Length > 0 AndAlso (Not (ctiItem.Text.IndexOf("\") >= 0 AndAlso ctiItem.Text.IndexOf("\") <> 0) OrElse ctiItem.Text.IndexOf("\") = ctiItem.Text.Length - 1) Then
            ctiItem.StateMsg = "Please use the format 'domain\user'"
        Else
            ctiItem.StateMsg = ""
        End If
    End Sub

    Private Sub cmdTestRSCredentials_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTestRSCredentials.Click
        Dim sUser As String, sPWD As String
        Dim sDomain As String, sUserName As String, npwd As NetworkCredential

        Cursor = Cursors.WaitCursor
        ' Pushes the current screen values into the configuration so the keys read below reflect
        ' unsaved edits.
        UpdateConfigFromUI(False)

        sUser = cfgLogic.GetCfgItemValue("ReportServerUser")
        sPWD = cfgLogic.GetCfgItemValue("ReportServerPWD")
        ' Both user and password must be present; otherwise nothing is tested and only the cursor
        ' is restored.
        If sUser.Length > 0 AndAlso sPWD.Length > 0 Then
            ' Math.Max turns a missing backslash (IndexOf = -1) into an empty domain, and the user
            ' name below becomes the whole string; "DOM\svcrs" splits into domain "DOM" and user
            ' "svcrs".
            sDomain = sUser.Substring(0, Math.Max(sUser.IndexOf("\"), 0))
            sUserName = sUser.Substring(sUser.IndexOf("\") + 1)
            npwd = New NetworkCredential(sUserName, sPWD, sDomain)
            Dim objs() As ICTool.WebRS.CatalogItem
            Dim srs As WebRS.ReportingService2005 = cfgLogic.GetRSConnection
            Dim sAuthType As String = "NTLM"
            LogMsg(String.Format("Testing RS Authentication using {0}/{1} to {2}", sDomain, sUserName, srs.Url.ToString))
            ' GetCredential with "NTLM" ties the credential to that scheme for the service URL
            ' before any call is made.
            srs.Credentials = npwd.GetCredential(New Uri(srs.Url), sAuthType)
            ' The cursor is reset before the network call so that every message box below appears
            ' with a normal cursor.
            Cursor = Cursors.Default
            Try
                ' Listing the base folder recursively is used as the authentication probe: any
                ' successful return counts as valid credentials.
                objs = srs.ListChildren("/" & cfgLogic.GetCfgItemValue("RSBaseFolder"), True)
                MsgBox("The supplied credentials are valid.")
            Catch ex As System.Net.WebException
                LogMsg(String.Format("RS {0} Error {1}", srs.Url.ToString, ex.ToString()))
                ' A message containing "401:" is reported as rejected credentials; other web
                ' errors are reported as general web failures.
                If ex.Message.IndexOf("401:") > 0 Then
                    MsgBox("The supplied credentials are not valid: " & ex.Message)
                Else
                    MsgBox("Web Error testing credentials: " & ex.Message)
                End If
            Catch ex As System.Web.Services.Protocols.SoapException
                MsgBox("Unexpected response: " & ex.Message)
            Catch ex As Exception
                MsgBox("General Error testing credentials: " & ex.Message)
            End Try
        Else
            Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Runs on Leave rather than on each keystroke, so the warning appears once after editing.
    ''' </summary>
    Private Sub ctiSQLRSServer_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctiSQLRSServer.Leave
        UpdateConfigFromUI(False)
        ' Both names are upper-cased and trimmed before comparing, so "sql01" and "SQL01 " count
        ' as the same server.
        If cfgLogic.GetCfgItemValue("SQLRSSERVER").ToUpper.Trim <> cfgLogic.GetCfgItemValue("SQLSERVER").ToUpper.Trim Then
            MsgBox("Warning: Hosting Report Services on an alternate SQL Server requires special configuration for linked servers in SQL")
        End If
    End Sub

    Private Sub mnuPackageErrorsAsWarnings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPackageErrorsAsWarnings.Click
        mnuPackageErrorsAsWarnings.Checked = Not mnuPackageErrorsAsWarnings.Checked
    End Sub


    Private Sub cmdTestMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTestMail.Click
        UpdateConfigFromUI(False)

        ' Stays "?" if reading the From setting fails, so the error message below still has
        ' something to show.
        Dim sHdr As String = "?"

        Try
            Dim maFrom As MailAddress
            sHdr = cfgLogic.GetCfgItemValue("MAIL.From")
            maFrom = New MailAddress(sHdr)
            Dim maTo As MailAddress = New MailAddress(cfgLogic.GetCfgItemValue("MAIL.ErrorsTo"))
            Dim message As MailMessage
            Dim sSMTPUID As String = cfgLogic.GetCfgItemValue("MAIL.SmtpUID")
            Dim sSMTPPWD As String = cfgLogic.GetCfgItemValue("MAIL.SmtpPWD")
            ' True whenever an SMTP password is configured; it only changes the wording of the
            ' message body.
            Dim bOAuth As Boolean = String.Compare(sSMTPPWD, "") <> 0

            ' This warning only informs; the test continues after the box is dismissed.
            If sSMTPUID <> sHdr Then
                MsgBox(String.Format("Warning: SMTP UID [{0}] does not exactly match 'From' [{1}]", sSMTPUID, maFrom), MsgBoxStyle.OkOnly)
            End If

            ' Disabled here and re-enabled in Finally, so a second test cannot start while this
            ' one is sending.
            cmdTestMail.Enabled = False
            StatusMsg("Sending test message...")

            message = New MailMessage(maFrom, maTo)
            ' The message goes to the configured ErrorsTo address plus a fixed support address, as
            ' the confirmation text below also says.
            message.To.Add("support@beltator.com")

            With message
                .IsBodyHtml = True
                .Subject = "Configuration Test message generated by Bradenex ICTool"
                .Body = "The receipt of this message indicates that ICTOOL was able to send mail via " & cfgLogic.GetCfgItemValue("MAIL.SmtpServer") & " to your domain. "

                ' IIf yields an empty string when no password is set, so the sentence simply ends
                ' before the period.
                .Body &= String.Format("<br><br>Please note: this test has only verified that the current interactive user can communicate with the SMTP server {0}.  ", IIf(bOAuth, "using oAuth", ""))
                .Body &= "When sfPMS (the web application) and sfATC (the service) send email, they may require authorization or configuration changes." & vbCrLf & vbCrLf

                .Body &= "<br><hr><small>This messages was sent in HTML format from " & Environment.MachineName

            End With

            ' Compared case-insensitively, so "default" is rejected too; the exception lands in
            ' the Catch below and is shown to the user.
            If String.Compare(sSMTPUID, "DEFAULT", True) = 0 Then
                Throw New ApplicationException("Default SMTP credentials are not longer supported")
            End If

            ' The decryption key and the token update callback are given to Sys before
            ' SetSMTPConfiguration, since that configuration includes the protected password.
            Dim sKey As String = cfgLogic.GetCfgItemValue("MachineDecryptionKey")
            Sys.SetXTSSecret(sKey)
            Sys.SetXTSUpdateMethod(AddressOf ExportRefreshToken)

            ' CInt throws on a non-numeric port setting, which is reported through the same Catch
            ' as any send failure.
            Sys.SetSMTPConfiguration(cfgLogic.GetCfgItemValue("MAIL.SmtpServer"), CInt(cfgLogic.GetCfgItemValue("MAIL.SmtpServerPort")), sHdr, sSMTPUID, cfgLogic.GetCfgItemValue("MAIL.SmtpPWD"))
            ' Notify returning False is turned into an exception so that every failure takes one
            ' reporting path.
            If Not Sys.Notify(message) Then Throw New ApplicationException("The SMTP server did not accept the message - see the trace log")

            StatusMsg($"Sent.  Used {cfgLogic.GetCfgItemValue("MAIL.SmtpServer")}:{cfgLogic.GetCfgItemValue("MAIL.SmtpServerPort")} as {sSMTPUID}")

            Dim sMsgBoxMsg As String = String.Format("A message has been passed to the SMTP server at {0}.", cfgLogic.GetCfgItemValue("MAIL.SmtpServer")) & vbCrLf
            sMsgBoxMsg &= String.Format("The message was sent to {0} and support@beltator.com.", maTo) & vbCrLf & vbCrLf
            sMsgBoxMsg &= "If you do not receive the message in a reasonable amount of time, check the SMTP server for the disposition of the test message." + vbCrLf + vbCrLf
            sMsgBoxMsg &= "Please note: this test has only verified that the current interactive user can communicate with the SMTP server" + vbCrLf
            sMsgBoxMsg &= "When sfPMS (the web application) and sfATC (the service) send email, they may require authorization or configuration changes." + vbCrLf + vbCrLf
            MsgBox(sMsgBoxMsg, MsgBoxStyle.OkOnly, "SMTP Test")
            LogMsg("Test message passed to SMTP")
        Catch ex As Exception
            ' The full exception text, stack trace included, goes to both the log and the message
            ' box.
            LogMsg(String.Format("Problem sending test email message from [{0}]: {1}", sHdr, ex.ToString))
            MsgBox(String.Format("Problem sending test email message from [{0}]: {1}", sHdr, ex.ToString))
        Finally
            cmdTestMail.Enabled = True
        End Try
    End Sub
    ''' <summary>
    ''' Callback given to Sys.SetXTSUpdateMethod: it hands the new token to
    ''' cfgLogic.StoreEMLOAuthToken, shows the returned text and always returns True; partnerType
    ''' and valueName are not used.
    ''' </summary>
    Private Function ExportRefreshToken(partnerType As String, valueName As String, newValue As String) As Boolean
        MsgBox(cfgLogic.StoreEMLOAuthToken(newValue), MsgBoxStyle.OkOnly, "oAuth Refresh Token")
        Return True
    End Function
    Private Sub lbSqlJob_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbSqlJob.SelectedIndexChanged
        Dim rJob As ConfigControl.SQLJobRow

        ' Rows are looked up by the text shown in the list box, so that text must match the row's
        ' ddText.
        rJob = cfgLogic.controlData.SQLJob.FindByddText(lbSqlJob.SelectedItem)
        If rJob Is Nothing OrElse rJob.IsJobNameNull Then
            lblJobInfo.Text = "<-- Select a job for information"
        Else
            lblJobInfo.Text = rJob.Description
            ' A null or "?" status means it has not been checked yet; the result is stored on the
            ' row, so later selections skip the query.
            If rJob.IsStatusNull OrElse rJob.Status = "?" Then
                ' The job name is expected to be "<JobName>-<database>", with $$SQLDBN$$ filled in
                ' by SubstituteCfgVals; a job named "Cleanup" on database "PMS" is looked up as
                ' "Cleanup-PMS" in msdb.dbo.sysjobs.
                If cfgLogic.DBRowValueExists(Nothing, "msdb.dbo.sysjobs", "[name]", cfgLogic.ConfigSupport.SubstituteCfgVals(String.Format("{0}-$$SQLDBN$$", rJob.JobName))) Then
                    rJob.Status = "OK"
                Else
                    rJob.Status = "NO"
                End If
            End If

            ' Status values used here are "OK" (found in SQL Agent), "NEW" (created in this
            ' session by mnuCreateJob_Click) and "NO" (absent).
            If rJob.Status = "OK" Then
                lblJobInfo.Text &= vbCrLf & vbCrLf & "This Job already exists and must be maintained via SQL Tools"
            End If
            If rJob.Status = "NEW" Then
                lblJobInfo.Text &= vbCrLf & vbCrLf & "This Job has been added."
            End If
            If rJob.Status = "NO" Then
                lblJobInfo.Text &= vbCrLf & vbCrLf & "This Job does not yet exist, right click to create it."
            End If
        End If
    End Sub

    Private Sub cmSQLJobs_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmSQLJobs.Popup
        Dim rJob As ConfigControl.SQLJobRow

        rJob = cfgLogic.controlData.SQLJob.FindByddText(lbSqlJob.SelectedItem)
        If rJob Is Nothing OrElse rJob.IsJobNameNull Then
            mnuCreateJob.Enabled = False
            mnuRunJob.Enabled = False
        Else
            ' Creation is offered only for jobs not yet checked or known to be missing, so
            ' existing and newly added jobs cannot be created twice.
            mnuCreateJob.Enabled = rJob.IsStatusNull OrElse rJob.Status = "NO"
            mnuRunJob.Enabled = Not rJob.IsJobNameNull
        End If
    End Sub

    Private Sub mnuCreateJob_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCreateJob.Click
        Dim rJob As ConfigControl.SQLJobRow
        Dim sfn As String, sSQL As String

        ' Disabled up front; cmSQLJobs_Popup recomputes it from the row status the next time the
        ' menu opens.
        mnuCreateJob.Enabled = False
        rJob = cfgLogic.controlData.SQLJob.FindByddText(lbSqlJob.SelectedItem)
        If rJob Is Nothing Or rJob.IsJobNameNull Then
            lblJobInfo.Text = "<-- Select a job for information..."
        Else
            'Create the job
            sfn = cfgLogic.GetInstallCDResource(rJob.FileSpec)
            If System.IO.File.Exists(sfn) Then
                LogMsg("Creating job " & sfn)
                sSQL = Strings.FileToStr(sfn)
                ' Configuration tokens in the script are filled in before it is run batch by
                ' batch.
                sSQL = cfgLogic.ConfigSupport.SubstituteCfgVals(sSQL)
                If cfgLogic.ExecuteSQLBatches(Nothing, sSQL) Then
                    LogMsg(" -- success ")
                    rJob.Status = "NEW"
                Else
                    LogMsg(" -- Failed? ")
                    ' A failed run clears the status, so the next selection queries msdb again and
                    ' the create option is offered once more if the job is absent.
                    rJob.SetStatusNull()
                End If
            Else
                MsgBox("Job script is missing - " & sfn)
                LogMsg("Job Script is missing")
            End If
        End If
    End Sub

    Private Sub mnuRunJob_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuRunJob.Click
        MsgBox("Not yet implemented - Use Enterprise Manager | SQL Agent | Jobs - right click on the job and choose Start")
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' Shows the port after the selected one; in a label "&&" displays a single "&", so 8080
        ' reads "& 8081".
        lblPort2.Text = "&& " & (NumericUpDown1.Value + 1).ToString
    End Sub
    Private Sub chkPublishCST_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPublishCST.CheckedChanged
        ' Skipped during form load so that loading saved values does not mark the package for
        ' reapplication.
        If Not FormReady Then Exit Sub
        lblCSTNotPublishedNote.Visible = Not chkPublishCST.Checked
        chkApplySolomonPackage.Checked = True
    End Sub

    ''' <summary>
    ''' Handles both ValueChanged and TextChanged of three spinners so the label tracks typed text
    ''' as well as arrow clicks.
    ''' </summary>
    Private Sub spnKB_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles spnMaxReqLen.ValueChanged, spnMaxReqLen.TextChanged, spnMaxCatFZ.ValueChanged, spnMaxCatFZ.TextChanged, spnSQLDirectKB.ValueChanged, spnSQLDirectKB.TextChanged
        Dim spn As NumericUpDown
        Dim lbl As Label
        spn = sender
        ' Picks the label paired with the spinner that raised the event; any spinner other than
        ' the first two maps to lblMaxCatFz.
        lbl = IIf(spn Is spnMaxReqLen, lblMaxMB, IIf(spn Is spnSQLDirectKB, lblSQLDirect, lblMaxCatFz))
        ' Converts kilobytes to megabytes with one decimal, so 4096 shows "KB == 4.0MB".
        lbl.Text = String.Format("KB == {0:F1}MB", Convert.ToDouble(spn.Value) / 1024)
        If spn Is spnMaxReqLen Then
            ' The request length is also shown in bytes: 4096 KB becomes 4194304.
            txtMaxReqLenBytes.Text = spn.Value * 1024
        End If
    End Sub

    Private Sub chkApplySFPackage_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkApplySFPackage.CheckedChanged
        ' Redefining full-text only applies when the package is applied, so the option is enabled
        ' only then.
        chkRedefineFTX.Enabled = chkApplySFPackage.Checked
    End Sub
    Private Sub chkRedefineFTX_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkRedefineFTX.CheckedChanged
        ' Pushed straight to the engine instead of waiting for a configuration save.
        cfgLogic.oEngine.FullTextRedefine = chkRedefineFTX.Checked
    End Sub
    Private Sub chkEnableDynamics_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnableDynamics.CheckedChanged, chkEnableXTSERP.CheckedChanged
        ' The warning shows only when both integrations are enabled together.
        lblDualNotSupported.Visible = chkEnableDynamics.Checked AndAlso chkEnableXTSERP.Checked
        ' Captions are updated before the FormReady check so they are correct after load too; the
        ' first caption depends on chkEnableXTS, which this handler does not listen to.
        chkApplySolomonPackage.Text = IIf(chkEnableXTS.Checked, "Apply XTS Support Package", IIf(chkEnableDynamics.Checked, "Apply Microsoft Dynamics SL Package", "Apply External Schema Package"))
        chkUpdSolomon.Text = IIf(chkEnableDynamics.Checked, "Update Microsoft Dynamics SL Application Files", "Microsoft Dynamics SL integration is disabled")
        If Not FormReady Then Exit Sub
        chkPublishCST.Enabled = chkEnableDynamics.Checked
        chkEmployeeSynch.Enabled = chkEnableDynamics.Checked
        chkVendorSynch.Enabled = chkEnableDynamics.Checked
        chkCustomerSynch.Enabled = chkEnableDynamics.Checked
        ' A disabled publish option is also unchecked so a hidden setting cannot stay on.
        If Not chkPublishCST.Enabled Then
            chkPublishCST.Checked = False
        End If
        chkApplySFPackage.Checked = True
    End Sub

    Private Sub chkSQLConfig_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        chkEmployeeSynch.CheckedChanged, chkVendorSynch.CheckedChanged, chkPJEmployeeSynch.CheckedChanged, chkCustomerSynch.CheckedChanged, chkSFCompliance.CheckedChanged,
        chkBFAForceOrder.CheckedChanged
        ' Any of these settings is applied by the package, so changing one marks it for
        ' reapplication once the form is ready.
        If Not FormReady Then Exit Sub
        chkApplySFPackage.Checked = True
    End Sub

    Private Sub CtiRSCompHdr_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CtiRSCompHdr.TextChanged
        If Not FormReady Then Exit Sub
        chkApplySFPackage.Checked = True
    End Sub

    Private Sub mnuCleanUpInstallBase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCleanUpInstallBase.Click
        ' An empty StateMsg means the install path passed its validation.
        If ctiCDPath.StateMsg.Length = 0 Then
            ' The manifest is looked for in the "pullupdate" subfolder; the folder name is
            ' appended directly, so the install path is expected to end with a separator.
            If Not System.IO.File.Exists(cfgLogic.GetInstallCDPath & "pullupdate\" & "manifest.xml") Then
                MessageBox.Show("Manifest file not found, Please run update to download all the files and the manifest.", "Cannot clean the Install folder", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                InstallBaseClean(True)
            End If
        Else
            MsgBox("The Install CD Path is not valid.")
        End If
    End Sub

    Public Sub InstallBaseClean(Optional ByVal showMsgBox As Boolean = False)
        ' The main form's status and progress handlers are detached while the cleanup dialog runs,
        ' so cfgLogic events during cleanup do not update this form, and they are attached again
        ' afterwards.
        RemoveHandler cfgLogic.Status, AddressOf StatusMsg
        RemoveHandler cfgLogic.Increment, AddressOf IncrementThermom

        Dim frmBaseClean As New frmInstallBaseClean(showMsgBox)
        frmBaseClean.ShowDialog(Me)
        ' Deleting files can remove the shortcut, so the shortcut is checked only when something
        ' was actually deleted.
        If frmBaseClean.DeletedFilecount > 0 Then
            RecreateDesktopShortcutIfNeeded()
        End If

        AddHandler cfgLogic.Status, AddressOf StatusMsg
        AddHandler cfgLogic.Increment, AddressOf IncrementThermom
    End Sub

    ''' <summary>
    ''' Determines if the shortcut is old or deleted and recreates the shortcut
    ''' </summary>
    ''' <returns>Returns true if a new shorcut was created</returns>
    ''' <remarks></remarks>
    Private Function RecreateDesktopShortcutIfNeeded() As Boolean
        ' DefaultShortcutFN(False) selects the common (all-users) desktop, True the current user's.
        Dim sfnCommonDesktop As String = DefaultShortcutFN(False)
        ' Both locations are checked because mnuCreateShortcut_Click may have fallen back to the
        ' user desktop.
        Dim sfnUserDesktop As String = DefaultShortcutFN(True)
        Dim bRecreateLink As Boolean = False
        Dim fileInfoDestop As FileInfo
        'Determine if the shortcut exists
        bRecreateLink = Not File.Exists(sfnCommonDesktop) AndAlso Not File.Exists(sfnUserDesktop)
        If Not bRecreateLink Then
            'Compare the filesize to the currect shortcut filesize
            ' if the filesize is more than the default plus the extra text, recreate the shortcut
            If (System.IO.File.Exists(sfnCommonDesktop)) Then
                fileInfoDestop = New System.IO.FileInfo(sfnCommonDesktop)
            Else
                fileInfoDestop = New System.IO.FileInfo(sfnUserDesktop)
            End If
            ' The common-desktop file is measured when it exists, otherwise the user one; a file
            ' over 2050 bytes is treated as out of date and recreated.
            bRecreateLink = fileInfoDestop.Length > 2050
        End If

        ' Creation tries the common desktop first and falls back to the user desktop; the return
        ' reports that recreation was attempted, not whether CreateShortcut succeeded.
        If bRecreateLink Then
            If Not CreateShortcut(sfnCommonDesktop) Then
                CreateShortcut(sfnUserDesktop)
            End If
        End If

        Return bRecreateLink
    End Function

    ''' <summary>
    ''' Gets the Default Path for the ictool shortcut. Checks to see if forUser or All Users and returns the path of the shortcut.
    ''' </summary>
    ''' <param name="forUser">If true, uses the current users Desktop directory. If False, uses the All Users directory</param>
    ''' <returns>String value of the path to the shorcut for the directory specified</returns>
    ''' <remarks></remarks>
    Private Function DefaultShortcutFN(ByVal forUser As Boolean) As String
        Dim sShortcutFN As String
        If forUser Then
            sShortcutFN = Strings.AddBS(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory))
        Else
            sShortcutFN = Strings.AddBS(Environment.GetFolderPath(Environment.SpecialFolder.CommonDesktopDirectory))
        End If
        ' Both desktops use the same file name, so every caller checks exactly two candidate
        ' paths.
        sShortcutFN &= "Bradenex Configuration Tool.lnk"
        Return sShortcutFN
    End Function

    Private Sub mnuCreateShortcut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCreateShortcut.Click
        Dim sfn As String
        If MsgBox("Create a desktop shortcut to open this tool?", MsgBoxStyle.OkCancel, "Create Shortcut") = MsgBoxResult.Ok Then
            'Try All Users first and then if that is not successful try just the current user
            sfn = DefaultShortcutFN(False)
            ' CreateShortcut's False result, for example when the common desktop cannot be
            ' written, triggers the per-user fallback.
            If Not CreateShortcut(sfn) Then
                sfn = DefaultShortcutFN(True)
                CreateShortcut(sfn)
            End If
        End If
    End Sub

    Private Sub cboVSPDMode_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If cboVSPDMode.Text = "Standard" Then
            ' VB string literals have no escape sequences, so "\n" is replaced by vbCrLf by hand;
            ' the warning is skipped while the form loads.
            If FormReady Then MsgBox("Warning: Standard page View State should only be used for testing and trouble shooting.\nPerformance and security issues are significant.".Replace("\n", vbCrLf), MsgBoxStyle.OkOnly, "Bradenex Configuration Warning")
        Else
        End If
    End Sub

    Private Sub vsPath_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ctiItem As CfgTextItem
        ctiItem = sender
        Dim sPath As String
        sPath = ctiItem.Value
        Dim sPathOnly As String = Strings.JustPath(sPath)
        ' The directory part must exist and the full value must end with a backslash; a missing
        ' directory is reported before the backslash rule.
        If Directory.Exists(sPathOnly) Then
            If sPath.EndsWith("\") Then
                ctiItem.StateMsg = ""
            Else
                ctiItem.StateMsg = "Must end with a backslash"
            End If
        Else
            ctiItem.StateMsg = "Path does not exist!"
        End If
    End Sub

    Private Sub mnuDocDoctor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDocDoctor.Click
        Dim o As New frmDocDoctor
        o.Show()
    End Sub

    Private Sub tpPOP_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles tpPOP.Enter
        ' Inbound mail depends on outbound mail, so entering this tab without it sends the user
        ' back to the routing tab.
        If Not chkATCSend.Checked Then
            MsgBox("The inbound email feature requires outbound email")
            tcATC.SelectTab(tpRoute)
        End If
    End Sub

    Private Sub ctiPWRX_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles ctiPWRX.Leave
        If Not FormReady Then Exit Sub

        Dim ictiPWRX As CfgTextItem
        Dim rxTest As System.Text.RegularExpressions.Regex
        Dim sMsg As String

        ictiPWRX = sender

        Try
            ' Building the Regex is the syntax check: an invalid pattern such as "([a-z" throws,
            ' and its message becomes the item's state message.
            rxTest = New System.Text.RegularExpressions.Regex(ictiPWRX.Value)
            ' A pattern that compiles is still rejected if it contains <, >, % or &; this exit
            ' also skips the status message below.
            If ictiPWRX.Value.IndexOfAny(New Char() {"<"c, ">"c, "%"c, "&"c}) >= 0 Then
                sMsg = "Contains an invalid special character."
                ictiPWRX.StateMsg = sMsg
                Exit Sub
            Else
                ictiPWRX.StateMsg = String.Empty
            End If
        Catch ex As Exception
            sMsg = ex.Message
            ictiPWRX.StateMsg = sMsg
        End Try

        '----------------------------------------------------------------------------------------------
        StatusMsg("Proceed...")
    End Sub

    Private Sub ctiPWTester_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles ctiPWTester.Leave
        If Not FormReady Then Exit Sub

        Dim ictiPWTest As CfgTextItem
        Dim sMsg As String

        ictiPWTest = sender

        ' An empty test value clears any earlier message rather than testing nothing.
        If ictiPWTest.Value.Length = 0 Then
            ictiPWTest.StateMsg = String.Empty
            Exit Sub
        End If

        Try
            Dim sTestAgainst As String = ctiPWRX.Value

            ' With no custom pattern, a built-in one is used: at least one digit and one letter, 4
            ' to 32 characters from letters, digits and the listed punctuation, so "abc1" passes
            ' and "abcd" fails.
            If sTestAgainst.Trim.Length = 0 Then
                sTestAgainst = "^(?=.*[0-9]+.*)(?=.*[a-zA-Z]+.*)[-0-9a-zA-Z@#!=&/,`~%\$\?\^\*\(\)\+\.]{4,32}$"
            End If
            ' The pattern passed here is never blank, so CheckCustomPWRegex always runs its match.
            sMsg = CheckCustomPWRegex(sTestAgainst, ictiPWTest.Value)
            ictiPWTest.StateMsg = sMsg

        Catch ex As Exception
            sMsg = ex.Message
            ictiPWTest.StateMsg = sMsg
        End Try

        '----------------------------------------------------------------------------------------------
        StatusMsg("Proceed...")

    End Sub

    ''' <summary>
    ''' Returns an empty string when the value passes both the given pattern and the shared sfPWTest
    ''' pattern, a message when it fails either, or the exception message when the pattern is
    ''' invalid; a blank pattern returns an empty string without testing.
    ''' </summary>
    Public Shared Function CheckCustomPWRegex(customPWRX As String, testAgainst As String) As String
        Dim sMsg As String

        If customPWRX.Trim.Length = 0 Then
            Return String.Empty
        End If

        Try
            Dim rxTest As New System.Text.RegularExpressions.Regex(customPWRX)
            If rxTest.IsMatch(testAgainst) Then
                ' Passing the custom pattern is not enough; the value must also match sfPWTest.
                If sfPWTest.IsMatch(testAgainst) Then
                    sMsg = String.Empty
                Else
                    sMsg = "Passes custom test, but does not pass Bradenex's internal requirements"
                End If
            Else
                sMsg = "Does not pass"
            End If
        Catch ex As Exception
            sMsg = ex.Message
        End Try
        Return sMsg
    End Function
    Private Sub rbAsGroup_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbAsGroup.CheckedChanged
        ' The engine takes 350 for the group option and 0 for the supplemental one; the value is
        ' passed through as is.
        cfgLogic.oEngine.AltCSTSequence = 350
    End Sub

    Private Sub rbAsSupplimental_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbAsSupplimental.CheckedChanged
        cfgLogic.oEngine.AltCSTSequence = 0
    End Sub

    Private Sub ctijVueHost_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs)
        With ctijVueHost
            ' Case-insensitive, with or without a trailing slash: "host/JVue/" is flagged; only a
            ' message is set and validation is not cancelled.
            If .Value.ToLower.EndsWith("jvue") OrElse .Value.ToLower.EndsWith("jvue/") Then
                .StateMsg = "Should not end with jvue!"
            Else
                .StateMsg = ""
            End If
        End With
    End Sub

    Private Sub btnSelectCST_Click(sender As Object, e As EventArgs) Handles btnSelectCST.Click
        Dim frmSelCST As New frmSelectCST()
        frmSelCST.ShowDialog()

        ' Ticked whatever the dialog returned, so the package is reapplied after any visit to the
        ' selection dialog.
        chkApplySolomonPackage.Checked = True
    End Sub

    Private Sub btnCreateDB_Click(sender As System.Object, e As System.EventArgs) Handles cmdCreateArchiveDB.Click

        Dim sSQL As String = String.Empty
        Dim sfn As String
        Dim sResult As String = String.Empty
        Dim DBN As String = txtNewArchiveDBN.Text.Trim()
        Dim oconn As SqlConnection
        Dim oCmd As SqlCommand
        Dim bSuccess As Boolean

        ' Names containing a space, hyphen, apostrophe or "]" are refused, since the name is
        ' pasted into SQL text; "Arch-2" is rejected.
        If DBN.IndexOfAny(New Char() {" "c, "-"c, "'"c, "]"c}) >= 0 Then
            MsgBox("Specified DBN contains prohibited character(s) ")
            cmdCreateArchiveDB.Enabled = False
            Call Fill_Grid()
            Exit Sub
        End If
        cmdCreateArchiveDB.Enabled = False
        sfn = cfgLogic.GetInstallCDResourcePath & "Create_sfdocsys.sql"
        sResult = "Using script: " & sfn & vbCrLf
        oconn = cfgLogic.ConnectToSql("SQLSERVER")
        ' A failed connection leaves the create button disabled and returns before the Try, so
        ' there is no connection to close.
        If oconn Is Nothing Then
            sResult &= "Could not connect to server"
            MsgBox(sResult)
            Exit Sub
        End If
        Try

        oCmd = New SqlClient.SqlCommand(sSQL, oconn)

        bSuccess = True
        ' DB_ID yields NULL for an unknown database, which ISNULL turns into 0, so any result
        ' above 0 means the name is taken.
        sSQL = "SELECT ISNULL(DB_ID('$$DBN$$'),0) "
        Dim sExistsSQL As String = sSQL.Replace("$$DBN$$", txtNewArchiveDBN.Text)
        oCmd.CommandText = sExistsSQL
        If oCmd.ExecuteScalar > 0 Then
            MsgBox("DB Already exists")
            bSuccess = True
            txtNewArchiveDBN.Text = ""
            cmdCreateArchiveDB.Enabled = False
            Call Fill_Grid()
            Exit Sub
        End If

        'Set up parameter for file path

        Dim oFilepaths As New frmDBPaths
        sSQL = Strings.FileToStr(sfn)
        oFilepaths.DBN = txtNewArchiveDBN.Text
        ' The paths dialog supplies the three file names used for the $$MDF$$, $$NDF$$ and $$LDF$$
        ' tokens, in that order.
        If oFilepaths.ShowDialog() = DialogResult.Cancel Then
            sResult &= "Create canceled"
            Exit Sub
        End If

        StatusMsg("Creating DB")
        ' $$SQLDBN$$ is replaced with the new name before SubstituteCfgVals runs, so in this
        ' script the token names the new database; in OtherDBsql below it is left for
        ' SubstituteCfgVals.
        sSQL = sSQL.Replace("$$SQLDBN$$", txtNewArchiveDBN.Text)
        sSQL = cfgLogic.ConfigSupport.SubstituteCfgVals(sSQL)
        sSQL = sSQL.Replace("$$MDF$$", oFilepaths.FN(0))
        sSQL = sSQL.Replace("$$NDF$$", oFilepaths.FN(1))
        sSQL = sSQL.Replace("$$LDF$$", oFilepaths.FN(2))

        oCmd.CommandText = sSQL
        ' Allows up to 300 seconds per command, since creating the database files can be slow.
        oCmd.CommandTimeout = 300

        bSuccess = cfgLogic.ExecuteSQLBatches(oCmd, sSQL)

        'Check to see the DB is successfully created
        'Execute the Archive Table Export script only when DB is created.

        oCmd.CommandText = sExistsSQL
        ' Existence is checked again rather than trusting the batch result, and the archive tables
        ' are only built once the database is there.
        If Not oCmd.ExecuteScalar > 0 Then
            MsgBox("DB Create Failed -- check log")
            Call Fill_Grid()
            Exit Sub
        End If

        Dim sArchiveTbl As String
        Dim sArchiveSQL As String = String.Empty
        Dim other_DB As String
        StatusMsg("Configuring DB")
        ' CfgSQL runs only if the create batches succeeded, since AndAlso short-circuits.
        bSuccess = bSuccess AndAlso cfgLogic.CfgSQL(sResult)
        sArchiveTbl = cfgLogic.GetInstallCDResourcePath & "Create_ArchiveTable.sql"
        sArchiveSQL = "Using script: " & sArchiveTbl & vbCrLf

        sSQL = "SELECT ISNULL(DB_ID('$$DBN$$'),0) "
        Dim oFilepaths1 As New frmDBPaths
        sArchiveSQL = Strings.FileToStr(sArchiveTbl)

        'Adding date and DBN parameters to create table
        oCmd.Parameters.Add("@Date", SqlDbType.DateTime)
        oFilepaths1.DBN = txtNewArchiveDBN.Text
        oCmd.CommandText = sSQL.Replace("$$DBN$$", txtNewArchiveDBN.Text)
        sArchiveSQL = sArchiveSQL.Replace("$$NEWDBN$$", txtNewArchiveDBN.Text)
        sArchiveSQL = cfgLogic.ConfigSupport.SubstituteCfgVals(sArchiveSQL)
        ' DateValue drops the time, so @Date carries today's date at midnight.
        oCmd.Parameters("@Date").Value = DateValue(Date.Now)
        ' Use relative path to other DB to determine last DB Name
        Dim OtherDBsql As String
        ' Finds the most recently created archive database, other than the new one, that is
        ' writable and online (state 0); the WHERE test on the joined columns also drops archive
        ' rows with no matching database.
        OtherDBsql = "USE [$$SQLDBN$$]; SELECT adb.ArchiveDBN FROM dbo.xsfArchiveDB adb " &
                " LEFT OUTER JOIN master.sys.databases db ON db.name = adb.ArchiveDBN " &
                " WHERE(db.is_read_only = 0 And state = 0) " &
                " and adb.ArchiveDBN <> '$$NEWDBN$$' " & "ORDER BY Created Desc "
        OtherDBsql = OtherDBsql.Replace("$$NEWDBN$$", txtNewArchiveDBN.Text)
        OtherDBsql = cfgLogic.ConfigSupport.SubstituteCfgVals(OtherDBsql)
        oCmd.CommandText = OtherDBsql
        ' ExecuteScalar returns the first column of the first row, or Nothing when no row
        ' qualifies.
        other_DB = oCmd.ExecuteScalar()

        oCmd.Parameters.Add("@db", SqlDbType.VarChar)
        ' With no earlier archive, @db is sent as NULL for the script to handle.
        If other_DB IsNot Nothing Then
            oCmd.Parameters("@db").Value = other_DB
        Else
            oCmd.Parameters("@db").Value = DBNull.Value
        End If

        ''Executing Archive export script to newly created Archive DB 
        oCmd.CommandText = sArchiveSQL
        oCmd.CommandTimeout = 300
        bSuccess = cfgLogic.ExecuteSQLBatches(oCmd, sArchiveSQL)
        Finally
            ' Runs on every exit from the Try, including the early returns for an existing name, a
            ' cancelled dialog and a failed create.
            oconn.Close()
        End Try
        ' Reached only when the whole sequence ran; the early returns above skip the ownership
        ' reminder.
        txtNewArchiveDBN.Text = ""
        cmdCreateArchiveDB.Enabled = False
        Call Fill_Grid()
        MsgBox("NOTE: Please review DB ownership - the new DB *must* be owned by the same SQL SID (login/user) as the Primary Bradenex DB", MsgBoxStyle.OkOnly, "Archive Ownership Chain")
    End Sub
End Class
