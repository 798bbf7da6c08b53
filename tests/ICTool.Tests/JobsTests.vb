Imports System.IO

' #13 Part 2: jobs of the running program that need no missing host.
Public Class JobsTests

    ' Welcome (I2): the manifest comes from the SiteUpdateService replacement named by SWSURL; the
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
