' Lets the user pick an IIS website and one of its web applications on a named server, then hands
' back the chosen application's name and path. The caller sets ServerName, and optionally
' WebAppName, before showing the form. The Load handler builds an IISAdmin for that server and
' fills the website list, preselecting a matching site and application when a name was supplied.
' Choosing a site stores its last path segment in configuration and reloads the application list.
' OK copies the chosen row into WebAppName and WebAppPath.
Imports ICTool.cfgLogic

Public Class frmIISAppDetails
    Inherits System.Windows.Forms.Form

    Private _serverName As String
    ''' <summary>
    ''' Created in the Load handler from ServerName, and used by every later list refresh.
    ''' </summary>
    Private _iisAd As IISAdmin
    Private _webAppName As String
    Private _webAppPath As String
    Private _webSiteName As String

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub


    Public Property ServerName() As String
        Get
            Return _serverName
        End Get
        Set(ByVal Value As String)
            _serverName = Value
        End Set
    End Property

    Public Property WebAppName() As String
        Get
            Return _webAppName
        End Get
        Set(ByVal Value As String)
            _webAppName = Value
        End Set
    End Property

    Public Property IISSiteName() As String
        Get
            Return _webSiteName
        End Get
        Set(ByVal Value As String)
            _webSiteName = Value
        End Set
    End Property

    Public Property WebAppPath() As String
        Get
            Return _webAppPath
        End Get
        Set(ByVal Value As String)
            _webAppPath = Value
        End Set
    End Property

    Private Property IISAd() As IISAdmin
        Get
            Return _iisAd
        End Get
        Set(ByVal Value As IISAdmin)
            _iisAd = Value
        End Set
    End Property


    Private Sub frmIISAppDetails_Load(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles MyBase.Load
        Dim itemIndex As Integer

        'set text from the stored values
        txtServerName.Text = ServerName

        'create the IISAdmin object
        IISAd = New IISAdmin(ServerName)

        'populate the controls
        Try
            ' With no preset application, every site is listed and nothing is selected, so the
            ' user must choose.
            If WebAppName.Length = 0 Then
                cboWebsites.DataSource = IISAd.ListWebSites("", -1, "", "")
                cboWebsites.SelectedIndex = -1

            Else
                ' itemIndex starts at -1 and is read after the call as the site position to
                ' select. If it is still -1, the preset application was not found.
                itemIndex = -1

                cboWebsites.DataSource = IISAd.ListWebSites(WebAppName, itemIndex, "", "")
                cboWebsites.SelectedIndex = itemIndex


                If ((itemIndex >= 0)) Then
                    ' The index is reset so the application lookup reports its own match rather
                    ' than the site's position.
                    itemIndex = -1
                    lstWebApplications.DataSource = IISAd.ListVDs(CStr(cboWebsites.SelectedValue), WebAppName, itemIndex, "", "")
                    lstWebApplications.SelectedIndex = itemIndex
                Else
                    MsgBox("Note: The specified web application does not exist on the web server.")
                End If


            End If
        Catch ex As Exception

            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub cboWebsites_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboWebsites.SelectionChangeCommitted

        IISSiteName = CStr(cboWebsites.SelectedValue)
        ' Keeps only the text after the last slash, so "x/y/z" becomes "z". With no slash,
        ' LastIndexOf gives -1, and the whole value is kept.
        IISSiteName = IISSiteName.Substring(IISSiteName.LastIndexOf("/") + 1)
        ConfigSupport.SetCfgItemValue("iisSiteName", IISSiteName)

        LoadWebApplications()
    End Sub

    Private Sub LoadWebApplications()
        'populate the control
        Try
            ' Lists the applications of the selected site without preselecting one, so OK refuses
            ' until the user picks.
            lstWebApplications.DataSource = IISAd.ListVDs(CStr(cboWebsites.SelectedValue), "", -1, "", "")
            lstWebApplications.SelectedIndex = -1
        Catch ex As Exception

            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If lstWebApplications.SelectedIndex >= 0 Then
            ' Reads the name from column 0 of the bound table row at the selected position. The
            ' path comes from the list's SelectedValue.
            _webAppName = CStr(CType(lstWebApplications.DataSource, DataTable).Rows(lstWebApplications.SelectedIndex).Item(0))
            _webAppPath = CStr(lstWebApplications.SelectedValue)
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Else
            MsgBox("Please select a web application.")
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Setting DialogResult on a modal form closes it, so Close is not needed here.
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub btnCreateNewWebApp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCreateNewWebApp.Click

        Dim newWebAppUI As New frmNewWebApp

        MsgBox("Not yet implemented")
    End Sub


    Private Sub cboWebsites_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboWebsites.SelectedIndexChanged

    End Sub
End Class
