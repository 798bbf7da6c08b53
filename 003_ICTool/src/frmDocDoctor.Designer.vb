<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocDoctor
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.cmdLoadDoc = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDocKey = New System.Windows.Forms.TextBox()
        Me.tcWork = New System.Windows.Forms.TabControl()
        Me.tpInfo = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tpOpen = New System.Windows.Forms.TabPage()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.tpDocData = New System.Windows.Forms.TabPage()
        Me.cmdSortTableList = New System.Windows.Forms.Button()
        Me.cboTable = New System.Windows.Forms.ComboBox()
        Me.gvData = New System.Windows.Forms.DataGridView()
        Me.msGrid = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AllowNewRowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutoSizeMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveDataMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.dsData = New System.Data.DataSet()
        Me.tpMsgs = New System.Windows.Forms.TabPage()
        Me.txtMsgHistory = New System.Windows.Forms.TextBox()
        Me.tcWork.SuspendLayout()
        Me.tpInfo.SuspendLayout()
        Me.tpOpen.SuspendLayout()
        Me.tpDocData.SuspendLayout()
        CType(Me.gvData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.msGrid.SuspendLayout()
        CType(Me.dsData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpMsgs.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdLoadDoc
        '
        Me.cmdLoadDoc.Location = New System.Drawing.Point(371, 49)
        Me.cmdLoadDoc.Name = "cmdLoadDoc"
        Me.cmdLoadDoc.Size = New System.Drawing.Size(75, 23)
        Me.cmdLoadDoc.TabIndex = 0
        Me.cmdLoadDoc.Text = "Load"
        Me.cmdLoadDoc.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Doc Key"
        '
        'txtDocKey
        '
        Me.txtDocKey.Location = New System.Drawing.Point(81, 51)
        Me.txtDocKey.Name = "txtDocKey"
        Me.txtDocKey.Size = New System.Drawing.Size(284, 20)
        Me.txtDocKey.TabIndex = 2
        '
        'tcWork
        '
        Me.tcWork.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tcWork.Controls.Add(Me.tpInfo)
        Me.tcWork.Controls.Add(Me.tpOpen)
        Me.tcWork.Controls.Add(Me.tpDocData)
        Me.tcWork.Controls.Add(Me.tpMsgs)
        Me.tcWork.Location = New System.Drawing.Point(12, 12)
        Me.tcWork.Name = "tcWork"
        Me.tcWork.SelectedIndex = 0
        Me.tcWork.Size = New System.Drawing.Size(795, 360)
        Me.tcWork.TabIndex = 3
        '
        'tpInfo
        '
        Me.tpInfo.Controls.Add(Me.Label2)
        Me.tpInfo.Location = New System.Drawing.Point(4, 22)
        Me.tpInfo.Name = "tpInfo"
        Me.tpInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.tpInfo.Size = New System.Drawing.Size(787, 334)
        Me.tpInfo.TabIndex = 0
        Me.tpInfo.Text = "Intro"
        Me.tpInfo.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(26, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(368, 39)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "This is advanced tool that allows flexible data manipulation." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Be careful; no validations" & _
    " are performed.  You can do as much harm as good"
        '
        'tpOpen
        '
        Me.tpOpen.Controls.Add(Me.lblInfo)
        Me.tpOpen.Controls.Add(Me.cmdLoadDoc)
        Me.tpOpen.Controls.Add(Me.txtDocKey)
        Me.tpOpen.Controls.Add(Me.Label1)
        Me.tpOpen.Location = New System.Drawing.Point(4, 22)
        Me.tpOpen.Name = "tpOpen"
        Me.tpOpen.Padding = New System.Windows.Forms.Padding(3)
        Me.tpOpen.Size = New System.Drawing.Size(787, 334)
        Me.tpOpen.TabIndex = 1
        Me.tpOpen.Text = "Open"
        Me.tpOpen.UseVisualStyleBackColor = True
        '
        'lblInfo
        '
        Me.lblInfo.AutoSize = True
        Me.lblInfo.Location = New System.Drawing.Point(32, 264)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(120, 13)
        Me.lblInfo.TabIndex = 3
        Me.lblInfo.Text = "Supply key, click button"
        '
        'tpDocData
        '
        Me.tpDocData.Controls.Add(Me.cmdSortTableList)
        Me.tpDocData.Controls.Add(Me.cboTable)
        Me.tpDocData.Controls.Add(Me.gvData)
        Me.tpDocData.Location = New System.Drawing.Point(4, 22)
        Me.tpDocData.Name = "tpDocData"
        Me.tpDocData.Padding = New System.Windows.Forms.Padding(3)
        Me.tpDocData.Size = New System.Drawing.Size(787, 334)
        Me.tpDocData.TabIndex = 2
        Me.tpDocData.Text = "Data"
        Me.tpDocData.UseVisualStyleBackColor = True
        '
        'cmdSortTableList
        '
        Me.cmdSortTableList.Location = New System.Drawing.Point(165, 12)
        Me.cmdSortTableList.Name = "cmdSortTableList"
        Me.cmdSortTableList.Size = New System.Drawing.Size(75, 23)
        Me.cmdSortTableList.TabIndex = 2
        Me.cmdSortTableList.Text = "Sort List"
        Me.cmdSortTableList.UseVisualStyleBackColor = True
        '
        'cboTable
        '
        Me.cboTable.FormattingEnabled = True
        Me.cboTable.Location = New System.Drawing.Point(6, 12)
        Me.cboTable.Name = "cboTable"
        Me.cboTable.Size = New System.Drawing.Size(153, 21)
        Me.cboTable.TabIndex = 1
        '
        'gvData
        '
        Me.gvData.AllowUserToOrderColumns = True
        Me.gvData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gvData.AutoGenerateColumns = False
        Me.gvData.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCellsExceptHeader
        Me.gvData.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders
        Me.gvData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gvData.ContextMenuStrip = Me.msGrid
        Me.gvData.DataSource = Me.dsData
        Me.gvData.Location = New System.Drawing.Point(6, 39)
        Me.gvData.Name = "gvData"
        Me.gvData.Size = New System.Drawing.Size(775, 266)
        Me.gvData.TabIndex = 0
        '
        'msGrid
        '
        Me.msGrid.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllowNewRowsToolStripMenuItem, Me.AutoSizeMenuItem, Me.ToolStripSeparator1, Me.SaveDataMenuItem, Me.ToolStripSeparator2})
        Me.msGrid.Name = "msGrid"
        Me.msGrid.Size = New System.Drawing.Size(164, 82)
        '
        'AllowNewRowsToolStripMenuItem
        '
        Me.AllowNewRowsToolStripMenuItem.Name = "AllowNewRowsToolStripMenuItem"
        Me.AllowNewRowsToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.AllowNewRowsToolStripMenuItem.Text = "Allow New Rows"
        '
        'AutoSizeMenuItem
        '
        Me.AutoSizeMenuItem.Name = "AutoSizeMenuItem"
        Me.AutoSizeMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.AutoSizeMenuItem.Text = "Auto Size"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(160, 6)
        '
        'SaveDataMenuItem
        '
        Me.SaveDataMenuItem.Name = "SaveDataMenuItem"
        Me.SaveDataMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.SaveDataMenuItem.Text = "Save"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(160, 6)
        '
        'dsData
        '
        Me.dsData.DataSetName = "NewDataSet"
        '
        'tpMsgs
        '
        Me.tpMsgs.Controls.Add(Me.txtMsgHistory)
        Me.tpMsgs.Location = New System.Drawing.Point(4, 22)
        Me.tpMsgs.Name = "tpMsgs"
        Me.tpMsgs.Padding = New System.Windows.Forms.Padding(3)
        Me.tpMsgs.Size = New System.Drawing.Size(787, 334)
        Me.tpMsgs.TabIndex = 3
        Me.tpMsgs.Text = "Messages"
        Me.tpMsgs.UseVisualStyleBackColor = True
        '
        'txtMsgHistory
        '
        Me.txtMsgHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMsgHistory.Location = New System.Drawing.Point(3, 3)
        Me.txtMsgHistory.Multiline = True
        Me.txtMsgHistory.Name = "txtMsgHistory"
        Me.txtMsgHistory.Size = New System.Drawing.Size(781, 328)
        Me.txtMsgHistory.TabIndex = 0
        '
        'frmDocDoctor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(819, 384)
        Me.Controls.Add(Me.tcWork)
        Me.Name = "frmDocDoctor"
        Me.Text = "Bradenex Document Data Inspector"
        Me.tcWork.ResumeLayout(False)
        Me.tpInfo.ResumeLayout(False)
        Me.tpInfo.PerformLayout()
        Me.tpOpen.ResumeLayout(False)
        Me.tpOpen.PerformLayout()
        Me.tpDocData.ResumeLayout(False)
        CType(Me.gvData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.msGrid.ResumeLayout(False)
        CType(Me.dsData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpMsgs.ResumeLayout(False)
        Me.tpMsgs.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdLoadDoc As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDocKey As System.Windows.Forms.TextBox
    Friend WithEvents tcWork As System.Windows.Forms.TabControl
    Friend WithEvents tpInfo As System.Windows.Forms.TabPage
    Friend WithEvents tpOpen As System.Windows.Forms.TabPage
    Friend WithEvents tpDocData As System.Windows.Forms.TabPage
    Friend WithEvents dsData As System.Data.DataSet
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboTable As System.Windows.Forms.ComboBox
    Friend WithEvents gvData As System.Windows.Forms.DataGridView
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents cmdSortTableList As System.Windows.Forms.Button
    Friend WithEvents msGrid As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AllowNewRowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutoSizeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveDataMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tpMsgs As System.Windows.Forms.TabPage
    Friend WithEvents txtMsgHistory As System.Windows.Forms.TextBox
End Class
