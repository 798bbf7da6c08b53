<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXtsActions
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXtsActions))
        Me.dgConfig = New System.Windows.Forms.DataGridView()
        Me.TDActionKeyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TDGroup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TDKeyMapKeyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TDActionTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TDStatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecursDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TDGetDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TDSendDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DeltaSinceDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.FailCountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScheduledDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastStartedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompletedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UpdateTSDataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.bsGrid = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsConfigData = New ICTool.ConfigControl()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tsTxtNameFilter = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.XtsActionTableAdapter = New ICTool.ConfigControlTableAdapters.xtsActionTableAdapter()
        CType(Me.dgConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsConfigData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgConfig
        '
        Me.dgConfig.AllowUserToOrderColumns = True
        Me.dgConfig.AutoGenerateColumns = False
        Me.dgConfig.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgConfig.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TDActionKeyDataGridViewTextBoxColumn, Me.TDGroup, Me.TDKeyMapKeyDataGridViewTextBoxColumn, Me.TDActionTypeDataGridViewTextBoxColumn, Me.TDStatusDataGridViewTextBoxColumn, Me.RecursDataGridViewTextBoxColumn, Me.TDGetDataGridViewCheckBoxColumn, Me.TDSendDataGridViewCheckBoxColumn, Me.DeltaSinceDataGridViewCheckBoxColumn, Me.FailCountDataGridViewTextBoxColumn, Me.ScheduledDataGridViewTextBoxColumn, Me.LastStartedDataGridViewTextBoxColumn, Me.CompletedDataGridViewTextBoxColumn, Me.UpdateTSDataGridViewImageColumn})
        Me.dgConfig.DataSource = Me.bsGrid
        Me.dgConfig.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgConfig.Location = New System.Drawing.Point(0, 25)
        Me.dgConfig.Name = "dgConfig"
        Me.dgConfig.RowHeadersWidth = 22
        Me.dgConfig.Size = New System.Drawing.Size(1080, 359)
        Me.dgConfig.TabIndex = 5
        '
        'TDActionKeyDataGridViewTextBoxColumn
        '
        Me.TDActionKeyDataGridViewTextBoxColumn.DataPropertyName = "TDActionKey"
        Me.TDActionKeyDataGridViewTextBoxColumn.HeaderText = "TDActionKey"
        Me.TDActionKeyDataGridViewTextBoxColumn.Name = "TDActionKeyDataGridViewTextBoxColumn"
        Me.TDActionKeyDataGridViewTextBoxColumn.Visible = False
        '
        'TDGroup
        '
        Me.TDGroup.DataPropertyName = "TDGroup"
        Me.TDGroup.HeaderText = "TDGroup"
        Me.TDGroup.Name = "TDGroup"
        '
        'TDKeyMapKeyDataGridViewTextBoxColumn
        '
        Me.TDKeyMapKeyDataGridViewTextBoxColumn.DataPropertyName = "TDKeyMapKey"
        Me.TDKeyMapKeyDataGridViewTextBoxColumn.HeaderText = "TDKeyMapKey"
        Me.TDKeyMapKeyDataGridViewTextBoxColumn.Name = "TDKeyMapKeyDataGridViewTextBoxColumn"
        Me.TDKeyMapKeyDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TDActionTypeDataGridViewTextBoxColumn
        '
        Me.TDActionTypeDataGridViewTextBoxColumn.DataPropertyName = "TDActionType"
        Me.TDActionTypeDataGridViewTextBoxColumn.HeaderText = "TDActionType"
        Me.TDActionTypeDataGridViewTextBoxColumn.Name = "TDActionTypeDataGridViewTextBoxColumn"
        '
        'TDStatusDataGridViewTextBoxColumn
        '
        Me.TDStatusDataGridViewTextBoxColumn.DataPropertyName = "TDStatus"
        Me.TDStatusDataGridViewTextBoxColumn.FillWeight = 11.0!
        Me.TDStatusDataGridViewTextBoxColumn.HeaderText = "Status"
        Me.TDStatusDataGridViewTextBoxColumn.Name = "TDStatusDataGridViewTextBoxColumn"
        Me.TDStatusDataGridViewTextBoxColumn.Width = 55
        '
        'RecursDataGridViewTextBoxColumn
        '
        Me.RecursDataGridViewTextBoxColumn.DataPropertyName = "Recurs"
        Me.RecursDataGridViewTextBoxColumn.FillWeight = 11.0!
        Me.RecursDataGridViewTextBoxColumn.HeaderText = "Recurs"
        Me.RecursDataGridViewTextBoxColumn.Name = "RecursDataGridViewTextBoxColumn"
        Me.RecursDataGridViewTextBoxColumn.Width = 55
        '
        'TDGetDataGridViewCheckBoxColumn
        '
        Me.TDGetDataGridViewCheckBoxColumn.DataPropertyName = "TDGet"
        Me.TDGetDataGridViewCheckBoxColumn.FillWeight = 11.0!
        Me.TDGetDataGridViewCheckBoxColumn.HeaderText = "TDGet"
        Me.TDGetDataGridViewCheckBoxColumn.Name = "TDGetDataGridViewCheckBoxColumn"
        Me.TDGetDataGridViewCheckBoxColumn.Width = 44
        '
        'TDSendDataGridViewCheckBoxColumn
        '
        Me.TDSendDataGridViewCheckBoxColumn.DataPropertyName = "TDSend"
        Me.TDSendDataGridViewCheckBoxColumn.FillWeight = 11.0!
        Me.TDSendDataGridViewCheckBoxColumn.HeaderText = "TDSend"
        Me.TDSendDataGridViewCheckBoxColumn.Name = "TDSendDataGridViewCheckBoxColumn"
        Me.TDSendDataGridViewCheckBoxColumn.Width = 44
        '
        'DeltaSinceDataGridViewCheckBoxColumn
        '
        Me.DeltaSinceDataGridViewCheckBoxColumn.DataPropertyName = "DeltaSince"
        Me.DeltaSinceDataGridViewCheckBoxColumn.FillWeight = 11.0!
        Me.DeltaSinceDataGridViewCheckBoxColumn.HeaderText = "Deltas"
        Me.DeltaSinceDataGridViewCheckBoxColumn.Name = "DeltaSinceDataGridViewCheckBoxColumn"
        Me.DeltaSinceDataGridViewCheckBoxColumn.ToolTipText = "Uses 'timestamp' data to get only changes since the last operation"
        Me.DeltaSinceDataGridViewCheckBoxColumn.Width = 44
        '
        'FailCountDataGridViewTextBoxColumn
        '
        Me.FailCountDataGridViewTextBoxColumn.DataPropertyName = "FailCount"
        Me.FailCountDataGridViewTextBoxColumn.FillWeight = 55.0!
        Me.FailCountDataGridViewTextBoxColumn.HeaderText = "Fails"
        Me.FailCountDataGridViewTextBoxColumn.Name = "FailCountDataGridViewTextBoxColumn"
        Me.FailCountDataGridViewTextBoxColumn.ToolTipText = "Number of consecutive failures to complete the action"
        Me.FailCountDataGridViewTextBoxColumn.Width = 66
        '
        'ScheduledDataGridViewTextBoxColumn
        '
        Me.ScheduledDataGridViewTextBoxColumn.DataPropertyName = "Scheduled"
        Me.ScheduledDataGridViewTextBoxColumn.HeaderText = "Scheduled"
        Me.ScheduledDataGridViewTextBoxColumn.Name = "ScheduledDataGridViewTextBoxColumn"
        '
        'LastStartedDataGridViewTextBoxColumn
        '
        Me.LastStartedDataGridViewTextBoxColumn.DataPropertyName = "LastStarted"
        Me.LastStartedDataGridViewTextBoxColumn.HeaderText = "LastStarted"
        Me.LastStartedDataGridViewTextBoxColumn.Name = "LastStartedDataGridViewTextBoxColumn"
        Me.LastStartedDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CompletedDataGridViewTextBoxColumn
        '
        Me.CompletedDataGridViewTextBoxColumn.DataPropertyName = "Completed"
        Me.CompletedDataGridViewTextBoxColumn.HeaderText = "Completed"
        Me.CompletedDataGridViewTextBoxColumn.Name = "CompletedDataGridViewTextBoxColumn"
        '
        'UpdateTSDataGridViewImageColumn
        '
        Me.UpdateTSDataGridViewImageColumn.DataPropertyName = "UpdateTS"
        Me.UpdateTSDataGridViewImageColumn.HeaderText = "UpdateTS"
        Me.UpdateTSDataGridViewImageColumn.Name = "UpdateTSDataGridViewImageColumn"
        Me.UpdateTSDataGridViewImageColumn.ReadOnly = True
        Me.UpdateTSDataGridViewImageColumn.Visible = False
        '
        'bsGrid
        '
        Me.bsGrid.DataMember = "xtsAction"
        Me.bsGrid.DataSource = Me.dsConfigData
        '
        'dsConfigData
        '
        Me.dsConfigData.DataSetName = "ConfigControl"
        Me.dsConfigData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(121, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 384)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1080, 22)
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tsTxtNameFilter
        '
        Me.tsTxtNameFilter.Name = "tsTxtNameFilter"
        Me.tsTxtNameFilter.Size = New System.Drawing.Size(100, 25)
        Me.tsTxtNameFilter.Text = "%"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(71, 22)
        Me.ToolStripLabel1.Text = "Names Like:"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsbSave
        '
        Me.tsbSave.Image = CType(resources.GetObject("tsbSave.Image"), System.Drawing.Image)
        Me.tsbSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Size = New System.Drawing.Size(51, 22)
        Me.tsbSave.Text = "Save"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbSave, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.tsTxtNameFilter})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1080, 25)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'XtsActionTableAdapter
        '
        Me.XtsActionTableAdapter.ClearBeforeFill = True
        '
        'frmXtsActions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1080, 406)
        Me.Controls.Add(Me.dgConfig)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "frmXtsActions"
        Me.Text = "XTS Actions Editor"
        CType(Me.dgConfig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsConfigData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgConfig As System.Windows.Forms.DataGridView
    Friend WithEvents bsGrid As System.Windows.Forms.BindingSource
    Friend WithEvents dsConfigData As ConfigControl
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tsTxtNameFilter As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents XtsActionTableAdapter As ICTool.ConfigControlTableAdapters.xtsActionTableAdapter
    Friend WithEvents TDActionKeyDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TDGroup As DataGridViewTextBoxColumn
    Friend WithEvents TDKeyMapKeyDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TDActionTypeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TDStatusDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents RecursDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TDGetDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents TDSendDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents DeltaSinceDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents FailCountDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ScheduledDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LastStartedDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CompletedDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents UpdateTSDataGridViewImageColumn As DataGridViewImageColumn
End Class
