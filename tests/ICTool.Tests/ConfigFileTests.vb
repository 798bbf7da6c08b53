Imports System.IO

' The configuration file: File|Save writes the screen's values and keeps the former file as
' .BAK, closing saves again, the next start reopens the same file; daily copies are pruned.
Public Class ConfigFileTests

    <Fact>
    Public Sub SaveAndCloseWriteTheScreenAndTheNextStartReopensIt()
        Dim site As New TestSite()
        site.NameInRegistry()
        Dim frm = TestSite.Start()
        Try
            TestSite.Ctl(Of CfgTextItem)(frm, "ctiSQL").Value = "sqlhost2"
            TestSite.MenuItem(frm, "File|Save").PerformClick()
            Assert.Contains("<Value>sqlhost2</Value>", File.ReadAllText(site.ConfigFile))
            Assert.Contains("<Value>127.0.0.1,1</Value>", File.ReadAllText(Path.ChangeExtension(site.ConfigFile, "BAK")))
            TestSite.Ctl(Of CfgTextItem)(frm, "ctiSQL").Value = "sqlhost3"
        Finally
            TestSite.Close(frm)
        End Try
        Assert.Contains("<ServerName>SHARED</ServerName>", File.ReadAllText(site.ConfigFile))
        frm = TestSite.Start()
        Try
            Assert.Equal("sqlhost3", TestSite.Ctl(Of CfgTextItem)(frm, "ctiSQL").Value)
        Finally
            TestSite.Close(frm)
        End Try
    End Sub

    ' Daily copies older than 21 days go, except the last one by name; today's is made read-only.
    <Fact>
    Public Sub DailyBackupPrunesOldCopiesButKeepsTheLast()
        Dim site As New TestSite()
        Dim folder = Path.GetDirectoryName(site.ConfigFile)
        Dim older = Path.Combine(folder, "site -backed up on- 20200101.xml")
        Dim last = Path.Combine(folder, "site -backed up on- 20200102.xml")
        For Each fn In {older, last}
            File.WriteAllText(fn, "<ConfigStore />")
            File.SetLastWriteTime(fn, Now.AddDays(-40))
        Next
        Using frm As New frmMain
            CType(frm, IMainCFGForm).DailyCFGBackup(site.ConfigFile)
        End Using
        Assert.False(File.Exists(older))
        Assert.True(File.Exists(last))
        Dim today = Path.Combine(folder, "site -backed up on- " & Now.ToString("yyyyMMdd") & ".xml")
        Assert.True((File.GetAttributes(today) And FileAttributes.ReadOnly) <> 0)
    End Sub

End Class
