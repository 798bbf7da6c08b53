<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDBPaths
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
    Friend WithEvents ctiMDF As CfgTextItem
    Friend WithEvents ctiNDF As CfgTextItem
    Friend WithEvents ctiLDF As CfgTextItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ctiMDF = New ICTool.CfgTextItem
        Me.ctiNDF = New ICTool.CfgTextItem
        Me.ctiLDF = New ICTool.CfgTextItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'ctiMDF
        '
        Me.ctiMDF.Caption = "MDF"
        Me.ctiMDF.LabelWidth = 60
        Me.ctiMDF.Location = New System.Drawing.Point(8, 40)
        Me.ctiMDF.Name = "ctiMDF"
        Me.ctiMDF.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiMDF.Size = New System.Drawing.Size(392, 20)
        Me.ctiMDF.StateMsg = Nothing
        Me.ctiMDF.TabIndex = 0
        Me.ctiMDF.Tip = ""
        Me.ctiMDF.Value = "$$DBN$$.mdf"
        '
        'ctiNDF
        '
        Me.ctiNDF.Caption = "NDF"
        Me.ctiNDF.LabelWidth = 60
        Me.ctiNDF.Location = New System.Drawing.Point(8, 72)
        Me.ctiNDF.Name = "ctiNDF"
        Me.ctiNDF.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiNDF.Size = New System.Drawing.Size(392, 20)
        Me.ctiNDF.StateMsg = Nothing
        Me.ctiNDF.TabIndex = 1
        Me.ctiNDF.Tip = ""
        Me.ctiNDF.Value = "$$DBN$$.ndf"
        '
        'ctiLDF
        '
        Me.ctiLDF.Caption = "LDF"
        Me.ctiLDF.LabelWidth = 60
        Me.ctiLDF.Location = New System.Drawing.Point(8, 104)
        Me.ctiLDF.Name = "ctiLDF"
        Me.ctiLDF.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiLDF.Size = New System.Drawing.Size(392, 20)
        Me.ctiLDF.StateMsg = Nothing
        Me.ctiLDF.TabIndex = 2
        Me.ctiLDF.Tip = ""
        Me.ctiLDF.Value = "$$DBN$$.ldf"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(392, 23)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Physical Paths for SQL DB files on SQL Server"
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(80, 136)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.TabIndex = 3
        Me.cmdOK.Text = "OK"
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(232, 136)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.TabIndex = 4
        Me.cmdCancel.Text = "Cancel"
        '
        'frmDBPaths
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(408, 165)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ctiLDF)
        Me.Controls.Add(Me.ctiNDF)
        Me.Controls.Add(Me.ctiMDF)
        Me.Name = "frmDBPaths"
        Me.Text = "Create DB File names"
        Me.ResumeLayout(False)

    End Sub

End Class
