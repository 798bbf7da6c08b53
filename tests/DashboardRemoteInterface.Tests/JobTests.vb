Imports System.IO
Imports Bradenex.DashboardRemoteInterface
Imports Bradenex.DashboardRemoteInterface.WebDataPortal
Imports Xunit

''' <summary>One test per job, against the replacement site.</summary>
Public Class JobTests

    ''' <summary>
    ''' Document type key given to the document rows and new documents in these tests. The folder
    ''' and LVData lookups below find entries under it.
    ''' </summary>
    Private Const InvoiceType As String = "9c0e5d7a-3b21-4d8f-a6e4-7f1b2c3d4e55"

    <Fact>
    Public Sub ConnectsAndVerifiesTheWebService()
        ' Connect returns a proxy whose Url is sfData.asmx under Site.BasePath over HTTP.
        Dim ws As sfData = Site.Connect()
        Assert.Equal("http://" & Site.BasePath & "/sfData.asmx", ws.Url)
        Assert.Equal(RemoteChannelLink.RemoteState.OK, RemoteChannelLink.VerifyDirectWebService(ws))
        ' The clone is a separate proxy, and it must pass VerifyWSS on its own.
        Dim clone As sfData = RemoteChannelLink.CloneDashboardWebServiceConnection(ws)
        Assert.True(clone.VerifyWSS())
    End Sub

    <Fact>
    Public Sub NoDashboardIsReportedAsNotAvailable()
        RemoteChannelLink.Quiet = True
        Dim dashboard As IDashboardRemoteInterface = Nothing
        Dim channel As System.Runtime.Remoting.Channels.Ipc.IpcChannel = Nothing
        Dim ws As sfData = Nothing
        ' With the dashboard, channel and proxy all Nothing, VerifyRemoteServices reports
        ' DashboardNotAvailable. RemoteURI then holds the IPC address on local port 8163.
        Assert.Equal(RemoteChannelLink.RemoteState.DashboardNotAvailable, RemoteChannelLink.VerifyRemoteServices(dashboard, channel, ws))
        Assert.Equal("ipc://localhost:8163/IDashboardRemoteInterface", RemoteChannelLink.RemoteURI)
    End Sub

    <Fact>
    Public Sub CachedLookupsAndRules()
        Dim ws As sfData = Site.Connect()
        ' DescribeValue returns the FlexKeyMask value stored for PROJECT.
        Assert.Equal("99-999", RemoteChannelLink.DescribeValue(ws, "FlexKeyMask", "PROJECT", Nothing))
        Dim pm As New PMData
        Dim doc As PMData.DocMasterDetailRow = pm.DocMasterDetail.NewDocMasterDetailRow
        doc.DocTypeKey = New Guid(InvoiceType)
        doc.Subtype = "INV"
        ' For this document type and subtype "INV", DefaultFolder and HardCopyFolder both resolve
        ' to the same invoices folder.
        Assert.Equal("/Documents/Invoices", RemoteChannelLink.DefaultFolder(ws, doc))
        Assert.Equal("/Documents/Invoices", RemoteChannelLink.HardCopyFolder(ws, doc))
        Dim lv As LVData = Nothing
        ' GetLatestLVData fills the ByRef LVData and returns True. Its DocTypeList then contains
        ' the invoice type.
        Assert.True(RemoteChannelLink.GetLatestLVData(ws, lv))
        Assert.NotNull(lv.DocTypeList.FindByDocTypeKey(New Guid(InvoiceType)))
    End Sub

    <Fact>
    Public Sub StoresSmallCompressibleAndChunkedFilesAndChecksIn()
        Dim ws As sfData = Site.Connect()
        ' The text repeats a short phrase 20000 times, so it compresses very well.
        Dim prose() As Byte = Text.Encoding.ASCII.GetBytes(String.Concat(Enumerable.Repeat("line of text ", 20000)))
        ' Stored as GZ, yet too large to come back inline: the image handler sends the compressed blob
        Dim partlyRandom() As Byte = Site.RandomBytes(90000)
        ' Zeroing the last 20000 bytes leaves 70000 random bytes followed by a compressible run.
        Array.Clear(partlyRandom, 70000, 20000)
        ' The four inputs are a small random file, highly compressible text, the partly random
        ' blob and a 250000-byte random file. Each is stored, read back and saved to disk.
        For Each data() As Byte In {Site.RandomBytes(3000), prose, partlyRandom, Site.RandomBytes(250000)}
            ' Store uploads under a new key and keeps only the file name part of the path, as the
            ' "f.txt" check shows.
            Dim key As Guid = Site.Store(ws, "C:\scans\f.txt", data)
            Dim back As PMData.FileImageRow = RemoteFiles.GetFileData(ws, key)
            Assert.Equal(data, back.binData)
            Assert.Equal("f.txt", back.FileName)
            ' Saved over a longer file, the target holds the file's bytes alone
            Dim saved As String = Path.Combine(Path.GetTempPath, "saved-" & key.ToString & ".txt")
            ' At 300000 bytes the target is larger than every payload, the biggest being 250000.
            File.WriteAllBytes(saved, Site.RandomBytes(300000))
            RemoteFiles.SaveFileToDisk(ws, key, saved)
            Assert.Equal(data, File.ReadAllBytes(saved))
            File.Delete(saved)
        Next
        Dim fileKey As Guid = Site.Store(ws, "v.txt", Site.RandomBytes(500))
        Dim ds As New PMData
        Dim fi As PMData.FileImageRow = ds.FileImage.NewFileImageRow
        UtilityToolkit.DataAccessLayerBase.DefaultColumnValues(fi, ds.FileImage)
        ' The row reuses fileKey as DocKey, so checking it in adds a revision to the stored file.
        ' Its BinDataKey and DataHash are left null.
        fi.DocKey = fileKey
        fi.FileName = "v.txt"
        fi.FileType = "txt"
        fi.binData = Site.RandomBytes(600)
        fi.SetBinDataKeyNull()
        fi.SetDataHashNull()
        ds.FileImage.AddFileImageRow(fi)
        Assert.True(RemoteFiles.CheckInFile(ws, ds))
        Dim current As PMData.FileImageRow = RemoteFiles.GetFileData(ws, fileKey)
        ' After check-in, the current revision is 2 with the 600 new bytes, while revision 1 still
        ' returns the original 500. Comparing with fresh RandomBytes calls relies on the same
        ' length giving the same bytes each time.
        Assert.Equal(2, current.RevID)
        Assert.Equal(Site.RandomBytes(600), current.binData)
        Assert.Equal(Site.RandomBytes(500), RemoteFiles.GetFileData(ws, fileKey, 1).binData)
    End Sub

    <Fact>
    Public Sub DirectSqlFallsBackToTheWebService()
        ' Port 1 on loopback makes the connection fail. TestConnect returns False and leaves a
        ' message in LastError.
        Assert.False(DirectFileLoader.TestConnect("Server=127.0.0.1,1;Database=sfPMS;Application Name=test"))
        Assert.NotEqual(String.Empty, DirectFileLoader.LastError)
        Dim ws As sfData = Site.Connect()
        Dim data() As Byte = Site.RandomBytes(1100 * 1024)
        ' Store is given that failing connection string, yet the 1100 KB file still reads back
        ' intact through the web service.
        Dim key As Guid = Site.Store(ws, "big.bin", data, "Server=127.0.0.1,1;Database=sfPMS;Application Name=test")
        Assert.Equal(data, RemoteFiles.GetFileData(ws, key).binData)
    End Sub

    <Fact>
    Public Sub AttachesUpdatesAndDownloadsTemplates()
        Dim ws As sfData = Site.Connect()
        Dim ds As New PMData
        ' NewDocMasterForProject fills ds with a new document for project 10-100. The document is
        ' saved and reloaded by its key before files are attached.
        Assert.True(ws.NewDocMasterForProject(ds, InvoiceType, "10-100"))
        Dim docKey As Guid = ds.DocMasterDetail(0).DocMasterKey
        Assert.True(ws.SaveDocMaster(ds))
        Assert.True(ws.GetDoc(ds, docKey.ToString))
        Dim fn As String = Path.Combine(Path.GetTempPath, "attach-" & docKey.ToString & ".txt")
        File.WriteAllText(fn, "first")
        Dim user As New Guid("6a1d3e0c-2f4b-4c1e-9a57-0d2b8e6f4a11")
        ' The first call attaches the file with its note. A second call with unchanged content
        ' reports Identical. After the text changes, the call checks in a new revision.
        Assert.Equal(RemoteFiles.AddOrUpdateResults.Attached, RemoteFiles.AddOrUpdateAttachment(ws, ds, user, fn, "kw", "note", "/Documents/Test", "Y"c))
        Assert.True(ws.GetDoc(ds, docKey.ToString))
        Assert.Equal(1, ds.DocAttachedFile.Count)
        Assert.Equal("note", RemoteFiles.GetFileData(ws, ds.DocAttachedFile(0).DocKey).AttachNote)
        Assert.Equal(RemoteFiles.AddOrUpdateResults.Identical, RemoteFiles.AddOrUpdateAttachment(ws, ds, user, fn, "kw", "note", "/Documents/Test", "Y"c))
        File.WriteAllText(fn, "second")
        Assert.Equal(RemoteFiles.AddOrUpdateResults.CheckedIn, RemoteFiles.AddOrUpdateAttachment(ws, ds, user, fn, "kw", "note", "/Documents/Test", "Y"c))
        Assert.Equal("second", Text.Encoding.ASCII.GetString(RemoteFiles.GetFileData(ws, ds.DocAttachedFile(0).DocKey).binData))
        Dim result As Integer
        Dim traced As New List(Of String)
        For i As Integer = 1 To 3  'each fetched afresh: a response left open holds one of the two connections to the host
            ' DownloadTemplateToFile returns the local path of the downloaded template and sends
            ' its messages to traced. It returns an empty string on failure, as the unknown key
            ' below shows.
            Dim template As String = RemoteFiles.DownloadTemplateToFile(result, ws, New Guid("5d1f2a3b-4c5d-4e6f-8a9b-0c1d2e3f4a5b"), "html", "html", Date.MaxValue, "test", AddressOf traced.Add)
            Assert.Contains("Transmittal", File.ReadAllText(template))
        Next
        Assert.Equal(String.Empty, RemoteFiles.DownloadTemplateToFile(result, ws, Guid.NewGuid, "html", "html", Date.MaxValue, "missing", AddressOf traced.Add))
        ' The trace for the failed download includes the HTTP 404 status.
        Assert.Contains(traced, Function(m) m.Contains("(404)"))
        ' Creating one more document confirms the service still answers after the three downloads
        ' and the failed one.
        Assert.True(ws.NewDocMasterForProject(New PMData, InvoiceType, "10-100"))
    End Sub

    <Fact>
    Public Sub TraceLogIsWrittenPausedAndBackedUp()
        ' StartClientTraceLog takes a path pattern with {0}, {1} and {2} placeholders and returns
        ' the log file it opened.
        Dim log As String = RemoteFiles.StartClientTraceLog(Path.Combine("{1}", "{2}@{0}.log"), "TraceTest")
        Trace.WriteLine("trace line for the test")
        Assert.Contains("trace line for the test", RemoteFiles.GetTraceLogContents(False))
        Assert.True(RemoteFiles.PauseTrace("pause"))
        Trace.WriteLine("while paused")
        Assert.True(RemoteFiles.ResumeTrace("resume"))
        ' The line written between PauseTrace and ResumeTrace is absent from the log, so a pause
        ' drops output and does not hold it for later.
        Assert.DoesNotContain("while paused", RemoteFiles.GetTraceLogContents(False))
        ' CopyLogToBackupFolder puts the log in SFCatalogBackupFolderPath under the same file
        ' name.
        Assert.True(RemoteFiles.CopyLogToBackupFolder())
        Assert.True(File.Exists(Path.Combine(RemoteFiles.SFCatalogBackupFolderPath, Path.GetFileName(log))))
        RemoteFiles.PauseTrace("end", True)
    End Sub

    <Fact>
    Public Sub ChecksForAndDownloadsAnUpdate()
        Dim target As String = Path.Combine(Path.GetTempPath, "sfupdate-" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(target)
        Dim host As String = "http://" & Site.BasePath & "/sfData.asmx"
        Assert.True(ClientUpdater.sfCheckIfUpdateNeeded(host, "6.0.0.0", "DEMO", "demo", "sfClient", Path.Combine(target, "app.exe")))
        Assert.False(ClientUpdater.sfCheckIfUpdateNeeded(host, "6.0.1.0", "DEMO", "demo", "sfClient", Path.Combine(target, "app.exe")))
        Dim updater As New ClientUpdater("DEMO", "demo")
        updater.CreateServiceProxy(host)
        updater.TargetPath = target
        updater.ManifestID = "sfClient"
        ' Execute fetches the manifest's files into TargetPath, including doc\notes.txt with the
        ' release notes text.
        updater.Execute()
        Assert.Equal("Release notes 6.0.1" & vbLf, File.ReadAllText(Path.Combine(target, "doc", "notes.txt")))
        ' A background run that cannot write a file fails from EndExecute; the next good run ends clean
        Dim notes As String = Path.Combine(target, "doc", "notes.txt")
        File.Delete(notes)
        ' A folder with the notes file's name makes writing that file fail.
        Directory.CreateDirectory(notes)
        Assert.Throws(Of ApplicationException)(Sub() updater.EndExecute(updater.BeginExecute()))
        Directory.Delete(notes)
        ' Once the folder is removed, the same updater completes a background run without throwing
        ' and writes the notes file again.
        updater.EndExecute(updater.BeginExecute())
        Assert.True(File.Exists(notes))
        ' A changed local file whose manifest row has no update time is listed to be fetched
        File.WriteAllText(notes, "changed here")
        Dim manifest As New UpdateServiceClient.UPData
        Dim row As UpdateServiceClient.UPData.fileInfoRow = manifest.fileInfo.NewfileInfoRow
        row.fn = "doc\notes.txt"
        ' The row's hash is for the released text, which no longer matches the local file.
        row.hash = UtilityToolkit.IO.HashForString("Release notes 6.0.1" & vbLf)
        row.masterFile = False
        manifest.fileInfo.AddfileInfoRow(row)
        ' BuildGetList is non-public, so it is invoked through reflection with the hand-built
        ' manifest. The assertion then reads getFile on the row.
        GetType(ClientUpdater).GetMethod("BuildGetList", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(updater, New Object() {manifest})
        Assert.True(row.getFile)
    End Sub

    <Fact>
    Public Sub DocTypeKeysAndFilters()
        ' DocTypeKey and DocTypeFromKey map the Bid name to a key and back. An unknown Guid maps
        ' to _None.
        Dim key As Guid = sfDocTypeIdentifiers.DocTypeKey(sfDocTypeIdentifiers.DocTypeName.Bid)
        Assert.Equal(sfDocTypeIdentifiers.DocTypeName.Bid, sfDocTypeIdentifiers.DocTypeFromKey(key))
        Assert.Equal(sfDocTypeIdentifiers.DocTypeName._None, sfDocTypeIdentifiers.DocTypeFromKey(Guid.NewGuid))
        ' An empty list yields " AND FALSE ", so a filter built from no items matches no rows.
        Assert.Equal(" AND FALSE ", sfDocTypeIdentifiers.FormatInList(New String() {}, True, "T"))
        ' For "a:b", CatalogFileNameCheck returns the ":" it contains.
        Assert.Equal(":", sfDocTypeIdentifiers.CatalogFileNameCheck("a:b"))
    End Sub

    <Fact>
    Public Sub CloudPathFromARow()
        Dim t As New DataTable
        t.Columns.Add("CloudPath")
        t.Columns.Add("DocNo")
        t.Columns.Add("Title")
        t.Columns.Add("FileName")
        t.Rows.Add("$HostName/$Num", "000123", "Pour plan.", "plan.pdf")
        ' The site path is set on shared state before building. With CloudPath "$HostName/$Num",
        ' "Bradenex/Docs" gives "Bradenex" for $HostName and DocNo gives "000123" for $Num, and
        ' FileName is appended, giving "Bradenex/000123/plan.pdf". Title does not appear in the
        ' result.
        sfCloudPathBuilder.SetSitePath("Bradenex/Docs")
        Assert.Equal("Bradenex/000123/plan.pdf", New sfCloudPathBuilder(t.Rows(0)).ToString)
    End Sub

End Class
