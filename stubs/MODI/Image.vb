' Replacement for MODI's Image, Layout and Word (see Document.vb): a page, its recognised text and
' its words with the line each stands on. Recognition is done by Debian's tesseract-ocr.

''' <summary>
''' One page. Its Layout is empty until the document's OCR has run.
''' </summary>
Public Class Image
    Friend ReadOnly Picture As Drawing.Bitmap
    Private ReadOnly Bits As Integer
    Private PageLayout As Layout

    Friend Sub New(ByVal picture As Drawing.Bitmap, ByVal bitsPerPixel As Integer, ByVal layout As Layout)
        Me.Picture = picture
        Me.Bits = bitsPerPixel
        Me.PageLayout = layout
    End Sub

    ''' <summary>The bits per pixel stored in the file, e.g. 1 for a black and white scan.</summary>
    Public ReadOnly Property BitsPerPixel As Integer
        Get
            Return Bits
        End Get
    End Property

    Public ReadOnly Property Layout As Layout
        Get
            Return PageLayout
        End Get
    End Property

    ''' <summary>
    ''' A copy of the page scaled to fit 150 x 200 pixels.
    ''' </summary>
    Public Function Thumbnail(ByVal Size As MiTHUMBNAIL_SIZE) As stdole.IPictureDisp
        Dim Scale As Double = Math.Min(150 / Picture.Width, 200 / Picture.Height)
        Dim Thumb As New Drawing.Bitmap(Math.Max(1, CInt(Picture.Width * Scale)), Math.Max(1, CInt(Picture.Height * Scale)))
        Using g As Drawing.Graphics = Drawing.Graphics.FromImage(Thumb)
            g.InterpolationMode = Drawing.Drawing2D.InterpolationMode.HighQualityBilinear
            g.DrawImage(Picture, 0, 0, Thumb.Width, Thumb.Height)
        End Using
        Return New stdole.StdPicture(Thumb)
    End Function

    ''' <summary>
    ''' Runs tesseract on the page and replaces the layout with its words. Words keep tesseract's
    ''' reading order; LineId numbers the lines of the page from 0 in that order.
    ''' </summary>
    Friend Sub Recognize(ByVal language As String)
        Dim PageFn As String = IO.Path.Combine(IO.Path.GetTempPath(), "modi_" & Guid.NewGuid.ToString("N") & ".tif")
        Try
            TiffFile.Write(PageFn, New List(Of Image)({Me}))
            Dim psi As New ProcessStartInfo("tesseract", String.Format("""{0}"" stdout -l {1} tsv", PageFn, language))
            psi.UseShellExecute = False
            psi.RedirectStandardOutput = True
            psi.RedirectStandardError = True
            Dim Tsv As String
            Using p As Process = Process.Start(psi)
                Dim ErrText As Threading.Tasks.Task(Of String) = p.StandardError.ReadToEndAsync()
                Tsv = p.StandardOutput.ReadToEnd()
                p.WaitForExit()
                If p.ExitCode <> 0 Then Throw New Runtime.InteropServices.COMException("OCR running error: " & ErrText.Result)
            End Using
            PageLayout = Layout.FromTsv(Tsv)
        Catch ex As ComponentModel.Win32Exception
            Throw New Runtime.InteropServices.COMException("OCR engine (tesseract) not found: " & ex.Message)
        Finally
            IO.File.Delete(PageFn)
        End Try
    End Sub
End Class

Public Class Layout
    Private ReadOnly WordList As New List(Of Word)
    Private ReadOnly PageText As New Text.StringBuilder

    Public ReadOnly Property Words As IList(Of Word)
        Get
            Return WordList.AsReadOnly()
        End Get
    End Property

    ''' <summary>Lines of words joined by spaces, one line per text line.</summary>
    Public ReadOnly Property Text As String
        Get
            Return PageText.ToString()
        End Get
    End Property

    ''' <summary>The number of recognised characters, spaces and line ends left out.</summary>
    Public ReadOnly Property NumChars As Integer
        Get
            Return WordList.Sum(Function(w) w.Text.Length)
        End Get
    End Property

    ''' <summary>
    ''' Reads tesseract's TSV: level, page, block, paragraph, line, word, left, top, width, height,
    ''' confidence, text. Level 5 rows are words; block, paragraph and line name their line.
    ''' </summary>
    Friend Shared Function FromTsv(ByVal tsv As String) As Layout
        Dim Result As New Layout
        Dim LineKey As String = Nothing, LineId As Integer = -1
        For Each Row As String In tsv.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim Cells As String() = Row.TrimEnd(ChrW(13)).Split(ControlChars.Tab)
            If Cells.Length < 12 OrElse Cells(0) <> "5" OrElse Cells(11).Trim.Length = 0 Then Continue For
            Dim Key As String = String.Join(".", Cells, 2, 3)
            If Key <> LineKey Then
                LineKey = Key
                LineId += 1
                If LineId > 0 Then Result.PageText.Append(vbCrLf)
            Else
                Result.PageText.Append(" ")
            End If
            Result.PageText.Append(Cells(11).Trim)
            Result.WordList.Add(New Word(Cells(11).Trim, LineId))
        Next
        Return Result
    End Function
End Class

Public Class Word
    Private ReadOnly WordText As String
    Private ReadOnly Line As Integer

    Friend Sub New(ByVal text As String, ByVal lineId As Integer)
        WordText = text
        Line = lineId
    End Sub

    Public ReadOnly Property Text As String
        Get
            Return WordText
        End Get
    End Property

    Public ReadOnly Property LineId As Integer
        Get
            Return Line
        End Get
    End Property
End Class
