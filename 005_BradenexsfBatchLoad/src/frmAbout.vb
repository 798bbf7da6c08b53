''' <summary>
''' The program's name, version and copyright.
''' </summary>
Public Class frmAbout

    ''' <summary>The product name and version of this program, e.g. "BradenexsfBatchLoad 1.0.0.0".</summary>
    Public Shared ReadOnly Property VersionNow() As String
        Get
            Return String.Format("{0} {1}", Application.ProductName, Application.ProductVersion)
        End Get
    End Property

    Private Sub frmAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        lblVersion.Text = VersionNow & vbCrLf & My.Application.Info.Copyright
    End Sub

End Class
