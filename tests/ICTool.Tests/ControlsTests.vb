Imports System.IO
Imports netDumbster.smtp

' The controls that had no handler, the mail test, the install base clean and the desktop
' shortcut, run from the started program.
Public Class ControlsTests

    <Fact>
    Public Sub FormerlyDeadControlsDoTheirJob()
        Dim site As New TestSite()
        site.NameInRegistry()
        Dim frm = TestSite.Start()
        Try
            TestSite.Ctl(Of CfgTextItem)(frm, "ctiMailFrom").Value = "site@example.test"
            TestSite.Click(frm, "cmdDefaultFrom")
            Assert.Equal("site@example.test", TestSite.Ctl(Of CfgTextItem)(frm, "CfgATCMailAddr").Value)
            TestSite.Ctl(Of CfgTextItem)(frm, "ctsSMTPUI").Value = "other@example.test"
            Assert.StartsWith("Warning:", TestSite.Ctl(Of CfgTextItem)(frm, "ctsSMTPUI").StateMsg)
            TestSite.Click(frm, "cmdESignTest")
            Assert.Contains("demo", TestSite.Ctl(Of TextBox)(frm, "txtEsignAPIURL").Text)
            TestSite.Ctl(Of CheckBox)(frm, "chkPublishUpdates").Checked = False
            TestSite.Ctl(Of CheckBox)(frm, "chkATCPulls").Checked = False
            TestSite.Ctl(Of CheckBox)(frm, "chkPublishUpdates").Checked = True
            Assert.True(TestSite.Ctl(Of CheckBox)(frm, "chkATCPulls").Checked)
            TestSite.Ctl(Of TextBox)(frm, "txtEncryptID").Text = "Partner.Secret"
            TestSite.Ctl(Of TextBox)(frm, "txtEncryptWhat").Text = "s3cret"
            TestSite.Click(frm, "cmdStoreEncrypted")
            Assert.Equal("s3cret", UtilityToolkit.Strings.Decrypt(cfgLogic.GetCfgItemValue("Partner.Secret"), cfgLogic.GetCfgItemValue("MachineDecryptionKey")))
            Assert.Equal("=MachineDecryptionKey", cfgLogic.GetCfgItemValue("obf.Partner.Secret"))
        Finally
            TestSite.Close(frm)
        End Try
    End Sub

    ' SQL RS tab: testing credentials puts the cursor back after a missing password, and a user
    ' given without a domain is tried on the report server as is.
    <Fact>
    Public Sub TestRSCredentialsTakesAUserWithoutDomain()
        Dim site As New TestSite("SQLRSSERVER=127.0.0.1:1")
        site.NameInRegistry()
        Dim frm = TestSite.Start()
        Try
            TestSite.Click(frm, "cmdTestRSCredentials")
            Assert.Equal(Cursors.Default, frm.Cursor)
            TestSite.Ctl(Of CfgTextItem)(frm, "ctiRSUser").Value = "svc"
            TestSite.Ctl(Of TextBox)(frm, "txtRSPW").Text = "pw"
            Using TestSite.AnswerDialogs()
                TestSite.Click(frm, "cmdTestRSCredentials")
            End Using
            Assert.Equal(Cursors.Default, frm.Cursor)
        Finally
            TestSite.Close(frm)
        End Try
        Assert.Contains("Testing RS Authentication using /svc to http://127.0.0.1:1/", File.ReadAllText(Path.ChangeExtension(site.ConfigFile, "log")))
    End Sub

    ' File|Create Desktop Shortcut saves the shortcut through the WScript.Shell replacement. Under
    ' Mono the all-users desktop is "", so it lands at TestSite.ShortcutFile; Close removes it.
    <Fact>
    Public Sub CreateDesktopShortcutWritesTheLinkToSfLogo()
        Dim site As New TestSite()
        site.NameInRegistry()
        Dim frm = TestSite.Start()
        Dim shown As New List(Of String)
        Try
            Using TestSite.AnswerDialogs(Sub(dlg) shown.Add(dlg.Text))
                TestSite.MenuItem(frm, "File|Create Desktop Shortcut").PerformClick()
            End Using
            Dim lines = File.ReadAllLines(TestSite.ShortcutFile)
            Assert.Contains("TargetPath=" & UtilityToolkit.Strings.AddBS(Application.StartupPath) & "sfLogo.exe", lines)
            Assert.Contains("WorkingDirectory=" & Application.StartupPath, lines)
            Assert.NotEmpty(shown)
            Assert.All(shown, Sub(caption) Assert.Equal("Create Shortcut", caption)) ' no "Unable to create" message
        Finally
            TestSite.Close(frm)
        End Try
    End Sub

    ' The test mail reaches the SMTP server named in the MAIL settings; a server that does not
    ' answer is reported as a problem, not as sent.
    <Fact>
    Public Sub TestMailArrivesOrItsFailureIsReported()
        Dim port As Integer = New Random().Next(21000, 39000)
        Dim site As New TestSite("MAIL.From=site@example.test;MAIL.ErrorsTo=admin@example.test;MAIL.SmtpUID=site@example.test;" &
                                 "MAIL.SmtpServer=127.0.0.1;MAIL.SmtpServerPort=" & port)
        site.NameInRegistry()
        Dim frm = TestSite.Start()
        Try
            Using answers = TestSite.AnswerDialogs()
                Using server = SimpleSmtpServer.Start(port)
                    TestSite.Click(frm, "cmdTestMail")
                    Assert.Equal(1, server.ReceivedEmailCount)
                    Assert.Equal("site@example.test", server.ReceivedEmail(0).FromAddress.ToString())
                End Using
                TestSite.Click(frm, "cmdTestMail")
            End Using
        Finally
            TestSite.Close(frm)
        End Try
        Dim log = File.ReadAllText(Path.ChangeExtension(site.ConfigFile, "log"))
        Assert.Contains("Test message passed to SMTP", log)
        Assert.Contains("Problem sending test email message", log)
    End Sub

    ' Install base clean: files the manifest does not list go (silently in a publish folder, through
    ' frmRemoveFile otherwise); listed files (named with "\" or "/"), the manifest and
    ' site_wrapup.sql stay; a double-clicked line is kept; the summary counts only the files deleted.
    <Fact>
    Public Sub InstallBaseCleanRemovesWhatTheManifestDoesNotList()
        Dim site As New TestSite()
        Dim cd = site.InstallPath
        Dim files = {"sfpms/keep.dll", "sfpms/old.dll", "sfpms/_ref/kept.dll", "sfpms/dashboard/app.publish/Application Files/_v/kept.deploy", "sfpms/dashboard/app.publish/Application Files/v1/old.deploy", "cfgTool/data/site_wrapup.sql", "sfpms/docs/notes.txt"}
        For Each f In files
            Directory.CreateDirectory(Path.GetDirectoryName(cd & f))
            File.WriteAllText(cd & f, f)
        Next
        Dim manifest As New Bradenex.SWSClient.SWS.SUData
        For Each f In {"sfpms\keep.dll", "cfgTool\data\control.xml", "cfgTool\data\wrapup.sql", "sfpms/docs/notes.txt"}
            manifest.fileInfo.AddfileInfoRow(f, 0, "", False, Now, Now, "")
        Next
        Directory.CreateDirectory(cd & "pullupdate")
        manifest.WriteXml(cd & "pullupdate/manifest.xml")
        File.SetLastWriteTime(cd & "pullupdate/manifest.xml", Now.AddDays(-1)) ' today's manifest would clean at start
        site.NameInRegistry()
        Dim frm = TestSite.Start()
        Dim kept As String = Nothing, keepError As Exception = Nothing
        Try
            ' The last line (sfpms/_ref/kept.dll: files come before subfolders) is double-clicked.
            Using TestSite.AnswerDialogs(Sub(dlg)
                                             If Not TypeOf dlg Is frmRemoveFile OrElse kept IsNot Nothing Then Return
                                             Dim list = TestSite.Ctl(Of ListBox)(dlg, "LstFile")
                                             list.SelectedIndex = list.Items.Count - 1
                                             kept = CStr(list.SelectedItem)
                                             Try
                                                 GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list, {EventArgs.Empty})
                                             Catch ex As Exception
                                                 keepError = ex
                                             End Try
                                         End Sub)
                TestSite.MenuItem(frm, "Tools|Clean Install Base").PerformClick()
            End Using
        Finally
            TestSite.Close(frm)
        End Try
        Assert.Null(keepError)
        Assert.True(File.Exists(cd & "sfpms/keep.dll"))
        Assert.True(File.Exists(cd & "sfpms/docs/notes.txt"))
        Assert.True(File.Exists(cd & "cfgTool/data/site_wrapup.sql"))
        Assert.True(File.Exists(cd & "pullupdate/manifest.xml"))
        Assert.False(File.Exists(cd & "sfpms/old.dll"))
        Assert.False(Directory.Exists(cd & "sfpms/dashboard/app.publish/Application Files/v1"))
        Assert.True(File.Exists(cd & "sfpms/_ref/kept.dll")) ' RemoveFile keeps "/_" paths: not counted
        Assert.True(File.Exists(cd & "sfpms/dashboard/app.publish/Application Files/_v/kept.deploy"))
        Dim log = File.ReadAllText(Path.ChangeExtension(site.ConfigFile, "log"))
        Assert.Contains("2 files deleted", log)
        Assert.EndsWith("kept.dll", kept)
        Assert.DoesNotContain("Deleted file " & kept, log)
    End Sub

End Class
