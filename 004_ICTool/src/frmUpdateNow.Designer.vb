<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmUpdateNow
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        Me.lblRelease = New System.Windows.Forms.Label()
        Me.lblTarget = New System.Windows.Forms.Label()
        Me.chkRollback = New System.Windows.Forms.CheckBox()
        Me.btnRBSettings = New System.Windows.Forms.Button()
        Me.pbProgress = New System.Windows.Forms.ProgressBar()
        Me.lbStatus = New System.Windows.Forms.ListBox()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblRelease
        '
        Me.lblRelease.Location = New System.Drawing.Point(12, 9)
        Me.lblRelease.Name = "lblRelease"
        Me.lblRelease.Size = New System.Drawing.Size(560, 20)
        '
        'lblTarget
        '
        Me.lblTarget.Location = New System.Drawing.Point(12, 32)
        Me.lblTarget.Name = "lblTarget"
        Me.lblTarget.Size = New System.Drawing.Size(560, 20)
        '
        'chkRollback
        '
        Me.chkRollback.Location = New System.Drawing.Point(12, 56)
        Me.chkRollback.Name = "chkRollback"
        Me.chkRollback.Size = New System.Drawing.Size(200, 20)
        Me.chkRollback.Text = "Keep a rollback folder"
        '
        'btnRBSettings
        '
        Me.btnRBSettings.Location = New System.Drawing.Point(218, 54)
        Me.btnRBSettings.Name = "btnRBSettings"
        Me.btnRBSettings.Size = New System.Drawing.Size(120, 23)
        Me.btnRBSettings.Text = "Rollback settings..."
        '
        'pbProgress
        '
        Me.pbProgress.Location = New System.Drawing.Point(12, 84)
        Me.pbProgress.Name = "pbProgress"
        Me.pbProgress.Size = New System.Drawing.Size(560, 18)
        '
        'lbStatus
        '
        Me.lbStatus.HorizontalScrollbar = True
        Me.lbStatus.Location = New System.Drawing.Point(12, 108)
        Me.lbStatus.Name = "lbStatus"
        Me.lbStatus.Size = New System.Drawing.Size(560, 160)
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(416, 277)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(75, 23)
        Me.btnStart.Text = "Update"
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(497, 277)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.Text = "Close"
        '
        'frmUpdateNow
        '
        Me.AcceptButton = Me.btnStart
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(584, 312)
        Me.Controls.Add(Me.lblRelease)
        Me.Controls.Add(Me.lblTarget)
        Me.Controls.Add(Me.chkRollback)
        Me.Controls.Add(Me.btnRBSettings)
        Me.Controls.Add(Me.pbProgress)
        Me.Controls.Add(Me.lbStatus)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUpdateNow"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Update Now"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents lblRelease As System.Windows.Forms.Label
    Friend WithEvents lblTarget As System.Windows.Forms.Label
    Friend WithEvents chkRollback As System.Windows.Forms.CheckBox
    Friend WithEvents btnRBSettings As System.Windows.Forms.Button
    Friend WithEvents pbProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents lbStatus As System.Windows.Forms.ListBox
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
