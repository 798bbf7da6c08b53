' Replacement for Aspose.Pdf's License class. This replacement holds no licence and validates
' none: SetLicense always refuses, as with a licence file that is missing.

Public Class License
    Public Property Embedded As Boolean

    Public Sub SetLicense(ByVal licenseName As String)
        Throw New IO.FileNotFoundException("No licence is available to this replacement", licenseName)
    End Sub
End Class
