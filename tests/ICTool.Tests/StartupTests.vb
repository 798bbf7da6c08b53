Imports Bradenex.Configuration
Imports System.IO

' I0: start-up from the registry's file name: the configuration is loaded into the screen, the
' farm members are seeded, and the day's backup and the log are written.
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
        Finally
            TestSite.Close(frm)
        End Try
    End Sub

    ' An empty (or missing) file starts the first run: it is written with generated SQL
    ' passwords and this machine as the hosts, and its first-run flag cleared.
    <Fact>
    Public Sub EmptyConfigurationStartsTheFirstRun()
        Dim site As New TestSite()
        File.WriteAllText(site.ConfigFile, "")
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
    End Sub

End Class
