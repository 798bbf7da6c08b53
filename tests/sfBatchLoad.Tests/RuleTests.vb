''' <summary>
''' The rules the processing job rests on, through ProcessBatch: separator-sheet parsing and the
''' split of a scan into documents. Each test starts the main window, lets File|Process run on an
''' empty source (sign-in and catalog data) and then hands ProcessBatch one scan; the documents
''' it makes wait in dsPMData.FileImage.
''' </summary>
<Collection("frmMain")>
Public Class RuleTests

    ''' <summary>
    ''' Makes a configuration whose only folder is "scans" with the given pages-per, then runs
    ''' File|Process once on the empty source to sign in and load catalog data. The scan goes into a
    ''' second fresh folder so that first run cannot consume it. A pagesPer below -1 hands
    ''' ProcessBatch Nothing as the folder.
    ''' </summary>
    Private Function Batch(ByVal pagesPer As Integer, ByVal withoutSep As Integer, ParamArray pages As String()()) As (Main As frmMain, Folder As dsBatchLoadConfig.FolderRow, Fn As String)
        Dim dir As String = NewFolder()
        Dim cfg As dsBatchLoadConfig = SaveConfig(dir, withoutSep, True, ("scans", pagesPer))
        Dim main As frmMain = StartMain()
        Assert.Empty(WithDialogs(Sub() main.mnuProcess.PerformClick()))
        Dim fn As String = IO.Path.Combine(NewFolder(), "batch.tif")
        MakeTiff(fn, pages)
        Return (main, If(pagesPer < -1, Nothing, main.dsConfig.Folder.FindByName("scans")), fn)
    End Function

    Private Function Notes(ByVal main As frmMain) As String()
        ' A document without a note gives "", so a short trailing document shows as an empty
        ' entry.
        Return Rows(main).Select(Function(f) If(f.IsAttachNoteNull, "", f.AttachNote)).ToArray()
    End Function

    Private Function Rows(ByVal main As frmMain) As IEnumerable(Of Bradenex.DashboardRemoteInterface.WebDataPortal.PMData.FileImageRow)
        Return main.dsPMData.FileImage.Rows.Cast(Of Bradenex.DashboardRemoteInterface.WebDataPortal.PMData.FileImageRow)()
    End Function

    <Fact>
    Public Sub SeparatorSheet_SetsVendorTypeAndPagesPerDocument()
        ' Passing -9 gives no folder row, so the separator's "Pages per: two" alone splits three
        ' pages into 2 + 1. Only the full two-page document carries "pages=2".
        Dim b = Batch(-9, 0, Separator, Page(1), Page(2), Page(3))
        Using b.Main
            CallPrivate(b.Main, "ProcessBatch", b.Fn, b.Folder)
            Assert.Equal({"pages=2", ""}, Notes(b.Main))
            ' Every document takes the separator's vendor number into its keyword.
            Assert.All(Rows(b.Main), Sub(f) Assert.Equal("scan; vendor=ACME105", f.keyword))
            ' Letters OCR reads for digits in a vendor number become digits; a word without "#" stays.
            Assert.Equal({"105", "105", "501", "HOS"}, {"#IOS", "#lOS", "#SOl", "HOS"}.Select(Function(w) CStr(CallPrivate(b.Main, "ForceRecognizedTextToNumeric", w))))
            ' Invoice content maps to the AP scan doc type.
            Assert.Equal(New Guid(frmConfig.APSCAN_DOCTYPE), b.Main.dsPMData.DocMasterDetail(0).DocTypeKey)
        End Using
    End Sub

    <Fact>
    Public Sub SeparatorSheet_TimecardContentAndUnknownContent()
        Dim timecard As String() = {"BRADENEX SCAN SEPARATOR", "Content: timecard"}
        Dim b = Batch(-9, 0, timecard, Page(1), Page(2))
        Using b.Main
            CallPrivate(b.Main, "ProcessBatch", b.Fn, b.Folder)
            Assert.Equal({"pages=2"}, Notes(b.Main))
            ' Timecard content gets a doc type of its own.
            Assert.Equal(New Guid("AC1D9DC8-E726-48B7-815C-5321DED2A7C3"), b.Main.dsPMData.DocMasterDetail(0).DocTypeKey)
            ' The same file is rewritten with content the loader has no type for, so ProcessBatch
            ' throws.
            MakeTiff(b.Fn, {"BRADENEX SCAN SEPARATOR", "Content: memo"}, Page(3))
            Assert.Equal("Unsupported content: memo", Assert.Throws(Of ApplicationException)(Sub() CallPrivate(b.Main, "ProcessBatch", b.Fn, b.Folder)).Message)
        End Using
    End Sub

    <Fact>
    Public Sub SeparatorSheet_ClosesTheOpenDocumentWithItsPagesText()
        ' With pages-per 5, the separator closes the open document after two pages. The page after
        ' it ends up as a one-page document.
        Dim b = Batch(5, 0, Page(1), Page(2), Separator, Page(3))
        Using b.Main
            CallPrivate(b.Main, "ProcessBatch", b.Fn, b.Folder)
            Assert.Equal({"pages=2", ""}, Notes(b.Main))
            ' The private FileContentTextData maps each DocKey to its recognized text. 1002 is the
            ' second page's invoice number, so both pages' text went into the first document.
            Dim text = CType(GetType(frmMain).GetField("FileContentTextData", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(b.Main), Dictionary(Of Guid, String))
            Assert.Contains("1002", text(Rows(b.Main)(0).DocKey))
        End Using
    End Sub

    <Fact>
    Public Sub SeparatorPhraseOrPagesLineCutShort_DoesNotAbortTheBatch()
        ' "Pages" with one word after it, and "Bradenex scan" ending a page, are read as plain text.
        Dim b = Batch(-9, 0, {"BRADENEX SCAN SEPARATOR", "Pages two"}, Page(1), {"INVOICE 1002", "Bradenex scan"})
        Using b.Main
            CallPrivate(b.Main, "ProcessBatch", b.Fn, b.Folder)
            ' The result is one two-page document: a page ending in the phrase neither opens a new
            ' document nor fails the batch.
            Assert.Equal({"pages=2"}, Notes(b.Main))
        End Using
    End Sub

    <Fact>
    Public Sub DocumentOfAnotherType_IsSkippedAndNotMergedIntoTheNext()
        ' With pages-per 1, Page(1) is its own document. Page(2) follows a timecard separator and
        ' is skipped, and Page(3) follows the normal separator.
        Dim b = Batch(1, 0, Page(1), {"BRADENEX SCAN SEPARATOR", "Content: timecard"}, Page(2), Separator, Page(3))
        Using b.Main
            CallPrivate(b.Main, "ProcessBatch", b.Fn, b.Folder)
            ' The result is two one-page documents with no notes, and status line T counts the one
            ' skipped.
            Assert.Equal({"", ""}, Notes(b.Main))
            Assert.Equal(1, StatusCount(b.Main, "T"))
        End Using
    End Sub

    <Fact>
    Public Sub WithoutSeparator_SplitsByTheFoldersPagesPerDocument()
        ' Pages-per 2 over five pages gives 2 + 2 + 1, and the last, short document has no note.
        Dim b = Batch(2, 0, Page(1), Page(2), Page(3), Page(4), Page(5))
        Using b.Main
            CallPrivate(b.Main, "ProcessBatch", b.Fn, b.Folder)
            Assert.Equal({"pages=2", "pages=2", ""}, Notes(b.Main))
        End Using
    End Sub

    <Fact>
    Public Sub SeparatorRequired_RejectsAScanWithout()
        ' Pages-per 0 requires a separator, so the scan yields no document and status line E
        ' counts 1.
        Dim b = Batch(0, 0, Page(1), Page(2))
        Using b.Main
            CallPrivate(b.Main, "ProcessBatch", b.Fn, b.Folder)
            Assert.Equal(0, b.Main.dsPMData.FileImage.Count)
            Assert.Equal(1, StatusCount(b.Main, "E"))
        End Using
    End Sub

End Class
