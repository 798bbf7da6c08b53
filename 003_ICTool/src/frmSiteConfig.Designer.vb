Partial Class frmSiteConfig
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grdSite As System.Windows.Forms.DataGrid
    Friend WithEvents dsPageConfig As Global.Bradenex.DashboardRemoteInterface.PageConfig
    Friend WithEvents dsSiteConfig As Global.Bradenex.DashboardRemoteInterface.PageConfig
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grdSite = New System.Windows.Forms.DataGrid
        Me.dsPageConfig = New Global.Bradenex.DashboardRemoteInterface.PageConfig
        Me.dsSiteConfig = New Global.Bradenex.DashboardRemoteInterface.PageConfig
        CType(Me.grdSite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPageConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsSiteConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdSite
        '
        Me.grdSite.DataMember = "PartConfig"
        Me.grdSite.DataSource = Me.dsSiteConfig
        Me.grdSite.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grdSite.Location = New System.Drawing.Point(0, 16)
        Me.grdSite.Name = "grdSite"
        Me.grdSite.Size = New System.Drawing.Size(648, 216)
        Me.grdSite.TabIndex = 0
        '
        'dsPageConfig
        '
        Me.dsPageConfig.DataSetName = "PageConfig"
        Me.dsPageConfig.Locale = New System.Globalization.CultureInfo("en-US")
        '
        'dsSiteConfig
        '
        Me.dsSiteConfig.DataSetName = "PageConfig"
        Me.dsSiteConfig.Locale = New System.Globalization.CultureInfo("en-US")
        '
        'frmSiteConfig
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(656, 262)
        Me.Controls.Add(Me.grdSite)
        Me.Name = "frmSiteConfig"
        Me.Text = "Part Configuration Editor"
        CType(Me.grdSite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPageConfig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsSiteConfig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
