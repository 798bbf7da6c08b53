Imports System.IO
Imports System.Data.SqlClient

' The handlers of the menu items, buttons and fields that had none.
Partial Public Class frmMain

    ''' <summary>
    ''' Tools | BradenexICTool SQL PW...: a new password (empty keeps the stored one) is stored
    ''' encrypted in the configuration and set on the BradenexICTool login of the SQL Server.
    ''' </summary>
    Private Sub mnuICToolSQLPW_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem12.Click
        Dim newPW As String = InputBox("New password of the BradenexICTool SQL login (leave empty to keep the stored one):", "BradenexICTool SQL PW")
        If newPW.Length > 0 Then cfgLogic.SetBradenexPWD(BradenexPwdType.ICTOOL, newPW)
        AutoUpdateConfigFromUI()
        Dim conn As SqlConnection = cfgLogic.ConnectToSql("SQLSERVER")
        If conn Is Nothing Then
            MsgBox("Could not connect to " & cfgLogic.GetCfgItemValue("SQLSERVER") & ": the BradenexICTool login was not updated.")
            Return
        End If
        Try
            cfgLogic.SetupICToolCredentials(New SqlCommand(String.Empty, conn))
            StatusMsg("@: BradenexICTool login updated on " & cfgLogic.GetCfgItemValue("SQLSERVER"))
        Catch ex As Exception
            LogMsg("BradenexICTool login not updated: " & ex.ToString)
            MsgBox("The BradenexICTool login was not updated: " & ex.Message)
        Finally
            conn.Close()
        End Try
    End Sub

    Private Sub CleanASPNetTemp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem13.Click, cmdCleanIISTempFiles.Click
        StatusMsg(cfgLogic.CleanupASPNetTempFiles())
    End Sub

    ''' <summary>
    ''' Tools | Request License Now..: writes what identifies this site and server to the file
    ''' chosen, to be sent with the request. It holds no key.
    ''' </summary>
    Private Sub mnuRequestLicense_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem14.Click
        UpdateConfigFromUI(False)
        If SaveFileDialog_License.ShowDialog(Me) <> DialogResult.OK Then Return
        Dim request As New Text.StringBuilder
        request.AppendLine("[sfPMS license request]")
        request.AppendLine("SiteID=" & cfgLogic.GetCfgItemValue("SiteID"))
        request.AppendLine("Deployment=" & cfgLogic.GetCfgItemValue("DeploymentName"))
        request.AppendLine("Site=" & cfgLogic.GetCfgItemValue("HOSTNAME") & "/" & cfgLogic.GetCfgItemValue("sfPMSAppRoot"))
        request.AppendLine("Server=" & Environment.MachineName)
        request.AppendLine("Version=" & cfgLogic.LocalVersionNow)
        request.AppendLine("Requested=" & Now.ToString("s"))
        File.WriteAllText(SaveFileDialog_License.FileName, request.ToString)
        StatusMsg("@: License request written to " & SaveFileDialog_License.FileName)
    End Sub

    ''' <summary>sfATC publishes the updates it pulls, so publishing turns pulling on.</summary>
    Private Sub chkPublishUpdates_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkPublishUpdates.CheckedChanged
        If chkPublishUpdates.Checked Then chkATCPulls.Checked = True
    End Sub

    ''' <summary>The default sender of sfATC's mail is the Mail From of the SMTP tab.</summary>
    Private Sub cmdDefaultFrom_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdDefaultFrom.Click
        CfgATCMailAddr.Value = ctiMailFrom.Value
    End Sub

    Private Sub cmdESignTest_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdESignTest.Click
        txtEsignAPIURL.Text = "https://demo.docusign.net/restapi"
        txtEsignoAuthPath.Text = "account-d.docusign.com"
    End Sub

    Private Sub cmdESignProduction_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdESignProduction.Click
        txtEsignAPIURL.Text = "https://www.docusign.net/restapi"
        txtEsignoAuthPath.Text = "account.docusign.com"
    End Sub

    ''' <summary>Lists the items the report server holds under the site's base folder.</summary>
    Private Sub cmdListRSItems_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdListRSItems.Click
        UpdateConfigFromUI(False)
        Dim srs As WebRS.ReportingService2005 = Nothing
        Dim baseFolder As String = "/" & cfgLogic.GetCfgItemValue("RSBaseFolder")
        Try
            srs = cfgLogic.GetRSConnection
            Dim items() As WebRS.CatalogItem = srs.ListChildren(baseFolder, True)
            Dim listing As String = String.Join(vbCrLf, items.Select(Function(i) i.Type & vbTab & i.Path))
            LogMsg(String.Format("RS items under {0}:{1}{2}", baseFolder, vbCrLf, listing))
            MsgBox(String.Format("{0} items under {1}{2}{2}{3}", items.Length, baseFolder, vbCrLf, listing), MsgBoxStyle.OkOnly, "List Reports")
        Catch ex As Exception
            Dim rsName As String = If(srs Is Nothing, cfgLogic.GetCfgItemValue("SQLRSSERVER"), srs.Url)
            LogMsg(String.Format("RS {0} Error {1}", rsName, ex))
            MsgBox("Could not list the reports of " & rsName & ": " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the value encrypted with the machine key under the item name given; its obf. entry
    ''' names that key, as for the other encrypted items.
    ''' </summary>
    Private Sub cmdStoreEncrypted_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdStoreEncrypted.Click
        Dim itemName As String = txtEncryptID.Text.Trim
        If itemName.Length = 0 Then Return
        cfgLogic.SetCfgItemValue("obf." & itemName, "=MachineDecryptionKey")
        cfgLogic.SetCfgItemValue(itemName, UtilityToolkit.Strings.Encrypt(txtEncryptWhat.Text, cfgLogic.GetCfgItemValue("MachineDecryptionKey")))
        txtEncryptWhat.Clear()
        AutoUpdateConfigFromUI()
        StatusMsg("@: Stored encrypted value of " & itemName)
    End Sub

    ''' <summary>The SMTP login is expected to be the Mail From address (as the mail test warns).</summary>
    Private Sub MailIdentity_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ctiMailFrom.TextChanged, ctsSMTPUI.TextChanged
        If ctsSMTPUI.Value.Length = 0 OrElse ctsSMTPUI.Value = ctiMailFrom.Value Then
            ctsSMTPUI.StateMsg = String.Empty
        Else
            ctsSMTPUI.StateMsg = "Warning: SMTP User does not match Mail From"
        End If
    End Sub

End Class
