Imports System.IO

' #13 Part 2: jobs of the running program that need no missing host.
Public Class JobsTests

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
