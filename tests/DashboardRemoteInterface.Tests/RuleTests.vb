Imports Bradenex.DashboardRemoteInterface
Imports Bradenex.DashboardRemoteInterface.WebDataPortal
Imports Xunit

''' <summary>The rules, branches and error paths the jobs rest on.</summary>
Public Class RuleTests

    ''' <summary>
    ''' A failed login returns False and leaves that proxy not authenticated. A second proxy is then
    ''' logged in properly, because Site.Connect asserts the login, and closed. After closing,
    ''' VerifyWSS must fail too.
    ''' </summary>
    <Fact>
    Public Sub WrongPasswordLeavesTheServiceUnauthenticated()
        Dim ws As sfData = RemoteChannelLink.NewDirectWebServiceProxy(Site.BasePath)
        Assert.False(RemoteChannelLink.WSConnect(ws, "demo", "wrong"))
        Assert.Equal(RemoteChannelLink.RemoteState.WebServiceNotAuthenticated, RemoteChannelLink.VerifyDirectWebService(ws))
        Dim closed As sfData = Site.Connect()
        closed.CloseWebServiceSession()
        Assert.False(closed.VerifyWSS())
    End Sub

    ''' <summary>
    ''' DescribeValue answers are kept in a cache shared across proxies. Once a key has been looked
    ''' up, its answer is returned even after the session is closed. That includes the empty string
    ''' returned for an unknown value.
    ''' </summary>
    <Fact>
    Public Sub DescribeValueIsServedFromTheCacheUntilCleared()
        ' The cache is cleared first so that answers cached by earlier tests cannot decide the
        ' lookups below.
        RemoteChannelLink.ClearDVCache()
        Dim ws As sfData = Site.Connect()
        Assert.Equal("Vendor Invoice", RemoteChannelLink.DescribeValue(ws, "DocType", "9c0e5d7a-3b21-4d8f-a6e4-7f1b2c3d4e55", Nothing))
        Assert.Equal(String.Empty, RemoteChannelLink.DescribeValue(ws, "DocType", "unknown", Nothing))
        ' With the session closed, only the cache can answer the next two lookups.
        ws.CloseWebServiceSession()
        Assert.Equal("Vendor Invoice", RemoteChannelLink.DescribeValue(ws, "DocType", "9c0e5d7a-3b21-4d8f-a6e4-7f1b2c3d4e55", Nothing))
        Assert.Equal(String.Empty, RemoteChannelLink.DescribeValue(ws, "DocType", "unknown", Nothing))
        ' Once the cache is cleared, the closed session has to be asked, and that lookup throws.
        RemoteChannelLink.ClearDVCache()
        Assert.ThrowsAny(Of Exception)(Function() RemoteChannelLink.DescribeValue(ws, "DocType", "9c0e5d7a-3b21-4d8f-a6e4-7f1b2c3d4e55", Nothing))
    End Sub

    <Fact>
    Public Sub RuleResultsAndTheHardCopyFolderFallBack()
        RemoteChannelLink.ClearDVCache()
        Dim ws As sfData = Site.Connect()
        ' An existing rule reads as True. A rule that does not exist reads as False rather than
        ' throwing.
        Assert.True(RemoteChannelLink.RuleResultBoolean(ws, "ScanUpload", "Enabled", ""))
        Assert.False(RemoteChannelLink.RuleResultBoolean(ws, "ScanUpload", "Missing", ""))
        ' A fresh random DocTypeKey and subtype "?" match nothing the site knows, so
        ' HardCopyFolder falls back to /Documents.
        Dim doc As PMData.DocMasterDetailRow = New PMData().DocMasterDetail.NewDocMasterDetailRow
        doc.DocTypeKey = Guid.NewGuid
        doc.Subtype = "?"
        Assert.Equal("/Documents", RemoteChannelLink.HardCopyFolder(ws, doc))
    End Sub

    ''' <summary>
    ''' Site.Store picks the data method by file type. The same highly repetitive text is stored as
    ''' GZ under .txt and as BIN under .jpg.
    ''' </summary>
    <Fact>
    Public Sub CompressionFollowsTheSiteTypeList()
        Dim ws As sfData = Site.Connect()
        Dim prose() As Byte = Text.Encoding.ASCII.GetBytes(String.Concat(Enumerable.Repeat("compressible ", 5000)))
        ' DataMethod is compared after Trim, so trailing blanks in the stored value do not matter.
        Assert.Equal("GZ", RemoteFiles.GetFileData(ws, Site.Store(ws, "a.txt", prose)).DataMethod.Trim)
        Assert.Equal("BIN", RemoteFiles.GetFileData(ws, Site.Store(ws, "a.jpg", prose)).DataMethod.Trim)
        ' FileTypeFromName returns the extension lower-cased, with HTML mapped to htm.
        Assert.Equal("htm", FileLoader.FileTypeFromName("Report.HTML"))
    End Sub

    <Fact>
    Public Sub UploadOfWholeChunksEndsWithAnEmptyChunk()
        Dim ws As sfData = Site.Connect()
        ' Random is seeded with the length, so these 241200 bytes are the same on every run. The
        ' round trip must return them unchanged.
        Dim data() As Byte = Site.RandomBytes(120600 * 2)
        Assert.Equal(data, RemoteFiles.GetFileData(ws, Site.Store(ws, "two-chunks.bin", data)).binData)
    End Sub

    ''' <summary>
    ''' The AttachAutoInclude flag of a stored file follows its extension as the site sets it:
    ''' spec.pdf comes back Y, spec.bin comes back N.
    ''' </summary>
    <Fact>
    Public Sub AttachmentIncludeFlagComesFromTheSite()
        Dim ws As sfData = Site.Connect()
        Dim n As Guid = FileLoader.NullGuid
        Dim docKey As Guid = Guid.NewGuid
        ' FileLoader holds one upload engine for the whole process. It is set up here and reset in
        ' Finally so later tests do not inherit it.
        FileLoader.SetupEngine(FileLoader.UploadControlFactory(ws, Nothing))
        Try
            For Each pair In {Tuple.Create("spec.pdf", "Y"), Tuple.Create("spec.bin", "N")}
                ' key is passed in as Guid.Empty and read afterwards as the stored file's key, so
                ' StoreIntoCatalog is expected to fill it.
                Dim key As Guid = Guid.Empty
                FileLoader.StoreIntoCatalog(key, pair.Item1, New IO.MemoryStream(Site.RandomBytes(100)), Nothing, Guid.Empty, n, n, n, n, n, docKey, n, "att", "?"c, Now, Nothing, "", "", "", "", "")
                Assert.Equal(pair.Item2, RemoteFiles.GetFileData(ws, key).AttachAutoInclude.ToString)
            Next
        Finally
            FileLoader.ResetUploadEngine()
        End Try
    End Sub

    <Fact>
    Public Sub StoringAndCheckingInRejectBadDataSets()
        Dim ws As sfData = Site.Connect()
        FileLoader.SetupEngine(FileLoader.UploadControlFactory(ws, Nothing))
        Try
            ' An empty PMData with no FileImage row makes StoreFileImage throw ArgumentException.
            Assert.Throws(Of ArgumentException)(Function() FileLoader.StoreFileImage(New PMData, New IO.MemoryStream(), 0))
            Dim ds As New PMData
            Dim fi As PMData.FileImageRow = ds.FileImage.NewFileImageRow
            UtilityToolkit.DataAccessLayerBase.DefaultColumnValues(fi, ds.FileImage)
            fi.DocKey = Guid.NewGuid
            ' CheckInFile refuses a row whose BinDataKey is already set, throwing
            ' ApplicationException.
            fi.BinDataKey = "set by caller"
            ds.FileImage.AddFileImageRow(fi)
            Assert.Throws(Of ApplicationException)(Function() FileLoader.CheckInFile(ds, New IO.MemoryStream(New Byte() {1})))
        Finally
            FileLoader.ResetUploadEngine()
        End Try
        ' After the engine is reset, RemoteFiles.CheckInFile returns False for a document the site
        ' does not know. It leaves the reason in FileLoader.LastFailureMsg.
        Dim unknown As New PMData
        Dim missing As PMData.FileImageRow = unknown.FileImage.NewFileImageRow
        UtilityToolkit.DataAccessLayerBase.DefaultColumnValues(missing, unknown.FileImage)
        missing.DocKey = Guid.NewGuid
        missing.FileName = "none.txt"
        missing.FileType = "txt"
        missing.binData = New Byte() {1, 2, 3}
        missing.SetBinDataKeyNull()
        missing.SetDataHashNull()
        unknown.FileImage.AddFileImageRow(missing)
        Assert.False(RemoteFiles.CheckInFile(ws, unknown))
        Assert.Contains("not found", FileLoader.LastFailureMsg())
        ' Fetching a random key that was never stored throws ApplicationException rather than
        ' returning Nothing.
        Assert.Throws(Of ApplicationException)(Function() RemoteFiles.GetFileData(ws, Guid.NewGuid))
    End Sub

    <Fact>
    Public Sub UpdateCheckRefusesAnUnknownSite()
        Dim target As String = IO.Path.Combine(IO.Path.GetTempPath, "sfupdate-" & Guid.NewGuid.ToString("N"))
        ' An update check for a site ID the server does not know throws ApplicationException.
        Assert.Throws(Of ApplicationException)(Function() ClientUpdater.sfCheckIfUpdateNeeded("http://" & Site.BasePath & "/sfData.asmx", "1.0.0.0", "OTHER", "demo", "sfClient", IO.Path.Combine(target, "app.exe")))
        Assert.Throws(Of ArgumentException)(Function() RemoteFiles.BackupFile("x", "a\b.txt", Nothing))
    End Sub

    <Fact>
    Public Sub InListFiltersForOneAndMoreKeys()
        ' With one key, FormatInList writes a plain equality followed by a trailing space. With
        ' two keys and the flag set, it writes an AND-prefixed in list. Spacing is checked
        ' exactly.
        Assert.Equal("T = 'a' ", sfDocTypeIdentifiers.FormatInList(New String() {"a"}, False, "T"))
        Assert.Equal(" AND T in (  'a', 'b')", sfDocTypeIdentifiers.FormatInList(New String() {"a", "b"}, True, "T"))
    End Sub

    <Fact>
    Public Sub ProjectTemplateFilterWithoutCompanyStillApplies()
        ' A project with a subtype and no company or customer: the filter, with or without a
        ' template type, selects only the templates for that subtype.
        Dim ds As New PMData
        Dim prj = CType(ds.ProjectDetail.NewRow, PMData.ProjectDetailRow)
        ' DefaultColumnValues gives the row its table's defaults before Project and Subtype are
        ' set, so company and customer stay at those defaults.
        UtilityToolkit.DataAccessLayerBase.DefaultColumnValues(prj, ds.ProjectDetail)
        prj.Project = "P1"
        prj.Subtype = "S"
        ds.ProjectDetail.Rows.Add(prj)
        Dim templates As New DataTable
        templates.Columns.Add("TemplateType")
        templates.Columns.Add("ProjectSubtype")
        templates.Rows.Add("LTR", "S")
        templates.Rows.Add("LTR", "X")
        ' Of the two templates, only the one for subtype S passes, both with the template type
        ' given and without it.
        Assert.Single(templates.Select(sfDocTypeIdentifiers.TemplateSelectionFilter(ds, "LTR")))
        Assert.Single(templates.Select(sfDocTypeIdentifiers.TemplateSelectionFilter(ds)))
    End Sub

End Class
