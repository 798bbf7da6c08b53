<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPageTraceSettings
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.lbSettings = New System.Windows.Forms.ListBox()
        Me.btnDisable = New System.Windows.Forms.Button()
        Me.btnKeep = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblInfo
        '
        Me.lblInfo.Location = New System.Drawing.Point(12, 9)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(360, 34)
        Me.lblInfo.Text = "The site runs with tracing and debugging aids that slow it down. Disable them for production use?"
        '
        'lbSettings
        '
        Me.lbSettings.Location = New System.Drawing.Point(12, 48)
        Me.lbSettings.Name = "lbSettings"
        Me.lbSettings.Size = New System.Drawing.Size(360, 69)
        '
        'btnDisable
        '
        Me.btnDisable.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btnDisable.Location = New System.Drawing.Point(156, 127)
        Me.btnDisable.Name = "btnDisable"
        Me.btnDisable.Size = New System.Drawing.Size(105, 23)
        Me.btnDisable.Text = "Disable tracing"
        '
        'btnKeep
        '
        Me.btnKeep.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnKeep.Location = New System.Drawing.Point(267, 127)
        Me.btnKeep.Name = "btnKeep"
        Me.btnKeep.Size = New System.Drawing.Size(105, 23)
        Me.btnKeep.Text = "Keep tracing"
        '
        'frmPageTraceSettings
        '
        Me.AcceptButton = Me.btnDisable
        Me.CancelButton = Me.btnKeep
        Me.ClientSize = New System.Drawing.Size(384, 162)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.lbSettings)
        Me.Controls.Add(Me.btnDisable)
        Me.Controls.Add(Me.btnKeep)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPageTraceSettings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Page Trace Settings"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents lbSettings As System.Windows.Forms.ListBox
    Friend WithEvents btnDisable As System.Windows.Forms.Button
    Friend WithEvents btnKeep As System.Windows.Forms.Button
End Class
