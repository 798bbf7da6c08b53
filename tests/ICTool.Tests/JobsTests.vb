Imports System.IO

' Jobs of the running program that need no missing host.
Public Class JobsTests

    ' Welcome: the manifest comes from the SiteUpdateService replacement named by SWSURL; the
    ' release picker stores the list it picks and the Welcome tab then shows that list's manifest.
    <Fact>
    Public Sub WelcomeShowsTheManifestOfThePickedReleaseList()
        Dim root = AppDomain.CurrentDomain.BaseDirectory
        While Not File.Exists(Path.Combine(root, "Backend.sln"))
            root = Path.GetDirectoryName(root.TrimEnd("/"c))
        End While
        Process.Start(New ProcessStartInfo("sh", Path.Combine(root, "stubs", "start-servers.sh")) With {.UseShellExecute = False}).WaitForExit()
        Dim site As New TestSite()
        site.NameInRegistry()
        Using reg = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\Bradenex\sfPMSiConfig")
            reg.SetValue("ManifestID", "Sample")
            reg.SetValue("ManifestListID", "Public2012")
        End Using
        Bradenex.SWSClient.SWSClient.FlushManifestInfo()
        Dim frm = TestSite.Start()
        Try
            Dim versions = TestSite.Ctl(Of ListBox)(frm, "lbxVersions")
            Dim until = Now.AddSeconds(30)
            While versions.Items.Count = 0 AndAlso Now < until
                TestSite.Pump(0.2)
            End While
            Assert.Equal(">> Sample", TestSite.Ctl(Of Label)(frm, "lblManifestName").Text)
            Assert.Equal("Latest Version: " & vbTab, versions.Items(0)) ' listed, with no versioned file
            TestSite.Ctl(Of ComboBox)(frm, "cboManifestPick").SelectedValue = "Preview" ' a list without Sample
            TestSite.Pump(3)
            Assert.Equal("Latest Version: " & vbTab & "information not available", versions.Items(0))
            Using reg = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Bradenex\sfPMSiConfig")
                Assert.Equal("Preview", reg.GetValue("ManifestListID"))
            End Using
        Finally
            TestSite.Close(frm)
            Using reg = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\Bradenex\sfPMSiConfig")
                reg.DeleteValue("ManifestID", False)
                reg.DeleteValue("ManifestListID", False)
            End Using
            Bradenex.SWSClient.SWSClient.ManifestListID = "Public2012"
            Bradenex.SWSClient.SWSClient.FlushManifestInfo()
        End Try
    End Sub

    ''' <summary>Leaves the control, as a user tabbing on does.</summary>
    Private Shared Sub Leave(ByVal c As Control, ByVal value As String)
        CType(c, CfgTextItem).Value = value
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ' Servers tab: the install path must hold PullUpdate, host names must resolve, and a config
    ' path must hold the file the program writes there (WEB.CONFIG, as publish names it).
    <Fact>
    Public Sub ServersTabChecksPathsAndHostNames()
        Dim site As New TestSite()
        Dim web = site.Root & "/web\"
        Directory.CreateDirectory(web)
        site.NameInRegistry()
        Dim frm = TestSite.Start()
        Try
            Dim cd = TestSite.Ctl(Of CfgTextItem)(frm, "ctiCDPath")
            Leave(cd, site.InstallPath)
            Assert.Equal("", cd.StateMsg)
            Leave(cd, site.Root)
            Assert.Equal("This path is not valid.", cd.StateMsg)
            Dim smtp = TestSite.Ctl(Of CfgTextItem)(frm, "ctiSMPT")
            Leave(smtp, "localhost:25")
            Assert.Equal("", smtp.StateMsg)
            Leave(smtp, "nohost.invalid")
            Assert.Equal("DNS lookup failed", smtp.StateMsg)
            Dim webPath = TestSite.Ctl(Of CfgTextItem)(frm, "ctiWebConfigPath")
            webPath.Value = web
            Assert.StartsWith("Warning: file not found", webPath.StateMsg)
            File.WriteAllText(web & "WEB.CONFIG", "")
            webPath.Value = ""
            webPath.Value = web
            Assert.Equal("", webPath.StateMsg)
        Finally
            TestSite.Close(frm)
        End Try
    End Sub

    ' sfATC tab: entering it lists the sites' TaskConfig@<host>.xml files; the spinners write
    ' minutes and minutes set the spinners.
    <Fact>
    Public Sub AtcTabListsSitesAndKeepsTheScheduleInMinutes()
        Dim atc = Path.Combine(Path.GetTempPath(), "ictool-atc-" & Guid.NewGuid.ToString("N")) & "\"
        Directory.CreateDirectory(atc)
        File.WriteAllText(atc & "TaskConfig.XML", "")
        File.WriteAllText(atc & "TaskConfig@web1.xml", "")
        Dim site As New TestSite("ATCCONFIGPATH=" & atc)
        site.NameInRegistry()
        Dim frm = TestSite.Start()
        Try
            Dim tabs = TestSite.Ctl(Of TabControl)(frm, "tcMain")
            tabs.SelectedTab = tabs.TabPages("tpATC")
            Assert.Equal({"web1.xml"}, TestSite.Ctl(Of ListBox)(frm, "lbATCSites").Items.Cast(Of String))
            TestSite.Ctl(Of NumericUpDown)(frm, "spnATCWorkStopAt").Value = 20
            Assert.Equal("1200", TestSite.Ctl(Of TextBox)(frm, "txtATCWorkStopAt").Text)
            TestSite.Ctl(Of TextBox)(frm, "txtWeatherStartAt").Text = "150"
            Assert.Equal(2.5D, TestSite.Ctl(Of NumericUpDown)(frm, "spnWeatherStartAt").Value)
            TestSite.Ctl(Of TextBox)(frm, "txtWeatherStartAt").Text = "1500" ' 25 hours: past the spinner's maximum
            Assert.Equal(2.5D, TestSite.Ctl(Of NumericUpDown)(frm, "spnWeatherStartAt").Value)
        Finally
            TestSite.Close(frm)
        End Try
    End Sub

    ' sfPMS tab: a password is tested against the site's own rule, and a rule that is no pattern
    ' is reported.
    <Fact>
    Public Sub PasswordTesterAppliesTheSiteRule()
        Dim site As New TestSite()
        site.NameInRegistry()
        Dim frm = TestSite.Start()
        Try
            Dim rule = TestSite.Ctl(Of CfgTextItem)(frm, "ctiPWRX")
            Dim tester = TestSite.Ctl(Of CfgTextItem)(frm, "ctiPWTester")
            Leave(rule, "^.{8,}$")
            Assert.Equal("", rule.StateMsg)
            Leave(tester, "abc1")
            Assert.Equal("Does not pass", tester.StateMsg)
            Leave(tester, "abcdefg1")
            Assert.Equal("", tester.StateMsg)
            Leave(rule, "(")
            Assert.NotEqual("", rule.StateMsg)
        Finally
            TestSite.Close(frm)
        End Try
    End Sub

    ' Trace logs older than the days to keep go; newer ones stay.
    <Fact>
    Public Sub TraceLogCleanupRemovesOnlyOldLogs()
        Dim site As New TestSite("TraceLogNoOfDays=7")
        Dim logs = site.Root & "/logs\"
        Directory.CreateDirectory(logs)
        File.WriteAllText(logs & "sfpms-old.log", "")
        File.SetLastWriteTime(logs & "sfpms-old.log", Now.AddDays(-9))
        File.WriteAllText(logs & "sfpms-new.log", "")
        File.SetLastWriteTime(logs & "sfpms-new.log", Now.AddDays(-7))
        site.NameInRegistry()
        Dim frm = TestSite.Start()
        Try
            TestSite.Ctl(Of CfgTextItem)(frm, "ctisfPMSLogFN").Value = logs & "sfpms.log"
            Using TestSite.AnswerDialogs()
                TestSite.Click(frm, "btnCleanupTraceLogs")
            End Using
        Finally
            TestSite.Close(frm)
        End Try
        Assert.False(File.Exists(logs & "sfpms-old.log"))
        Assert.True(File.Exists(logs & "sfpms-new.log"))
    End Sub

    ' The Tools menu edits copy the shared resource into this machine's folder (notepad.exe, which
    ' opens the copy, exists only on Windows).
    <Fact>
    Public Sub ToolsEditsMakeThePerMachineCopies()
        Dim site As New TestSite()
        Dim data = site.InstallPath & "cfgTool/data/"
        For Each f In {"SiteConfig.xml", "dictionary.txt", "Site_Wrapup.sql"}
            File.WriteAllText(data & f, f)
        Next
        site.NameInRegistry()
        Dim frm = TestSite.Start()
        Try
            Using TestSite.AnswerDialogs()
                For Each m In {"Edit SiteConfig.xml", "Edit Site Spell Check Dictionary...", "Edit Site Wrapup Script..."}
                    TestSite.MenuItem(frm, "Tools|" & m).PerformClick()
                Next
            End Using
        Finally
            TestSite.Close(frm)
        End Try
        Dim mine = data & Environment.MachineName & "/"
        Assert.Equal("SiteConfig.xml", File.ReadAllText(mine & "localhost-SiteConfig.xml"))
        Assert.Equal("dictionary.txt", File.ReadAllText(mine & "localhost-dictionary.txt"))
        Assert.Equal("Site_Wrapup.sql", File.ReadAllText(mine & "Site_Wrapup.sql"))
    End Sub

End Class
