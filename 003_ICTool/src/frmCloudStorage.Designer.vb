<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCloudStorage
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCloudStorage))
        Me.dgConfig = New System.Windows.Forms.DataGridView()
        Me.bsGrid = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsConfigData = New ICTool.ConfigControl()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.tsTxtNameFilter = New System.Windows.Forms.ToolStripTextBox()
        Me.XsfCloudStoreTableAdapter = New ICTool.ConfigControlTableAdapters.xsfCloudStoreTableAdapter()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CldStoreTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DriveNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.APIURLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DriveSecretDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountSecretDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserSecretDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DefaultPathPatternDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActiveDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        CType(Me.dgConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsConfigData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgConfig
        '
        Me.dgConfig.AutoGenerateColumns = False
        Me.dgConfig.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgConfig.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.CldStoreTypeDataGridViewTextBoxColumn, Me.DriveNameDataGridViewTextBoxColumn, Me.APIURLDataGridViewTextBoxColumn, Me.DriveSecretDataGridViewTextBoxColumn, Me.AccountSecretDataGridViewTextBoxColumn, Me.UserSecretDataGridViewTextBoxColumn, Me.DefaultPathPatternDataGridViewTextBoxColumn, Me.ActiveDataGridViewCheckBoxColumn})
        Me.dgConfig.DataSource = Me.bsGrid
        Me.dgConfig.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgConfig.Location = New System.Drawing.Point(0, 25)
        Me.dgConfig.Name = "dgConfig"
        Me.dgConfig.RowHeadersWidth = 22
        Me.dgConfig.Size = New System.Drawing.Size(824, 398)
        Me.dgConfig.TabIndex = 8
        '
        'bsGrid
        '
        Me.bsGrid.DataMember = "xsfCloudStore"
        Me.bsGrid.DataSource = Me.dsConfigData
        '
        'dsConfigData
        '
        Me.dsConfigData.DataSetName = "ConfigControl"
        Me.dsConfigData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 423)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(824, 22)
        Me.StatusStrip1.TabIndex = 7
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(121, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbSave, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.tsTxtNameFilter, Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(824, 25)
        Me.ToolStrip1.TabIndex = 6
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbSave
        '
        Me.tsbSave.Image = CType(resources.GetObject("tsbSave.Image"), System.Drawing.Image)
        Me.tsbSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Size = New System.Drawing.Size(51, 22)
        Me.tsbSave.Text = "Save"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(71, 22)
        Me.ToolStripLabel1.Text = "Names Like:"
        '
        'tsTxtNameFilter
        '
        Me.tsTxtNameFilter.Name = "tsTxtNameFilter"
        Me.tsTxtNameFilter.Size = New System.Drawing.Size(100, 25)
        Me.tsTxtNameFilter.Text = "%"
        '
        'XsfCloudStoreTableAdapter
        '
        Me.XsfCloudStoreTableAdapter.ClearBeforeFill = True
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "CldStoreKey"
        Me.Column1.HeaderText = "CldStoreKey"
        Me.Column1.Name = "Column1"
        Me.Column1.Visible = False
        '
        'CldStoreTypeDataGridViewTextBoxColumn
        '
        Me.CldStoreTypeDataGridViewTextBoxColumn.DataPropertyName = "CldStoreType"
        Me.CldStoreTypeDataGridViewTextBoxColumn.HeaderText = "CldStoreType"
        Me.CldStoreTypeDataGridViewTextBoxColumn.Name = "CldStoreTypeDataGridViewTextBoxColumn"
        Me.CldStoreTypeDataGridViewTextBoxColumn.Visible = False
        '
        'DriveNameDataGridViewTextBoxColumn
        '
        Me.DriveNameDataGridViewTextBoxColumn.DataPropertyName = "DriveName"
        Me.DriveNameDataGridViewTextBoxColumn.HeaderText = "DriveName"
        Me.DriveNameDataGridViewTextBoxColumn.Name = "DriveNameDataGridViewTextBoxColumn"
        '
        'APIURLDataGridViewTextBoxColumn
        '
        Me.APIURLDataGridViewTextBoxColumn.DataPropertyName = "APIURL"
        Me.APIURLDataGridViewTextBoxColumn.HeaderText = "APIURL"
        Me.APIURLDataGridViewTextBoxColumn.Name = "APIURLDataGridViewTextBoxColumn"
        Me.APIURLDataGridViewTextBoxColumn.Visible = False
        '
        'DriveSecretDataGridViewTextBoxColumn
        '
        Me.DriveSecretDataGridViewTextBoxColumn.DataPropertyName = "DriveSecret"
        Me.DriveSecretDataGridViewTextBoxColumn.HeaderText = "DriveSecret"
        Me.DriveSecretDataGridViewTextBoxColumn.Name = "DriveSecretDataGridViewTextBoxColumn"
        Me.DriveSecretDataGridViewTextBoxColumn.Width = 222
        '
        'AccountSecretDataGridViewTextBoxColumn
        '
        Me.AccountSecretDataGridViewTextBoxColumn.DataPropertyName = "AccountSecret"
        Me.AccountSecretDataGridViewTextBoxColumn.HeaderText = "AccountSecret"
        Me.AccountSecretDataGridViewTextBoxColumn.Name = "AccountSecretDataGridViewTextBoxColumn"
        Me.AccountSecretDataGridViewTextBoxColumn.Visible = False
        '
        'UserSecretDataGridViewTextBoxColumn
        '
        Me.UserSecretDataGridViewTextBoxColumn.DataPropertyName = "UserSecret"
        Me.UserSecretDataGridViewTextBoxColumn.HeaderText = "UserSecret"
        Me.UserSecretDataGridViewTextBoxColumn.Name = "UserSecretDataGridViewTextBoxColumn"
        Me.UserSecretDataGridViewTextBoxColumn.Width = 222
        '
        'DefaultPathPatternDataGridViewTextBoxColumn
        '
        Me.DefaultPathPatternDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DefaultPathPatternDataGridViewTextBoxColumn.DataPropertyName = "DefaultPathPattern"
        Me.DefaultPathPatternDataGridViewTextBoxColumn.HeaderText = "DefaultPathPattern"
        Me.DefaultPathPatternDataGridViewTextBoxColumn.Name = "DefaultPathPatternDataGridViewTextBoxColumn"
        '
        'ActiveDataGridViewCheckBoxColumn
        '
        Me.ActiveDataGridViewCheckBoxColumn.DataPropertyName = "Active"
        Me.ActiveDataGridViewCheckBoxColumn.HeaderText = "Active"
        Me.ActiveDataGridViewCheckBoxColumn.Name = "ActiveDataGridViewCheckBoxColumn"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(147, 22)
        Me.ToolStripButton1.Text = "Show Advanced Columns"
        '
        'frmCloudStorage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(824, 445)
        Me.Controls.Add(Me.dgConfig)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "frmCloudStorage"
        Me.Text = "Cloud Storage Provider Settings"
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

    Friend WithEvents dgConfig As DataGridView
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents tsbSave As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents tsTxtNameFilter As ToolStripTextBox
    Friend WithEvents bsGrid As BindingSource
    Friend WithEvents dsConfigData As ConfigControl
    Friend WithEvents XsfCloudStoreTableAdapter As ConfigControlTableAdapters.xsfCloudStoreTableAdapter
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents CldStoreTypeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DriveNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents APIURLDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DriveSecretDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AccountSecretDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents UserSecretDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DefaultPathPatternDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ActiveDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents ToolStripButton1 As ToolStripButton
End Class
