''' <summary>The name and folder of a new IIS web application (frmIISAppDetails).</summary>
Public Class frmNewWebApp

    Public Property AppName As String
        Get
            Return txtAppName.Text.Trim
        End Get
        Set(ByVal value As String)
            txtAppName.Text = value
        End Set
    End Property

    Public Property PhysicalPath As String
        Get
            Return txtPhysicalPath.Text.Trim
        End Get
        Set(ByVal value As String)
            txtPhysicalPath.Text = value
        End Set
    End Property

End Class
