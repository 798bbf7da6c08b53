<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIISAppDetails
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblServerName As System.Windows.Forms.Label
    Friend WithEvents txtServerName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboWebsites As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lstWebApplications As System.Windows.Forms.ListBox
    Friend WithEvents btnCreateNewWebApp As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblServerName = New System.Windows.Forms.Label
        Me.txtServerName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboWebsites = New System.Windows.Forms.ComboBox
        Me.lstWebApplications = New System.Windows.Forms.ListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnCreateNewWebApp = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblServerName
        '
        Me.lblServerName.Location = New System.Drawing.Point(8, 16)
        Me.lblServerName.Name = "lblServerName"
        Me.lblServerName.Size = New System.Drawing.Size(72, 24)
        Me.lblServerName.TabIndex = 0
        Me.lblServerName.Text = "Server Name"
        Me.lblServerName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtServerName
        '
        Me.txtServerName.Location = New System.Drawing.Point(88, 16)
        Me.txtServerName.Name = "txtServerName"
        Me.txtServerName.ReadOnly = True
        Me.txtServerName.Size = New System.Drawing.Size(232, 20)
        Me.txtServerName.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Website"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboWebsites
        '
        Me.cboWebsites.DisplayMember = "Name"
        Me.cboWebsites.Location = New System.Drawing.Point(88, 48)
        Me.cboWebsites.Name = "cboWebsites"
        Me.cboWebsites.Size = New System.Drawing.Size(232, 21)
        Me.cboWebsites.TabIndex = 3
        Me.cboWebsites.ValueMember = "Path"
        '
        'lstWebApplications
        '
        Me.lstWebApplications.DisplayMember = "Name"
        Me.lstWebApplications.Location = New System.Drawing.Point(88, 80)
        Me.lstWebApplications.Name = "lstWebApplications"
        Me.lstWebApplications.Size = New System.Drawing.Size(232, 121)
        Me.lstWebApplications.TabIndex = 4
        Me.lstWebApplications.ValueMember = "Path"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 24)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Application"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(160, 216)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(248, 216)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        '
        'btnCreateNewWebApp
        '
        Me.btnCreateNewWebApp.Location = New System.Drawing.Point(8, 216)
        Me.btnCreateNewWebApp.Name = "btnCreateNewWebApp"
        Me.btnCreateNewWebApp.Size = New System.Drawing.Size(128, 23)
        Me.btnCreateNewWebApp.TabIndex = 8
        Me.btnCreateNewWebApp.Text = "Create New Web App"
        '
        'frmIISAppDetails
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(330, 247)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCreateNewWebApp)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lstWebApplications)
        Me.Controls.Add(Me.cboWebsites)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtServerName)
        Me.Controls.Add(Me.lblServerName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmIISAppDetails"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IIS Application"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
