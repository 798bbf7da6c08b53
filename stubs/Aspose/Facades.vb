' Replacement for Aspose.Pdf.Facades' PdfFileInfo and PdfExtractor: only the members the batch
' loader calls. pdfinfo reads a file's facts and pdftoppm renders its pages to TIFF (both from
' Debian's poppler-utils); each scanned page is one image.

Namespace Facades

    Public Class PdfFileInfo
        Private ReadOnly IsPdf As Boolean
        Private ReadOnly Encrypted As Boolean

        ''' <summary>
        ''' A file is a PDF when it starts with "%PDF"; it counts as encrypted unless pdfinfo reads
        ''' it and reports "Encrypted: no".
        ''' </summary>
        Public Sub New(ByVal inputFile As String)
            Dim Head(3) As Byte
            Using fs As New IO.FileStream(inputFile, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
                IsPdf = (fs.Read(Head, 0, 4) = 4) AndAlso (Text.Encoding.ASCII.GetString(Head) = "%PDF")
            End Using
            Dim Info As String = String.Empty
            If IsPdf AndAlso Poppler.Run("pdfinfo", String.Format("""{0}""", inputFile), Info) Then
                Encrypted = Not Text.RegularExpressions.Regex.IsMatch(Info, "^Encrypted:\s+no", Text.RegularExpressions.RegexOptions.Multiline)
            Else
                Encrypted = True
            End If
        End Sub

        Public ReadOnly Property IsPdfFile As Boolean
            Get
                Return IsPdf
            End Get
        End Property

        Public ReadOnly Property IsEncrypted As Boolean
            Get
                Return Encrypted
            End Get
        End Property

        Public Sub ClearInfo()
        End Sub
    End Class

    ''' <summary>
    ''' ExtractImage renders every page to an 8-bit grey TIFF at 200 dpi in a work folder;
    ''' GetNextImage hands them out in page order and the folder goes once the last is taken.
    ''' </summary>
    Public Class PdfExtractor
        Private PdfFn As String
        Private WorkFolder As String
        Private ReadOnly PageFiles As New Queue(Of String)

        Public Sub BindPdf(ByVal inputFile As String)
            PdfFn = inputFile
        End Sub

        Public Sub ExtractImage()
            PageFiles.Clear()
            WorkFolder = IO.Path.Combine(IO.Path.GetTempPath(), "pdfpages_" & Guid.NewGuid.ToString("N"))
            IO.Directory.CreateDirectory(WorkFolder)
            Dim Output As String = String.Empty
            If Not Poppler.Run("pdftoppm", String.Format("-r 200 -gray -tiff -tiffcompression lzw ""{0}"" ""{1}""", PdfFn, IO.Path.Combine(WorkFolder, "page")), Output) Then
                Throw New InvalidOperationException("Unable to convert " & PdfFn & ": " & Output)
            End If
            ' pdftoppm pads page numbers to one width, so name order is page order.
            For Each fn As String In IO.Directory.GetFiles(WorkFolder, "page*.tif").OrderBy(Function(f) f, StringComparer.Ordinal)
                PageFiles.Enqueue(fn)
            Next
        End Sub

        Public Function HasNextImage() As Boolean
            If PageFiles.Count = 0 AndAlso WorkFolder IsNot Nothing Then
                IO.Directory.Delete(WorkFolder, True)
                WorkFolder = Nothing
            End If
            Return PageFiles.Count > 0
        End Function

        Public Sub GetNextImage(ByVal outputFile As String, ByVal format As Drawing.Imaging.ImageFormat)
            Dim PageFn As String = PageFiles.Dequeue()
            If format.Equals(Drawing.Imaging.ImageFormat.Tiff) Then
                IO.File.Copy(PageFn, outputFile, True)
            Else
                Using Page As Drawing.Image = Drawing.Image.FromFile(PageFn)
                    Page.Save(outputFile, format)
                End Using
            End If
            IO.File.Delete(PageFn)
        End Sub
    End Class

    Friend Module Poppler
        ''' <summary>Runs a poppler-utils tool; output gets what it wrote, errors included.</summary>
        Friend Function Run(ByVal tool As String, ByVal arguments As String, ByRef output As String) As Boolean
            Dim psi As New ProcessStartInfo(tool, arguments)
            psi.UseShellExecute = False
            psi.RedirectStandardOutput = True
            psi.RedirectStandardError = True
            Try
                Using p As Process = Process.Start(psi)
                    Dim ErrText As Threading.Tasks.Task(Of String) = p.StandardError.ReadToEndAsync()
                    output = p.StandardOutput.ReadToEnd()
                    p.WaitForExit()
                    output &= ErrText.Result
                    Return p.ExitCode = 0
                End Using
            Catch ex As ComponentModel.Win32Exception
                output = tool & " not found: " & ex.Message
                Return False
            End Try
        End Function
    End Module

End Namespace
