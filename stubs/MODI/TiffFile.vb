' Part of the MODI replacement (see Document.vb): reads and writes multi-page TIFF files through
' LibTiff.NET, since System.Drawing on Mono can neither add pages to a TIFF nor tell a page's bits.
Imports BitMiracle.LibTiff.Classic

Friend Module TiffFile

    ''' <summary>
    ''' Every page of the file as a 32-bit bitmap, with the bits per pixel the file stores.
    ''' </summary>
    Friend Function Read(ByVal fn As String) As List(Of Image)
        Dim Pages As New List(Of Image)
        Using tif As Tiff = Tiff.Open(fn, "r")
            If tif Is Nothing Then Throw New Runtime.InteropServices.COMException("Unable to open image file " & fn)
            Do
                Dim w As Integer = tif.GetField(TiffTag.IMAGEWIDTH)(0).ToInt()
                Dim h As Integer = tif.GetField(TiffTag.IMAGELENGTH)(0).ToInt()
                Dim Bits As Integer = tif.GetFieldDefaulted(TiffTag.BITSPERSAMPLE)(0).ToInt() * tif.GetFieldDefaulted(TiffTag.SAMPLESPERPIXEL)(0).ToInt()
                Dim Dpi As Single = 200
                If tif.GetField(TiffTag.XRESOLUTION) IsNot Nothing Then Dpi = tif.GetField(TiffTag.XRESOLUTION)(0).ToFloat()
                Dim Raster(w * h - 1) As Integer
                If Not tif.ReadRGBAImageOriented(w, h, Raster, Orientation.TOPLEFT) Then Throw New Runtime.InteropServices.COMException("Unable to read image file " & fn)
                ' LibTiff packs R in the low byte; a 32-bit ARGB bitmap wants B there.
                For i As Integer = 0 To Raster.Length - 1
                    Dim p As Integer = Raster(i)
                    Raster(i) = (p And &HFF00FF00) Or ((p And &HFF) << 16) Or ((p >> 16) And &HFF)
                Next
                Dim Picture As New Drawing.Bitmap(w, h, Drawing.Imaging.PixelFormat.Format32bppArgb)
                Picture.SetResolution(Dpi, Dpi)
                Dim Data As Drawing.Imaging.BitmapData = Picture.LockBits(New Drawing.Rectangle(0, 0, w, h), Drawing.Imaging.ImageLockMode.WriteOnly, Picture.PixelFormat)
                For y As Integer = 0 To h - 1
                    Runtime.InteropServices.Marshal.Copy(Raster, y * w, Data.Scan0 + y * Data.Stride, w)
                Next
                Picture.UnlockBits(Data)
                Pages.Add(New Image(Picture, Bits, New Layout))
            Loop While tif.ReadDirectory()
        End Using
        Return Pages
    End Function

    ''' <summary>
    ''' Writes the pages as one TIFF: 1-bit pages with CCITT group 4, 2 to 8-bit pages as 8-bit
    ''' grey and deeper pages as 24-bit colour, both LZW compressed.
    ''' </summary>
    Friend Sub Write(ByVal fn As String, ByVal pages As List(Of Image))
        Using tif As Tiff = Tiff.Open(fn, "w")
            If tif Is Nothing Then Throw New Runtime.InteropServices.COMException("Unable to write image file " & fn)
            For n As Integer = 0 To pages.Count - 1
                Dim Picture As Drawing.Bitmap = pages(n).Picture
                Dim w As Integer = Picture.Width, h As Integer = Picture.Height
                Dim Samples As Integer = If(pages(n).BitsPerPixel > 8, 3, 1)
                Dim Bits As Integer = If(pages(n).BitsPerPixel = 1, 1, 8)
                tif.SetField(TiffTag.SUBFILETYPE, FileType.PAGE)
                tif.SetField(TiffTag.PAGENUMBER, n, pages.Count)
                tif.SetField(TiffTag.IMAGEWIDTH, w)
                tif.SetField(TiffTag.IMAGELENGTH, h)
                tif.SetField(TiffTag.BITSPERSAMPLE, Bits)
                tif.SetField(TiffTag.SAMPLESPERPIXEL, Samples)
                tif.SetField(TiffTag.ROWSPERSTRIP, h)
                tif.SetField(TiffTag.PLANARCONFIG, PlanarConfig.CONTIG)
                tif.SetField(TiffTag.XRESOLUTION, Picture.HorizontalResolution)
                tif.SetField(TiffTag.YRESOLUTION, Picture.VerticalResolution)
                tif.SetField(TiffTag.RESOLUTIONUNIT, ResUnit.INCH)
                If Bits = 1 Then
                    tif.SetField(TiffTag.PHOTOMETRIC, Photometric.MINISWHITE)
                    tif.SetField(TiffTag.COMPRESSION, Compression.CCITTFAX4)
                Else
                    tif.SetField(TiffTag.PHOTOMETRIC, If(Samples = 3, Photometric.RGB, Photometric.MINISBLACK))
                    tif.SetField(TiffTag.COMPRESSION, Compression.LZW)
                End If

                Dim Data As Drawing.Imaging.BitmapData = Picture.LockBits(New Drawing.Rectangle(0, 0, w, h), Drawing.Imaging.ImageLockMode.ReadOnly, Drawing.Imaging.PixelFormat.Format32bppArgb)
                Dim Row(w - 1) As Integer
                Dim Line(If(Bits = 1, (w + 7) \ 8, w * Samples) - 1) As Byte
                For y As Integer = 0 To h - 1
                    Runtime.InteropServices.Marshal.Copy(Data.Scan0 + y * Data.Stride, Row, 0, w)
                    Array.Clear(Line, 0, Line.Length)
                    For x As Integer = 0 To w - 1
                        Dim r As Integer = (Row(x) >> 16) And &HFF, g As Integer = (Row(x) >> 8) And &HFF, b As Integer = Row(x) And &HFF
                        If Samples = 3 Then
                            Line(3 * x) = CByte(r) : Line(3 * x + 1) = CByte(g) : Line(3 * x + 2) = CByte(b)
                        ElseIf Bits = 8 Then
                            Line(x) = CByte((r * 299 + g * 587 + b * 114) \ 1000)
                        ElseIf (r * 299 + g * 587 + b * 114) < 128000 Then
                            Line(x >> 3) = Line(x >> 3) Or CByte(&H80 >> (x And 7))
                        End If
                    Next
                    tif.WriteScanline(Line, y)
                Next
                Picture.UnlockBits(Data)
                tif.WriteDirectory()
            Next
        End Using
    End Sub

End Module
