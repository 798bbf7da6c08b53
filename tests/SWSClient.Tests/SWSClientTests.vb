Public Class SWSClientTests

    'Pull a site's files into an empty folder, through the Proxy when one is set (the
    'service's host name is known to the proxy alone); a second run fetches nothing
    <Fact>
    Public Sub ExecutePullsTheManifestThenFindsItCurrent()
        UseReplacement()
        NewManifest("PullAll", {"readme.txt", "release"}, {IO.Path.Combine("bin", "app.config"), "<configuration />"})
        Dim target = NewTarget()
        Dim log As New List(Of String)
        SWSClient.Proxy = StartLoggingProxy(log)
        SWSClient.SetServiceURL(ServiceURL.Replace("127.0.0.1", "sws.test"))
        Try
            Assert.Equal(2, Pull("PullAll", target))
            Assert.Equal(2, log.Where(Function(h) h.Contains("/GetData""")).Count())
        Finally
            SWSClient.Proxy = Nothing
            SWSClient.SetServiceURL(ServiceURL)
        End Try
        Assert.Equal("release", IO.File.ReadAllText(target & "readme.txt"))
        Assert.Equal("<configuration />", IO.File.ReadAllText(IO.Path.Combine(target, "bin", "app.config")))
        Assert.Equal(0, Pull("PullAll", target))
    End Sub

    'BuildGetList by hash: a changed unversioned file is fetched even with the manifest's date
    <Fact>
    Public Sub ChangedFileIsFetchedAndEqualFileIsNot()
        UseReplacement()
        Dim folder = NewManifest("ByHash", {"same.txt", "same"}, {"changed.txt", "new text"})
        Dim target = NewTarget()
        IO.File.WriteAllText(target & "same.txt", "same")
        IO.File.WriteAllText(target & "changed.txt", "old text")
        IO.File.SetLastWriteTime(target & "changed.txt", IO.File.GetLastWriteTime(IO.Path.Combine(folder, "changed.txt")))

        Assert.Equal(1, Pull("ByHash", target))
        Assert.Equal("new text", IO.File.ReadAllText(target & "changed.txt"))
    End Sub

    'BuildGetList by date and version: a versioned file with the manifest's date and version stays, unless HashOnly
    <Fact>
    Public Sub SameDateAndVersionIsKeptUnlessHashOnly()
        UseReplacement()
        Dim folder = NewManifest("ByVersion")
        Dim stamp As New Date(2020, 1, 2, 3, 4, 5)
        IO.Directory.CreateDirectory(folder)
        IO.File.Copy(GetType(SWSClient).Assembly.Location, IO.Path.Combine(folder, "lib.dll"))
        IO.File.SetLastWriteTime(IO.Path.Combine(folder, "lib.dll"), stamp)
        Dim target = NewTarget()
        IO.File.Copy(GetType(UtilityToolkit.IO).Assembly.Location, target & "lib.dll")  'other bytes, same file version
        IO.File.SetLastWriteTime(target & "lib.dll", stamp)

        Assert.Equal(0, Pull("ByVersion", target))
        Assert.Equal(1, Pull("ByVersion", target, Sub(c) c.HashOnly = True))
        Assert.Equal(IO.File.ReadAllBytes(IO.Path.Combine(folder, "lib.dll")), IO.File.ReadAllBytes(target & "lib.dll"))
    End Sub

    'Rollback: files about to change are saved in RByyyyMMdd_HHmm; folders past RBDays, then the oldest past RBFolders, go
    <Fact>
    Public Sub RollbackSavesOldFilesAndPrunesFolders()
        UseReplacement()
        NewManifest("Rollback", {"readme.txt", "new"})
        Dim target = NewTarget()
        IO.File.WriteAllText(target & "readme.txt", "old")
        Dim names = {-200, -4, -3, -2, -1}.Select(Function(d) "RB" & Now.AddDays(d).ToString("yyyyMMdd_HHmm")).ToList()
        names.ForEach(Sub(n) IO.Directory.CreateDirectory(target & n))

        Assert.Equal(1, Pull("Rollback", target, Sub(c)
                                                      c.CreateRollbackFolder = True
                                                      c.RBDays = 30
                                                      c.RBFolders = 3
                                                  End Sub))
        Dim left = IO.Directory.GetDirectories(target, "RB*").Select(Function(d) IO.Path.GetFileName(d)).OrderBy(Function(n) n).ToList()
        Dim newest = "RB" & Now.ToString("yyyyMMdd_HHmm")
        Assert.Equal(3, left.Count)
        Assert.Equal({names(3), names(4)}, left.Take(2))
        Assert.Equal("old", IO.File.ReadAllText(IO.Path.Combine(target & left(2), "readme.txt")))
    End Sub

    'The manifest list and a manifest's info come from the service's folders
    <Fact>
    Public Sub ManifestListAndInfoComeFromTheService()
        UseReplacement()
        NewManifest("Listed", {IO.Path.Combine("bin", "notes.txt"), "n"})
        SWSClient.ManifestListID = "Tests"

        Dim list = SWSClient.GetManifestList()
        Dim info = SWSClient.GetManifestInfo("Listed")
        Assert.Contains(list.Cast(Of SWS.SUData.ManifestInfoRow), Function(r) r.ManifestID = "Listed")
        Assert.Equal(IO.Path.Combine("bin", "notes.txt"), info.BaseFn)
        Assert.Equal("Listed", info.ManifestName)
        Assert.Null(SWSClient.GetManifestInfo("NoSuchManifest"))
    End Sub

    'With the service unreachable the list holds one general release row
    <Fact>
    Public Sub ManifestListFallsBackWhenTheServiceFails()
        UseReplacement()
        SWSClient.SetServiceURL("http://127.0.0.1:1/SWS/SiteUpdateService.asmx")
        Try
            Dim row = SWSClient.GetManifestList().Cast(Of SWS.SUData.ManifestInfoRow)().Single()
            Assert.Equal("General Release", row.ManifestName)
        Finally
            SWSClient.SetServiceURL(ServiceURL)
            SWSClient.FlushManifestInfo()
        End Try
    End Sub

    'A site deployment is recorded by the service
    <Fact>
    Public Sub SiteDeployedIsRecorded()
        UseReplacement()
        Dim site = "Site-" & Guid.NewGuid().ToString("N")

        SWSClient.SiteDeployed(site, "host/sfPMS", "4.5.6.7")
        Assert.Contains(site & vbTab & "host/sfPMS" & vbTab & "4.5.6.7", IO.File.ReadAllText(IO.Path.Combine(DataRoot, "SiteDeployed.log")))
    End Sub

    'A configured URL that does not answer stops Execute with an alert, trying no other port
    <Fact>
    Public Sub UnansweredConfiguredURLAlertsAndFetchesNothing()
        UseReplacement()
        SWSClient.SetServiceURL("http://127.0.0.1:1/SWS/SiteUpdateService.asmx")
        Dim alerts As New List(Of String)
        Dim onStatus As SWSClient.SetStatusEventHandler = Sub(sender, kind, message) If kind = SWSClient.StatusEventType.Alert Then alerts.Add(message)
        AddHandler SWSClient.SetStatus, onStatus
        Try
            Dim target = NewTarget()
            Assert.Equal(0, Pull("PullAll", target))
            Assert.Single(alerts)
            Assert.Empty(IO.Directory.GetFileSystemEntries(target))
        Finally
            RemoveHandler SWSClient.SetStatus, onStatus
            SWSClient.SetServiceURL(ServiceURL)
        End Try
    End Sub

    'A file that cannot be written fails the background run; the next good run of the same client ends clean
    <Fact>
    Public Sub FailedWriteFailsTheRunAndTheNextRunEndsClean()
        UseReplacement()
        NewManifest("Blocked", {"readme.txt", "text"})
        Dim target = NewTarget()
        IO.Directory.CreateDirectory(target & "readme.txt")
        Dim client As New SWSClient("TestSite", "tester") With {.TargetPath = target, .ManifestID = "Blocked"}
        Assert.Throws(Of ApplicationException)(Sub() client.EndExecute(client.BeginExecute()))
        IO.Directory.Delete(target & "readme.txt")
        client.EndExecute(client.BeginExecute())
        Assert.Equal("text", IO.File.ReadAllText(target & "readme.txt"))
    End Sub

    'A manifest.xml written by SUData reads back, and its files are found by name
    <Fact>
    Public Sub ManifestXmlReadsBack()
        Dim ds As New SWS.SUData
        ds.fileInfo.AddfileInfoRow("bin\sfPMS.dll", 10, "AA-BB", False, New Date(2020, 1, 2), New Date(2020, 1, 3), "1.2.3.4")
        Dim fn = IO.Path.Combine(NewTarget(), "manifest.xml")
        ds.WriteXml(fn)

        Dim back As New SWS.SUData
        back.ReadXml(fn)
        Assert.Single(back.fileInfo.Select("fn='bin\sfPMS.dll'"))
        Assert.Equal("1.2.3.4", back.fileInfo(0).version)
        Assert.Equal(New Date(2020, 1, 3), back.fileInfo(0).updated)
    End Sub
End Class
