''' <summary>
''' Grid edits the PartConfig table of dsSiteConfig, bound in InitializeComponent.
''' </summary>
Public Class frmSiteConfig
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class
