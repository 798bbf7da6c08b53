''' <summary>
''' Asks for the password when the configuration holds none. HashedPW is salted and hashed as the
''' configuration's password box stores it.
''' </summary>
Public Class frmPW

    Private ReadOnly dsConfig As dsBatchLoadConfig

    Public Sub New(ByVal ds As dsBatchLoadConfig)
        InitializeComponent()
        dsConfig = ds
    End Sub

    Public Property SiteInfo() As String
        Get
            Return lblSiteInfo.Text
        End Get
        Set(ByVal value As String)
            lblSiteInfo.Text = value
        End Set
    End Property

    Public ReadOnly Property HashedPW() As String
        Get
            Return UtilityToolkit.IO.HashForString(txtPW.Text.Trim, dsConfig.Config(0).UserName.ToLower.Trim & "@")
        End Get
    End Property

End Class
