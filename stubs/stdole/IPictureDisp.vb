' Replacement for stdole.IPictureDisp (OLE Automation): a picture whose Handle is a GDI+ bitmap
' handle that System.Drawing.Image.FromHbitmap reads back. Only what the thumbnail needs.

Public Interface IPictureDisp
    ReadOnly Property Handle As Long
End Interface

''' <summary>
''' Owns the bitmap it is given; Handle hands out a new bitmap handle on each call.
''' </summary>
Public Class StdPicture
    Implements IPictureDisp

    Private ReadOnly Picture As System.Drawing.Bitmap

    Public Sub New(ByVal picture As System.Drawing.Bitmap)
        Me.Picture = picture
    End Sub

    Public ReadOnly Property Handle As Long Implements IPictureDisp.Handle
        Get
            Return Picture.GetHbitmap().ToInt64()
        End Get
    End Property
End Class
