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

End Class
