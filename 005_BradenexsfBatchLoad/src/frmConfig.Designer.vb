Partial Class frmConfig
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents dsConfig As Bradenex.sfBatchLoad.dsBatchLoadConfig
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents dsPMData As Bradenex.DashboardRemoteInterface.WebDataPortal.PMData
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents txtName As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents chkRouteEach As System.Windows.Forms.DataGridBoolColumn
    Friend WithEvents chkActive As System.Windows.Forms.DataGridBoolColumn
    Friend WithEvents txtType As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcRouteName As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtMask As System.Windows.Forms.TextBox
    Friend WithEvents cmdBrowse As System.Windows.Forms.Button
    Friend WithEvents txtPath As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDataUrl As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtUID As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPW As System.Windows.Forms.TextBox
    Friend WithEvents txtVendor As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents chkCopyLocal As System.Windows.Forms.CheckBox
    Friend WithEvents spnPagesPer As System.Windows.Forms.NumericUpDown
    Friend WithEvents tpFolder As System.Windows.Forms.TabPage
    Friend WithEvents dgcPagesPer As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcFolderName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdFolders As System.Windows.Forms.DataGridView
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gcboDocType As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents CleanDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents VendorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PagesPerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RouteNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RouteEachDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ActiveDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents gdcCatalogPath As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblNoSep As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dsConfig = New Bradenex.sfBatchLoad.dsBatchLoadConfig
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.txtName = New System.Windows.Forms.DataGridTextBoxColumn
        Me.txtVendor = New System.Windows.Forms.DataGridTextBoxColumn
        Me.chkRouteEach = New System.Windows.Forms.DataGridBoolColumn
        Me.chkActive = New System.Windows.Forms.DataGridBoolColumn
        Me.txtType = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dgcRouteName = New System.Windows.Forms.DataGridTextBoxColumn
        Me.dsPMData = New Bradenex.DashboardRemoteInterface.WebDataPortal.PMData
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtMask = New System.Windows.Forms.TextBox
        Me.cmdBrowse = New System.Windows.Forms.Button
        Me.txtPath = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblNoSep = New System.Windows.Forms.Label
        Me.spnPagesPer = New System.Windows.Forms.NumericUpDown
        Me.chkCopyLocal = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.tpFolder = New System.Windows.Forms.TabPage
        Me.grdFolders = New System.Windows.Forms.DataGridView
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.gcboDocType = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.CleanDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.VendorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PagesPerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RouteNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RouteEachDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ActiveDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.gdcCatalogPath = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtDataUrl = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtPW = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtUID = New System.Windows.Forms.TextBox
        Me.dgcPagesPer = New System.Windows.Forms.DataGridTextBoxColumn
        CType(Me.dsConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPMData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.spnPagesPer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpFolder.SuspendLayout()
        CType(Me.grdFolders, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'dsConfig
        '
        Me.dsConfig.DataSetName = "dsConfig"
        Me.dsConfig.Locale = New System.Globalization.CultureInfo("en-US")
        Me.dsConfig.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.Description = "Select batch image location"
        Me.FolderBrowserDialog1.ShowNewFolderButton = False
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.cmdOK.Location = New System.Drawing.Point(219, 214)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 2
        Me.cmdOK.Text = "OK"
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(363, 214)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 3
        Me.cmdCancel.Text = "Cancel"
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.DataGrid = Nothing
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        '
        'txtName
        '
        Me.txtName.Format = ""
        Me.txtName.FormatInfo = Nothing
        Me.txtName.HeaderText = "Folder Name"
        Me.txtName.MappingName = "Name"
        Me.txtName.Width = 75
        '
        'txtVendor
        '
        Me.txtVendor.Format = ""
        Me.txtVendor.FormatInfo = Nothing
        Me.txtVendor.HeaderText = "Vendor"
        Me.txtVendor.MappingName = "Vendor"
        Me.txtVendor.Width = 50
        '
        'chkRouteEach
        '
        Me.chkRouteEach.HeaderText = "Route Each"
        Me.chkRouteEach.MappingName = "RouteEach"
        Me.chkRouteEach.Width = 75
        '
        'chkActive
        '
        Me.chkActive.HeaderText = "Active"
        Me.chkActive.MappingName = "Clean"
        Me.chkActive.Width = 45
        '
        'txtType
        '
        Me.txtType.Format = ""
        Me.txtType.FormatInfo = Nothing
        Me.txtType.HeaderText = "Doc Type"
        Me.txtType.MappingName = "DocType"
        Me.txtType.Width = 0
        '
        'dgcRouteName
        '
        Me.dgcRouteName.Format = ""
        Me.dgcRouteName.FormatInfo = Nothing
        Me.dgcRouteName.HeaderText = "Route Name"
        Me.dgcRouteName.MappingName = "RouteName"
        Me.dgcRouteName.Width = 77
        '
        'dsPMData
        '
        Me.dsPMData.DataSetName = "PMData"
        Me.dsPMData.Locale = New System.Globalization.CultureInfo("en-US")
        Me.dsPMData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.tpFolder)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(657, 208)
        Me.TabControl1.TabIndex = 10
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.txtMask)
        Me.TabPage1.Controls.Add(Me.txtPath)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(649, 182)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Source"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(32, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 23)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Location "
        '
        'txtMask
        '
        Me.txtMask.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.dsConfig, "Config.Mask", True))
        Me.txtMask.Location = New System.Drawing.Point(104, 59)
        Me.txtMask.Name = "txtMask"
        Me.txtMask.Size = New System.Drawing.Size(56, 20)
        Me.txtMask.TabIndex = 2
        '
        'cmdBrowse
        '
        Me.cmdBrowse.Location = New System.Drawing.Point(422, 24)
        Me.cmdBrowse.Name = "cmdBrowse"
        Me.cmdBrowse.Size = New System.Drawing.Size(24, 23)
        Me.cmdBrowse.TabIndex = 1
        Me.cmdBrowse.Text = "..."
        '
        'txtPath
        '
        Me.txtPath.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.dsConfig, "Config.Path", True))
        Me.txtPath.Location = New System.Drawing.Point(104, 35)
        Me.txtPath.Name = "txtPath"
        Me.txtPath.Size = New System.Drawing.Size(306, 20)
        Me.txtPath.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblNoSep)
        Me.GroupBox1.Controls.Add(Me.spnPagesPer)
        Me.GroupBox1.Controls.Add(Me.cmdBrowse)
        Me.GroupBox1.Controls.Add(Me.chkCopyLocal)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 11)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(633, 142)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Source Batches"
        '
        'lblNoSep
        '
        Me.lblNoSep.Location = New System.Drawing.Point(24, 80)
        Me.lblNoSep.Name = "lblNoSep"
        Me.lblNoSep.Size = New System.Drawing.Size(296, 23)
        Me.lblNoSep.TabIndex = 10
        Me.lblNoSep.Text = "Default Pages Per Document (zero to require separator)"
        '
        'spnPagesPer
        '
        Me.spnPagesPer.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.dsConfig, "Config.WithoutSep", True))
        Me.spnPagesPer.Location = New System.Drawing.Point(326, 78)
        Me.spnPagesPer.Maximum = New Decimal(New Integer() {33, 0, 0, 0})
        Me.spnPagesPer.Name = "spnPagesPer"
        Me.spnPagesPer.Size = New System.Drawing.Size(48, 20)
        Me.spnPagesPer.TabIndex = 1
        Me.spnPagesPer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkCopyLocal
        '
        Me.chkCopyLocal.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.dsConfig, "Config.CopyLocal", True))
        Me.chkCopyLocal.Location = New System.Drawing.Point(184, 48)
        Me.chkCopyLocal.Name = "chkCopyLocal"
        Me.chkCopyLocal.Size = New System.Drawing.Size(104, 24)
        Me.chkCopyLocal.TabIndex = 0
        Me.chkCopyLocal.Text = "Copy Local"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(24, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 23)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Mask"
        '
        'tpFolder
        '
        Me.tpFolder.Controls.Add(Me.grdFolders)
        Me.tpFolder.Location = New System.Drawing.Point(4, 22)
        Me.tpFolder.Name = "tpFolder"
        Me.tpFolder.Padding = New System.Windows.Forms.Padding(3)
        Me.tpFolder.Size = New System.Drawing.Size(649, 182)
        Me.tpFolder.TabIndex = 3
        Me.tpFolder.Text = "Folders"
        Me.tpFolder.UseVisualStyleBackColor = True
        '
        'grdFolders
        '
        Me.grdFolders.AllowUserToResizeRows = False
        Me.grdFolders.AutoGenerateColumns = False
        Me.grdFolders.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grdFolders.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdFolders.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn, Me.gcboDocType, Me.CleanDataGridViewCheckBoxColumn, Me.VendorDataGridViewTextBoxColumn, Me.PagesPerDataGridViewTextBoxColumn, Me.RouteNameDataGridViewTextBoxColumn, Me.RouteEachDataGridViewCheckBoxColumn, Me.ActiveDataGridViewCheckBoxColumn, Me.gdcCatalogPath})
        Me.grdFolders.DataMember = "Folder"
        Me.grdFolders.DataSource = Me.dsConfig
        Me.grdFolders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdFolders.Location = New System.Drawing.Point(3, 3)
        Me.grdFolders.Name = "grdFolders"
        Me.grdFolders.RowHeadersWidth = 40
        Me.grdFolders.Size = New System.Drawing.Size(643, 176)
        Me.grdFolders.TabIndex = 0
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.ToolTipText = "The folder inside the source path"
        Me.NameDataGridViewTextBoxColumn.Width = 90
        '
        'gcboDocType
        '
        Me.gcboDocType.DataPropertyName = "DocTypeKey"
        Me.gcboDocType.DataSource = Me.dsPMData
        Me.gcboDocType.DisplayMember = "DocTypeList.SiteName"
        Me.gcboDocType.DisplayStyleForCurrentCellOnly = True
        Me.gcboDocType.HeaderText = "Doc Type"
        Me.gcboDocType.MaxDropDownItems = 12
        Me.gcboDocType.Name = "gcboDocType"
        Me.gcboDocType.ToolTipText = "Bradenex Document type to be created"
        Me.gcboDocType.ValueMember = "DocTypeList.DocTypeKey"
        Me.gcboDocType.Width = 90
        '
        'CleanDataGridViewCheckBoxColumn
        '
        Me.CleanDataGridViewCheckBoxColumn.DataPropertyName = "Clean"
        Me.CleanDataGridViewCheckBoxColumn.HeaderText = "Clean"
        Me.CleanDataGridViewCheckBoxColumn.Name = "CleanDataGridViewCheckBoxColumn"
        Me.CleanDataGridViewCheckBoxColumn.Visible = False
        '
        'VendorDataGridViewTextBoxColumn
        '
        Me.VendorDataGridViewTextBoxColumn.DataPropertyName = "Vendor"
        Me.VendorDataGridViewTextBoxColumn.HeaderText = "Vendor"
        Me.VendorDataGridViewTextBoxColumn.Name = "VendorDataGridViewTextBoxColumn"
        Me.VendorDataGridViewTextBoxColumn.ToolTipText = "Vendor ID or VARIES"
        Me.VendorDataGridViewTextBoxColumn.Width = 70
        '
        'PagesPerDataGridViewTextBoxColumn
        '
        Me.PagesPerDataGridViewTextBoxColumn.DataPropertyName = "PagesPer"
        Me.PagesPerDataGridViewTextBoxColumn.HeaderText = "Pg Per"
        Me.PagesPerDataGridViewTextBoxColumn.Name = "PagesPerDataGridViewTextBoxColumn"
        Me.PagesPerDataGridViewTextBoxColumn.ToolTipText = "Number of pages per image if no separator sheets; 0 to require separator, -1 to us" & _
            "e default from Source tab"
        Me.PagesPerDataGridViewTextBoxColumn.Width = 70
        '
        'RouteNameDataGridViewTextBoxColumn
        '
        Me.RouteNameDataGridViewTextBoxColumn.DataPropertyName = "RouteName"
        Me.RouteNameDataGridViewTextBoxColumn.HeaderText = "Route"
        Me.RouteNameDataGridViewTextBoxColumn.Name = "RouteNameDataGridViewTextBoxColumn"
        Me.RouteNameDataGridViewTextBoxColumn.ToolTipText = "A Bradenex Route Name or AUTO"
        Me.RouteNameDataGridViewTextBoxColumn.Width = 70
        '
        'RouteEachDataGridViewCheckBoxColumn
        '
        Me.RouteEachDataGridViewCheckBoxColumn.DataPropertyName = "RouteEach"
        Me.RouteEachDataGridViewCheckBoxColumn.HeaderText = "1 Up"
        Me.RouteEachDataGridViewCheckBoxColumn.Name = "RouteEachDataGridViewCheckBoxColumn"
        Me.RouteEachDataGridViewCheckBoxColumn.ToolTipText = "Check this to route each image via its own document"
        Me.RouteEachDataGridViewCheckBoxColumn.Width = 51
        '
        'ActiveDataGridViewCheckBoxColumn
        '
        Me.ActiveDataGridViewCheckBoxColumn.DataPropertyName = "Active"
        Me.ActiveDataGridViewCheckBoxColumn.HeaderText = "Active"
        Me.ActiveDataGridViewCheckBoxColumn.Name = "ActiveDataGridViewCheckBoxColumn"
        Me.ActiveDataGridViewCheckBoxColumn.ToolTipText = "Files in this folder are processed if this column is checked"
        Me.ActiveDataGridViewCheckBoxColumn.Width = 41
        '
        'gdcCatalogPath
        '
        Me.gdcCatalogPath.DataPropertyName = "CatalogPath"
        Me.gdcCatalogPath.HeaderText = "CatalogPath"
        Me.gdcCatalogPath.Name = "gdcCatalogPath"
        Me.gdcCatalogPath.ToolTipText = "Fully qualified Bradenex Catalog folder where images should be stored"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.txtDataUrl)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(649, 182)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Destination"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(356, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "The Bradenex Site (servername/sitename) to which data should be uploaded"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(24, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 16)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Data Service - HTTP://"
        '
        'txtDataUrl
        '
        Me.txtDataUrl.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.dsConfig, "Config.ServiceUrl", True))
        Me.txtDataUrl.Location = New System.Drawing.Point(152, 47)
        Me.txtDataUrl.Name = "txtDataUrl"
        Me.txtDataUrl.Size = New System.Drawing.Size(192, 20)
        Me.txtDataUrl.TabIndex = 10
        Me.txtDataUrl.Text = "http://???/sfPMS"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.txtPW)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.txtUID)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(649, 182)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Identification"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(310, 89)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(116, 13)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "(will prompt if left blank)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(273, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Credentials used when connecting to Bradenex to upload.  "
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(40, 86)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 16)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Password"
        '
        'txtPW
        '
        Me.txtPW.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.dsConfig, "Config.UserPw", True))
        Me.txtPW.Location = New System.Drawing.Point(112, 86)
        Me.txtPW.Name = "txtPW"
        Me.txtPW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPW.Size = New System.Drawing.Size(192, 20)
        Me.txtPW.TabIndex = 14
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(40, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "User Name"
        '
        'txtUID
        '
        Me.txtUID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.dsConfig, "Config.UserName", True))
        Me.txtUID.Location = New System.Drawing.Point(112, 54)
        Me.txtUID.Name = "txtUID"
        Me.txtUID.Size = New System.Drawing.Size(192, 20)
        Me.txtUID.TabIndex = 12
        '
        'dgcPagesPer
        '
        Me.dgcPagesPer.Format = "F0"
        Me.dgcPagesPer.FormatInfo = Nothing
        Me.dgcPagesPer.HeaderText = "Pages Per"
        Me.dgcPagesPer.MappingName = "PagesPer"
        Me.dgcPagesPer.Width = 60
        '
        'frmConfig
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(657, 246)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MaximumSize = New System.Drawing.Size(1000, 300)
        Me.MinimumSize = New System.Drawing.Size(500, 240)
        Me.Name = "frmConfig"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configuration"
        CType(Me.dsConfig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPMData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.spnPagesPer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpFolder.ResumeLayout(False)
        CType(Me.grdFolders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
