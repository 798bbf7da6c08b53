' Replacement for Microsoft Office Document Imaging (MODI), the Office OCR COM library: only the
' members the batch loader calls. Pages are read and written as TIFF through LibTiff.NET, held as
' System.Drawing bitmaps and recognised by Debian's tesseract-ocr.

Public Enum MiLANGUAGES
    miLANG_SYSDEFAULT = 2048
End Enum

Public Enum MiFILE_FORMAT
    miFILE_FORMAT_TIFF = 1
End Enum

Public Enum MiCOMP_LEVEL
    miCOMP_LEVEL_HIGH = 2
End Enum

Public Enum MiTHUMBNAIL_SIZE
    miTHUMB_SIZE_MEDIUM = 2
End Enum

Public Interface Document
    Event OnOCRProgress(ByVal Progress As Integer, ByRef Cancel As Boolean)
    ReadOnly Property Images As Images
    ReadOnly Property Dirty As Boolean
    Sub Create(ByVal FileOpen As String)
    Sub OCR(ByVal LangId As MiLANGUAGES, ByVal OCROrientImage As Boolean, ByVal OCRStraightenImage As Boolean)
    Sub Save()
    Sub SaveAs(ByVal FileName As String, ByVal FileFormat As MiFILE_FORMAT, ByVal CompLevel As MiCOMP_LEVEL)
    Sub Close(ByVal SaveCall As Boolean)
End Interface

''' <summary>
''' A document of TIFF pages. Dirty means pages were added since the file was read or written;
''' recognised text lives only in memory, so OCR does not make a document dirty.
''' </summary>
Public Class DocumentClass
    Implements Document

    Public Event OnOCRProgress(ByVal Progress As Integer, ByRef Cancel As Boolean) Implements Document.OnOCRProgress

    Private FileName As String = String.Empty
    Private ReadOnly PageList As New Images(Me)
    Friend IsDirty As Boolean

    Public ReadOnly Property Images As Images Implements Document.Images
        Get
            Return PageList
        End Get
    End Property

    Public ReadOnly Property Dirty As Boolean Implements Document.Dirty
        Get
            Return IsDirty
        End Get
    End Property

    ''' <summary>
    ''' Reads the pages of a TIFF file; an empty name starts a document with no pages.
    ''' </summary>
    Public Sub Create(ByVal FileOpen As String) Implements Document.Create
        PageList.Clear()
        FileName = FileOpen
        IsDirty = False
        If Not String.IsNullOrEmpty(FileOpen) Then PageList.Pages.AddRange(TiffFile.Read(FileOpen))
    End Sub

    ''' <summary>
    ''' Recognises every page in the system language (English here), reporting progress per page.
    ''' </summary>
    Public Sub OCR(ByVal LangId As MiLANGUAGES, ByVal OCROrientImage As Boolean, ByVal OCRStraightenImage As Boolean) Implements Document.OCR
        Dim Cancel As Boolean = False
        For n As Integer = 0 To PageList.Count - 1
            PageList(n).Recognize("eng")
            RaiseEvent OnOCRProgress(CInt(100 * (n + 1) / PageList.Count), Cancel)
            If Cancel Then Exit For
        Next
    End Sub

    Public Sub Save() Implements Document.Save
        If String.IsNullOrEmpty(FileName) Then Throw New Runtime.InteropServices.COMException("The document has no file name")
        TiffFile.Write(FileName, PageList.Pages)
        IsDirty = False
    End Sub

    Public Sub SaveAs(ByVal FileName As String, ByVal FileFormat As MiFILE_FORMAT, ByVal CompLevel As MiCOMP_LEVEL) Implements Document.SaveAs
        Me.FileName = FileName
        Save()
    End Sub

    Public Sub Close(ByVal SaveCall As Boolean) Implements Document.Close
        If SaveCall AndAlso IsDirty Then Save()
        PageList.Clear()
        IsDirty = False
    End Sub
End Class

''' <summary>
''' The pages of a document. Add copies the page, pixels and recognised text, into this document.
''' </summary>
Public Class Images
    Friend ReadOnly Pages As New List(Of Image)
    Private ReadOnly Owner As DocumentClass

    Friend Sub New(ByVal owner As DocumentClass)
        Me.Owner = owner
    End Sub

    Public ReadOnly Property Count As Integer
        Get
            Return Pages.Count
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal index As Integer) As Image
        Get
            Return Pages(index)
        End Get
    End Property

    Public Sub Add(ByVal Image As Image, ByVal Before As Object)
        Dim Page As New Image(CType(Image.Picture.Clone(), Drawing.Bitmap), Image.BitsPerPixel, Image.Layout)
        If Before Is Nothing Then Pages.Add(Page) Else Pages.Insert(Pages.IndexOf(CType(Before, Image)), Page)
        Owner.IsDirty = True
    End Sub

    Friend Sub Clear()
        For Each Page As Image In Pages
            Page.Picture.Dispose()
        Next
        Pages.Clear()
    End Sub
End Class
