Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents dsConfig As dsBatchLoadConfig
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuConfig As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents mnuProcess As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents tbMain As System.Windows.Forms.ToolBar
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents dsPMData As Bradenex.DashboardRemoteInterface.WebDataPortal.PMData
    Friend WithEvents grdStatus As System.Windows.Forms.DataGrid
    Friend WithEvents dsStatusData As dsStatus
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ToolBarButton4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents DsStatusDisplay As dsStatus
    Friend WithEvents pbThumb As System.Windows.Forms.PictureBox
    Friend WithEvents mnuUpdate As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents pbFileWork As System.Windows.Forms.ProgressBar

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.dsConfig = New dsBatchLoadConfig()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.mnuProcess = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.mnuConfig = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.mnuExit = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.mnuUpdate = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.mnuAbout = New System.Windows.Forms.MenuItem()
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.tbMain = New System.Windows.Forms.ToolBar()
        Me.ToolBarButton4 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.dsPMData = New Bradenex.DashboardRemoteInterface.WebDataPortal.PMData()
        Me.grdStatus = New System.Windows.Forms.DataGrid()
        Me.DsStatusDisplay = New dsStatus()
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle()
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.dsStatusData = New dsStatus()
        Me.pbThumb = New System.Windows.Forms.PictureBox()
        Me.pbFileWork = New System.Windows.Forms.ProgressBar()
        CType(Me.dsConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPMData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsStatusDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsStatusData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbThumb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dsConfig
        '
        Me.dsConfig.DataSetName = "dsBatchLoadConfig"
        Me.dsConfig.Locale = New System.Globalization.CultureInfo("en-US")
        Me.dsConfig.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuProcess, Me.MenuItem3, Me.mnuConfig, Me.MenuItem4, Me.mnuExit})
        Me.MenuItem1.Text = "File"
        '
        'mnuProcess
        '
        Me.mnuProcess.Index = 0
        Me.mnuProcess.Text = "Process"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.Text = "-"
        '
        'mnuConfig
        '
        Me.mnuConfig.Index = 2
        Me.mnuConfig.Text = "Configure..."
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 3
        Me.MenuItem4.Text = "-"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 4
        Me.mnuExit.Text = "Exit"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuUpdate, Me.MenuItem6, Me.mnuAbout})
        Me.MenuItem2.Text = "Help"
        '
        'mnuUpdate
        '
        Me.mnuUpdate.Index = 0
        Me.mnuUpdate.Text = "Check for Update"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 1
        Me.MenuItem6.Text = "-"
        '
        'mnuAbout
        '
        Me.mnuAbout.Index = 2
        Me.mnuAbout.Text = "About"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 277)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(461, 22)
        Me.StatusBar1.TabIndex = 0
        Me.StatusBar1.Text = "StatusBar1"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 262)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(461, 16)
        Me.ProgressBar1.TabIndex = 1
        '
        'tbMain
        '
        Me.tbMain.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton4, Me.ToolBarButton1, Me.ToolBarButton2, Me.ToolBarButton3})
        Me.tbMain.ButtonSize = New System.Drawing.Size(23, 22)
        Me.tbMain.DropDownArrows = True
        Me.tbMain.ImageList = Me.ImageList1
        Me.tbMain.Location = New System.Drawing.Point(0, 0)
        Me.tbMain.Name = "tbMain"
        Me.tbMain.ShowToolTips = True
        Me.tbMain.Size = New System.Drawing.Size(461, 28)
        Me.tbMain.TabIndex = 5
        '
        'ToolBarButton4
        '
        Me.ToolBarButton4.Name = "ToolBarButton4"
        Me.ToolBarButton4.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.ImageIndex = 3
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Tag = "File|Process"
        Me.ToolBarButton1.ToolTipText = "Start Processing"
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'ToolBarButton3
        '
        Me.ToolBarButton3.ImageIndex = 0
        Me.ToolBarButton3.Name = "ToolBarButton3"
        Me.ToolBarButton3.Tag = "File|Configure..."
        Me.ToolBarButton3.ToolTipText = "Configure"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "")
        Me.ImageList1.Images.SetKeyName(4, "")
        '
        'dsPMData
        '
        Me.dsPMData.DataSetName = "PMData"
        Me.dsPMData.Locale = New System.Globalization.CultureInfo("en-US")
        Me.dsPMData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'grdStatus
        '
        Me.grdStatus.AllowDrop = True
        Me.grdStatus.AllowNavigation = False
        Me.grdStatus.AllowSorting = False
        Me.grdStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdStatus.CaptionText = "Searching..."
        Me.grdStatus.CausesValidation = False
        Me.grdStatus.ColumnHeadersVisible = False
        Me.grdStatus.DataMember = "StatusLine"
        Me.grdStatus.DataSource = Me.DsStatusDisplay
        Me.grdStatus.ForeColor = System.Drawing.SystemColors.Info
        Me.grdStatus.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grdStatus.Location = New System.Drawing.Point(225, 40)
        Me.grdStatus.Name = "grdStatus"
        Me.grdStatus.ParentRowsVisible = False
        Me.grdStatus.ReadOnly = True
        Me.grdStatus.RowHeadersVisible = False
        Me.grdStatus.Size = New System.Drawing.Size(224, 91)
        Me.grdStatus.TabIndex = 7
        Me.grdStatus.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        Me.grdStatus.Visible = False
        '
        'DsStatusDisplay
        '
        Me.DsStatusDisplay.DataSetName = "dsStatus"
        Me.DsStatusDisplay.Locale = New System.Globalization.CultureInfo("en-US")
        Me.DsStatusDisplay.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.AllowSorting = False
        Me.DataGridTableStyle1.ColumnHeadersVisible = False
        Me.DataGridTableStyle1.DataGrid = Me.grdStatus
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "StatusLine"
        Me.DataGridTableStyle1.ReadOnly = True
        Me.DataGridTableStyle1.RowHeadersVisible = False
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.MappingName = "Label"
        Me.DataGridTextBoxColumn1.Width = 170
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.MappingName = "Value"
        Me.DataGridTextBoxColumn2.Width = 25
        '
        'dsStatusData
        '
        Me.dsStatusData.DataSetName = "dsStatus"
        Me.dsStatusData.Locale = New System.Globalization.CultureInfo("en-US")
        Me.dsStatusData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'pbThumb
        '
        Me.pbThumb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbThumb.Location = New System.Drawing.Point(24, 40)
        Me.pbThumb.Name = "pbThumb"
        Me.pbThumb.Size = New System.Drawing.Size(160, 200)
        Me.pbThumb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbThumb.TabIndex = 8
        Me.pbThumb.TabStop = False
        '
        'pbFileWork
        '
        Me.pbFileWork.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbFileWork.Location = New System.Drawing.Point(0, 254)
        Me.pbFileWork.Name = "pbFileWork"
        Me.pbFileWork.Size = New System.Drawing.Size(461, 8)
        Me.pbFileWork.TabIndex = 9
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(461, 299)
        Me.Controls.Add(Me.pbFileWork)
        Me.Controls.Add(Me.grdStatus)
        Me.Controls.Add(Me.tbMain)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.pbThumb)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "frmMain"
        Me.Text = "Batch Upload Tool"
        CType(Me.dsConfig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPMData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsStatusDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsStatusData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbThumb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
