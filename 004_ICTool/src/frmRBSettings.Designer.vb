Partial Class frmRBSettings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    Friend WithEvents lblNoOfDays As System.Windows.Forms.Label
    Friend WithEvents lblNoOfFolders As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents nudNoOfDays As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudNoOfFolders As System.Windows.Forms.NumericUpDown

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblNoOfDays = New System.Windows.Forms.Label()
        Me.lblNoOfFolders = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.nudNoOfDays = New System.Windows.Forms.NumericUpDown()
        Me.nudNoOfFolders = New System.Windows.Forms.NumericUpDown()
        CType(Me.nudNoOfDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudNoOfFolders, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblNoOfDays
        '
        Me.lblNoOfDays.Location = New System.Drawing.Point(24, 8)
        Me.lblNoOfDays.Name = "lblNoOfDays"
        Me.lblNoOfDays.Size = New System.Drawing.Size(256, 24)
        Me.lblNoOfDays.TabIndex = 0
        Me.lblNoOfDays.Text = "Number of days to keep Rollback Folders "
        Me.lblNoOfDays.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNoOfFolders
        '
        Me.lblNoOfFolders.Location = New System.Drawing.Point(24, 32)
        Me.lblNoOfFolders.Name = "lblNoOfFolders"
        Me.lblNoOfFolders.Size = New System.Drawing.Size(256, 24)
        Me.lblNoOfFolders.TabIndex = 2
        Me.lblNoOfFolders.Text = "Maximum number of Rollback Folders "
        Me.lblNoOfFolders.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(88, 64)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(168, 64)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        '
        'nudNoOfDays
        '
        Me.nudNoOfDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudNoOfDays.Location = New System.Drawing.Point(288, 8)
        Me.nudNoOfDays.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.nudNoOfDays.Minimum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.nudNoOfDays.Name = "nudNoOfDays"
        Me.nudNoOfDays.Size = New System.Drawing.Size(48, 22)
        Me.nudNoOfDays.TabIndex = 8
        Me.nudNoOfDays.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudNoOfDays.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'nudNoOfFolders
        '
        Me.nudNoOfFolders.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudNoOfFolders.Location = New System.Drawing.Point(288, 32)
        Me.nudNoOfFolders.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.nudNoOfFolders.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudNoOfFolders.Name = "nudNoOfFolders"
        Me.nudNoOfFolders.Size = New System.Drawing.Size(48, 22)
        Me.nudNoOfFolders.TabIndex = 9
        Me.nudNoOfFolders.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudNoOfFolders.Value = New Decimal(New Integer() {9, 0, 0, 0})
        '
        'frmRBSettings
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(338, 95)
        Me.ControlBox = False
        Me.Controls.Add(Me.nudNoOfFolders)
        Me.Controls.Add(Me.nudNoOfDays)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblNoOfFolders)
        Me.Controls.Add(Me.lblNoOfDays)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRBSettings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Rollback Settings"
        CType(Me.nudNoOfDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudNoOfFolders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
