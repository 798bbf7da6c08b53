''' <summary>
''' Shared set-up for the batch loader tests: scanned pages made as PDF and TIFF files, the saved
''' configuration, the main window started as the program starts it, and modal dialogs answered.
''' The tests run against the web data portal replacement (stubs/start-servers.sh); SFPMS_BASEPATH
''' may point them at another one, e.g. "127.0.0.1:8085/sfPMS".
''' </summary>
Friend Module TestSupport

    Friend ReadOnly ServiceUrl As String = If(Environment.GetEnvironmentVariable("SFPMS_BASEPATH"), "127.0.0.1:8080/sfPMS")
    Friend Const UserName As String = "scanner"
    Friend Const Password As String = "scan-2026"

    Friend ReadOnly UpdateLockFile As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "sfBatchLoaderUpdating.txt")
    ''' <summary>This checkout's replacement update folder for the batch loader; none ships, so nothing waits.</summary>
    Friend ReadOnly UpdateFolder As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "web", "sfPMS", "App_Data", "updates", "sfBatchLoad"))

    Friend ReadOnly Separator As String() = {"BRADENEX SCAN SEPARATOR", "Vendor: ACME #105", "Content: Invoice", "Pages per: two"}

    Friend Function Page(ByVal n As Integer) As String()
        Return {"INVOICE " & (1000 + n).ToString, "Amount due " & n.ToString & "5.00"}
    End Function

    Friend Function NewFolder(ParamArray subFolders As String()) As String
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "sfBatchLoadTest_" & Guid.NewGuid.ToString("N"))
        IO.Directory.CreateDirectory(dir)
        For Each s As String In subFolders
            IO.Directory.CreateDirectory(IO.Path.Combine(dir, s))
        Next
        Return dir
    End Function

    ''' <summary>A PDF whose pages hold the given lines of text.</summary>
    Friend Sub MakePdf(ByVal fn As String, ParamArray pages As String()())
        Dim objs As New List(Of String) From {"<< /Type /Catalog /Pages 2 0 R >>",
            "<< /Type /Pages /Kids [" & String.Join(" ", Enumerable.Range(0, pages.Length).Select(Function(i) (4 + 2 * i) & " 0 R")) & "] /Count " & pages.Length & " >>",
            "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica >>"}
        For i As Integer = 0 To pages.Length - 1
            Dim content As String = "BT /F1 24 Tf 72 720 Td 36 TL " & String.Concat(pages(i).Select(Function(l) "(" & l & ") Tj T* ")) & "ET"
            objs.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 612 792] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * i) & " 0 R >>")
            objs.Add("<< /Length " & content.Length & " >>" & vbLf & "stream" & vbLf & content & vbLf & "endstream")
        Next
        Dim pdf As New Text.StringBuilder("%PDF-1.4" & vbLf), offsets As New List(Of Integer)
        For i As Integer = 0 To objs.Count - 1
            offsets.Add(pdf.Length)
            pdf.Append((i + 1) & " 0 obj" & vbLf & objs(i) & vbLf & "endobj" & vbLf)
        Next
        Dim xref As Integer = pdf.Length
        pdf.Append("xref" & vbLf & "0 " & (objs.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
        offsets.ForEach(Sub(o) pdf.Append(o.ToString("D10") & " 00000 n " & vbLf))
        pdf.Append("trailer << /Size " & (objs.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
        IO.File.WriteAllText(fn, pdf.ToString())
    End Sub

    ''' <summary>A multi-page 8-bit TIFF "scan" of the given pages.</summary>
    Friend Sub MakeTiff(ByVal fn As String, ParamArray pages As String()())
        Dim pdf As String = fn & ".source.pdf"
        MakePdf(pdf, pages)
        Dim extractor As New Aspose.Pdf.Facades.PdfExtractor()
        extractor.BindPdf(pdf)
        extractor.ExtractImage()
        Dim scan As MODI.Document = New MODI.DocumentClass(), one As MODI.Document = New MODI.DocumentClass()
        scan.Create("")
        While extractor.HasNextImage()
            extractor.GetNextImage(fn, Drawing.Imaging.ImageFormat.Tiff)
            one.Create(fn)
            scan.Images.Add(one.Images(0), Nothing)
            one.Close(False)
        End While
        scan.SaveAs(fn, MODI.MiFILE_FORMAT.miFILE_FORMAT_TIFF, MODI.MiCOMP_LEVEL.miCOMP_LEVEL_HIGH)
        scan.Close(False)
        IO.File.Delete(pdf)
    End Sub

    ''' <summary>
    ''' Saves the configuration where the program keeps it, and writes the fresh update lock so the
    ''' start-up only records the service version instead of checking for an update.
    ''' </summary>
    Friend Function SaveConfig(ByVal path As String, ByVal withoutSep As Integer, ByVal withPassword As Boolean, ParamArray folders As (Name As String, PagesPer As Integer)()) As dsBatchLoadConfig
        Dim ds As New dsBatchLoadConfig
        Dim cfg As dsBatchLoadConfig.ConfigRow = ds.Config.NewConfigRow()
        cfg.Path = path
        cfg.Mask = "*.tif"
        cfg.ServiceUrl = ServiceUrl
        cfg.CopyLocal = False
        cfg.WithoutSep = withoutSep
        cfg.UserName = UserName
        If withPassword Then cfg.UserPw = UtilityToolkit.IO.HashForString(Password, UserName & "@")
        ds.Config.AddConfigRow(cfg)
        For Each f In folders
            ds.Folder.AddFolderRow(f.Name, "Scanned AP Doc", False, New Guid(frmConfig.APSCAN_DOCTYPE), "Varies", f.PagesPer, String.Empty, "AUTO", False, True)
        Next
        Assert.True(frmConfig.SaveConfig(ds))
        IO.File.WriteAllText(UpdateLockFile, Now.ToLongTimeString)
        Return ds
    End Function

    Friend Function StartMain() As frmMain
        Dim main As New frmMain()
        Assert.Empty(WithDialogs(Sub() main.Show()))
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>
    ''' Runs action while a timer answers each modal dialog it opens, newest first: answer handles
    ''' it and returns True, otherwise the dialog is cancelled. Gives the captions seen.
    ''' </summary>
    Friend Function WithDialogs(ByVal action As Action, Optional ByVal answer As Func(Of Form, Boolean) = Nothing) As List(Of String)
        Dim seen As New List(Of String), answered As New HashSet(Of Form)
        Using t As New Timer()
            t.Interval = 200
            AddHandler t.Tick, Sub()
                                   Dim top As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
                                   If top Is Nothing Then Return
                                   Dim msg As Reflection.FieldInfo = top.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                   seen.Add(top.Text & If(msg Is Nothing, "", ": " & CStr(msg.GetValue(top))))
                                   ' The answer runs after this tick, so a dialog it opens is answered too; a
                                   ' dialog still open after its answer is cancelled.
                                   Dim first As Boolean = answered.Add(top)
                                   top.BeginInvoke(New Action(Sub()
                                                                  Try
                                                                      If first AndAlso answer IsNot Nothing AndAlso answer(top) Then Return
                                                                  Catch ex As Exception
                                                                      seen.Add(ex.ToString)
                                                                  End Try
                                                                  top.DialogResult = DialogResult.Cancel
                                                                  top.Close()
                                                              End Sub))
                               End Sub
            t.Start()
            action()
        End Using
        Return seen
    End Function

    Friend Function CallPrivate(ByVal main As frmMain, ByVal name As String, ParamArray args As Object()) As Object
        Try
            Return GetType(frmMain).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main, args)
        Catch ex As Reflection.TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    Friend Function DAL(ByVal main As frmMain) As Bradenex.DashboardRemoteInterface.WebDataPortal.sfData
        Return CType(GetType(frmMain).GetField("oDAL", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(main), Bradenex.DashboardRemoteInterface.WebDataPortal.sfData)
    End Function

    Friend Function StatusCount(ByVal main As frmMain, ByVal seqID As String) As Integer
        Dim row As dsStatus.StatusLineRow = main.DsStatusDisplay.StatusLine.FindBySeqID(seqID)
        Return If(row Is Nothing, 0, row.Value)
    End Function

End Module
