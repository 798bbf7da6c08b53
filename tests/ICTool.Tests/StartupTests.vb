Imports Bradenex.Configuration
Imports System.IO
Imports System.Reflection

' Start-up from the registry's file name: the configuration is loaded into the screen, the
' farm members are seeded, the day's backup and the log are written, and cfgLogic's messages reach
' the form.
Public Class StartupTests

    <Fact>
    Public Sub StartReopensTheConfigurationNamedInTheRegistry()
        Dim site As New TestSite("ATCHOST=atc1")
        site.NameInRegistry()
        Dim frm = TestSite.Start()
        Try
            Assert.Equal(site.ConfigFile, cfgLogic.GetCfgItemValue("ThisCFGStore"))
            Assert.Equal("127.0.0.1,1", TestSite.Ctl(Of CfgTextItem)(frm, "ctiSQL").Value)
            Assert.Contains("http://localhost/sfPMS", frm.Text)
            Assert.Equal(10, TestSite.Ctl(Of TabControl)(frm, "tcMain").TabPages.Count)
            Dim backup = site.ConfigFile.Replace(".xml", " -backed up on- " & Now.ToString("yyyyMMdd") & ".xml")
            Assert.True((File.GetAttributes(backup) And FileAttributes.ReadOnly) <> 0)
            Assert.Contains("Loaded", File.ReadAllText(Path.ChangeExtension(site.ConfigFile, "log")))
            Directory.CreateDirectory(site.Root & "/publish")
            Using TestSite.AnswerDialogs()
                GetType(cfgLogic).GetMethod("GetDeployedVersion", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, {site.Root & "/publish/sfDash.application"})
            End Using
            Assert.Contains("You must clean up these folders and republish!", File.ReadAllText(Path.ChangeExtension(site.ConfigFile, "log")))
            cfgLogic.ExecuteSQLBatches(New SqlClient.SqlCommand, "SELECT 1") ' fails: no connection
            Assert.Equal(1000, CType(TestSite.Ctl(Of StatusStrip)(frm, "StatusStrip1").Items("pbInner"), ToolStripProgressBar).Value)
        Finally
            TestSite.Close(frm)
        End Try
    End Sub

    ' A missing file starts the first run: it is written with generated SQL passwords and this
    ' machine as the hosts, and its first-run flag cleared; outside a \Bradenex folder no sfATC
    ' path is made up from the program's folder.
    <Fact>
    Public Sub MissingConfigurationStartsTheFirstRun()
        Dim site As New TestSite()
        File.Delete(site.ConfigFile)
        site.NameInRegistry()
        cfgLogic.dsConfig.Clear()
        Using TestSite.AnswerDialogs()
            Dim frm = TestSite.Start()
            TestSite.Close(frm)
        End Using
        Dim saved As New ConfigStore
        saved.ReadXml(site.ConfigFile)
        Assert.StartsWith("sF^", saved.cfgValue.FindByItemName("BradenexSQLPW").Value)
        Assert.Equal(Environment.MachineName, saved.cfgValue.FindByItemName("ATCHOST").Value)
        Assert.Equal("false", saved.cfgValue.FindByItemName("ICFirstTimeInitNeeded").Value)
        Assert.DoesNotContain("sfATC", If(saved.cfgValue.FindByItemName("ATCCONFIGPATH")?.Value, ""))
    End Sub

    ' -SILENT -Publish: the publish stops at the missing SQL Server; the message is logged and the
    ' run ends with exit code 801, of which Linux keeps the low byte.
    <Fact>
    Public Sub SilentPublishLogsTheProblemAndEndsWithItsExitCode()
        Dim site As New TestSite()
        Dim cert = site.InstallPath & "cfgTool/data/" & Environment.MachineName & "/localhost-DeployKey.pfx"
        Directory.CreateDirectory(Path.GetDirectoryName(cert))
        File.WriteAllText(cert, "")
        Dim run As New ProcessStartInfo("mono", String.Format("""{0}"" -SILENT -Publish -CFG={1}", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ICTool.exe"), site.ConfigFile)) With {.UseShellExecute = False}
        Using p = Process.Start(run)
            Assert.True(p.WaitForExit(120000))
            Assert.Equal(801 And &HFF, p.ExitCode)
        End Using
        Assert.Contains("Unable to connect", File.ReadAllText(Path.ChangeExtension(site.ConfigFile, "log")))
    End Sub

End Class
