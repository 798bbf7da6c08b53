Partial Class frmMain
	Inherits System.Windows.Forms.Form

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
		Me.tcMain = New System.Windows.Forms.TabControl()
		Me.tpWelcome = New System.Windows.Forms.TabPage()
		Me.cmdUpdateNow = New System.Windows.Forms.Button()
		Me.lbxVersions = New System.Windows.Forms.ListBox()
		Me.lblManifestName = New System.Windows.Forms.Label()
		Me.PictureBox2 = New System.Windows.Forms.PictureBox()
		Me.PictureBox1 = New System.Windows.Forms.PictureBox()
		Me.CmdToStart = New System.Windows.Forms.Button()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.tpStart = New System.Windows.Forms.TabPage()
		Me.cboManifestPick = New System.Windows.Forms.ComboBox()
		Me.bsReleaseList = New System.Windows.Forms.BindingSource(Me.components)
		Me.ConfigControl = New ICTool.ConfigControl()
		Me.lblReleasePick = New System.Windows.Forms.Label()
		Me.ctiCDPath = New ICTool.CfgTextItem()
		Me.txtServerNow = New System.Windows.Forms.TextBox()
		Me.cmdToSol = New System.Windows.Forms.Button()
		Me.Label9 = New System.Windows.Forms.Label()
		Me.chkAutoSave = New System.Windows.Forms.CheckBox()
		Me.txtConfigFN = New System.Windows.Forms.TextBox()
		Me.GroupBox1 = New System.Windows.Forms.GroupBox()
		Me.Label69 = New System.Windows.Forms.Label()
		Me.Label68 = New System.Windows.Forms.Label()
		Me.Label67 = New System.Windows.Forms.Label()
		Me.ctiATC = New ICTool.CfgTextItem()
		Me.ctiSQL = New ICTool.CfgTextItem()
		Me.tpSol = New System.Windows.Forms.TabPage()
		Me.txXTS = New System.Windows.Forms.TabControl()
		Me.TPIntro = New System.Windows.Forms.TabPage()
		Me.chkEnableXTS = New System.Windows.Forms.CheckBox()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.chkEnableDynamics = New System.Windows.Forms.CheckBox()
		Me.tpXTS = New System.Windows.Forms.TabPage()
		Me.Label124 = New System.Windows.Forms.Label()
		Me.cboPartnerType = New System.Windows.Forms.ComboBox()
		Me.bsXTSPartners = New System.Windows.Forms.BindingSource(Me.components)
		Me.chkEnableXTSERP = New System.Windows.Forms.CheckBox()
		Me.TextBox5 = New System.Windows.Forms.TextBox()
		Me.cfgParnerUID = New ICTool.CfgTextItem()
		Me.cfgPartnerPrivateURL = New ICTool.CfgTextItem()
		Me.cfgPartnerPublicURL = New ICTool.CfgTextItem()
		Me.Label116 = New System.Windows.Forms.Label()
		Me.cmdXtsActionQEditor = New System.Windows.Forms.Button()
		Me.Label115 = New System.Windows.Forms.Label()
		Me.cmdXTSConfig = New System.Windows.Forms.Button()
		Me.cfgPartnerTypeDLL = New ICTool.CfgTextItem()
		Me.CfgTextItem14 = New ICTool.CfgTextItem()
		Me.cfgPartnerDBN = New ICTool.CfgTextItem()
		Me.Label114 = New System.Windows.Forms.Label()
		Me.Label118 = New System.Windows.Forms.Label()
		Me.tpCloud = New System.Windows.Forms.TabPage()
		Me.cmdVerifyCloudSync = New System.Windows.Forms.Button()
		Me.lblCloudSyncState = New System.Windows.Forms.Label()
		Me.chkXTSCloudSync = New System.Windows.Forms.CheckBox()
		Me.btnCloudFrm = New System.Windows.Forms.Button()
		Me.tpDSL = New System.Windows.Forms.TabPage()
		Me.lblCSTNotPublishedNote = New System.Windows.Forms.Label()
		Me.Label113 = New System.Windows.Forms.Label()
		Me.GroupBox3 = New System.Windows.Forms.GroupBox()
		Me.btnSelectCST = New System.Windows.Forms.Button()
		Me.rbAsGroup = New System.Windows.Forms.RadioButton()
		Me.rbAsSupplimental = New System.Windows.Forms.RadioButton()
		Me.chkPublishCST = New System.Windows.Forms.CheckBox()
		Me.ctiDeltaMNU = New ICTool.CfgTextItem()
		Me.GroupBox2 = New System.Windows.Forms.GroupBox()
		Me.chkPJEmployeeSynch = New System.Windows.Forms.CheckBox()
		Me.chkSFCompliance = New System.Windows.Forms.CheckBox()
		Me.chkCustomerSynch = New System.Windows.Forms.CheckBox()
		Me.chkVendorSynch = New System.Windows.Forms.CheckBox()
		Me.chkEmployeeSynch = New System.Windows.Forms.CheckBox()
		Me.ctiSolomonFS = New ICTool.CfgTextItem()
		Me.tpESign = New System.Windows.Forms.TabPage()
		Me.cmdESignProduction = New System.Windows.Forms.Button()
		Me.cmdESignTest = New System.Windows.Forms.Button()
		Me.txtEsignPrivateKey = New System.Windows.Forms.TextBox()
		Me.txtEsignAPIURL = New System.Windows.Forms.TextBox()
		Me.txtEsignAPIKey = New System.Windows.Forms.TextBox()
		Me.txtEsignoAuthPath = New System.Windows.Forms.TextBox()
		Me.txtEsignClientID = New System.Windows.Forms.TextBox()
		Me.Label142 = New System.Windows.Forms.Label()
		Me.Label141 = New System.Windows.Forms.Label()
		Me.Label140 = New System.Windows.Forms.Label()
		Me.Label139 = New System.Windows.Forms.Label()
		Me.lblEsignClientID = New System.Windows.Forms.Label()
		Me.Label137 = New System.Windows.Forms.Label()
		Me.cboESignVia = New System.Windows.Forms.ComboBox()
		Me.chkESign = New System.Windows.Forms.CheckBox()
		Me.cmdToSQL2 = New System.Windows.Forms.Button()
		Me.lblDualNotSupported = New System.Windows.Forms.Label()
		Me.tpSQL = New System.Windows.Forms.TabPage()
		Me.tcSQL = New System.Windows.Forms.TabControl()
		Me.tpCheckSQL = New System.Windows.Forms.TabPage()
		Me.txtSqlInfo = New System.Windows.Forms.TextBox()
		Me.cmdTestSql = New System.Windows.Forms.Button()
		Me.tpFullText = New System.Windows.Forms.TabPage()
		Me.chkFTDoPop = New System.Windows.Forms.CheckBox()
		Me.chkFTBackground = New System.Windows.Forms.CheckBox()
		Me.chkFTChangeTracking = New System.Windows.Forms.CheckBox()
		Me.tpSQLJobs = New System.Windows.Forms.TabPage()
		Me.lblJobInfo = New System.Windows.Forms.Label()
		Me.lbSqlJob = New System.Windows.Forms.ListBox()
		Me.cmSQLJobs = New System.Windows.Forms.ContextMenu()
		Me.mnuCreateJob = New System.Windows.Forms.MenuItem()
		Me.MenuItem9 = New System.Windows.Forms.MenuItem()
		Me.mnuRunJob = New System.Windows.Forms.MenuItem()
		Me.tpArchive = New System.Windows.Forms.TabPage()
		Me.Label86 = New System.Windows.Forms.Label()
		Me.NumericUpDown19 = New System.Windows.Forms.NumericUpDown()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown()
		Me.Label85 = New System.Windows.Forms.Label()
		Me.cmdGetArchiveInfo = New System.Windows.Forms.Button()
		Me.cmArchive = New System.Windows.Forms.ContextMenu()
		Me.mnuArchive = New System.Windows.Forms.MenuItem()
		Me.MenuItemA9 = New System.Windows.Forms.MenuItem()
		Me.mnuCreateDatabase = New System.Windows.Forms.MenuItem()
		Me.lblNoArchiveJob = New System.Windows.Forms.Label()
		Me.Label81 = New System.Windows.Forms.Label()
		Me.Label80 = New System.Windows.Forms.Label()
		Me.NumericUpDown18 = New System.Windows.Forms.NumericUpDown()
		Me.Label79 = New System.Windows.Forms.Label()
		Me.spnFinalArchiveAge = New System.Windows.Forms.NumericUpDown()
		Me.Label78 = New System.Windows.Forms.Label()
		Me.Label77 = New System.Windows.Forms.Label()
		Me.Label76 = New System.Windows.Forms.Label()
		Me.spnPriorVersionArchiveAge = New System.Windows.Forms.NumericUpDown()
		Me.Label75 = New System.Windows.Forms.Label()
		Me.Label74 = New System.Windows.Forms.Label()
		Me.Label73 = New System.Windows.Forms.Label()
		Me.lblDatabaseInfo = New System.Windows.Forms.Label()
		Me.txtNewArchiveDBN = New System.Windows.Forms.TextBox()
		Me.griddata = New System.Windows.Forms.DataGridView()
		Me.cmdCreateArchiveDB = New System.Windows.Forms.Button()
		Me.TabPage1 = New System.Windows.Forms.TabPage()
		Me.chkRuntimeNotDBOwner = New System.Windows.Forms.CheckBox()
		Me.cboSQLTempLog = New System.Windows.Forms.ComboBox()
		Me.cboTempDBDev = New System.Windows.Forms.ComboBox()
		Me.lblTempDB = New System.Windows.Forms.Label()
		Me.chkSQLUseSnapshots = New System.Windows.Forms.CheckBox()
		Me.chkSQLPrepare = New System.Windows.Forms.CheckBox()
		Me.chkSQLAsync = New System.Windows.Forms.CheckBox()
		Me.chkExecDBSCData = New System.Windows.Forms.CheckBox()
		Me.chkBFAForceOrder = New System.Windows.Forms.CheckBox()
		Me.tpRS1 = New System.Windows.Forms.TabPage()
		Me.Label96 = New System.Windows.Forms.Label()
		Me.Label18 = New System.Windows.Forms.Label()
		Me.cboSSRSProtocol = New System.Windows.Forms.ComboBox()
		Me.Label17 = New System.Windows.Forms.Label()
		Me.ctiReportManagerAppName = New ICTool.CfgTextItem()
		Me.ctiSQLRSServer = New ICTool.CfgTextItem()
		Me.ctiSQLHost = New ICTool.CfgTextItem()
		Me.tpPDS = New System.Windows.Forms.TabPage()
		Me.Label22 = New System.Windows.Forms.Label()
		Me.Label20 = New System.Windows.Forms.Label()
		Me.ctiSQLPDSDBN = New ICTool.CfgTextItem()
		Me.ctiSQLPDS = New ICTool.CfgTextItem()
		Me.cmdCreate = New System.Windows.Forms.Button()
		Me.ctiSolDBN = New ICTool.CfgTextItem()
		Me.ctiRSDBN = New ICTool.CfgTextItem()
		Me.ctiDBN = New ICTool.CfgTextItem()
		Me.ctiSolSysDBN = New ICTool.CfgTextItem()
		Me.tpSFPMS = New System.Windows.Forms.TabPage()
		Me.Label14 = New System.Windows.Forms.Label()
		Me.tcsfPMS = New System.Windows.Forms.TabControl()
		Me.tpBranding = New System.Windows.Forms.TabPage()
		Me.cmdGuessPublicURL = New System.Windows.Forms.Button()
		Me.cfgPublicURL = New ICTool.CfgTextItem()
		Me.GroupBox7 = New System.Windows.Forms.GroupBox()
		Me.chkUsePowerUX = New System.Windows.Forms.CheckBox()
		Me.chkUseLegacyIcons = New System.Windows.Forms.CheckBox()
		Me.Label119 = New System.Windows.Forms.Label()
		Me.Label120 = New System.Windows.Forms.Label()
		Me.Label122 = New System.Windows.Forms.Label()
		Me.chkShowBrandingBar = New System.Windows.Forms.CheckBox()
		Me.Label121 = New System.Windows.Forms.Label()
		Me.cboJQTheme = New System.Windows.Forms.ComboBox()
		Me.cboIconHeight = New System.Windows.Forms.ComboBox()
		Me.bsIconHeightList = New System.Windows.Forms.BindingSource(Me.components)
		Me.Label98 = New System.Windows.Forms.Label()
		Me.ctiDefaultTheme = New ICTool.CfgTextItem()
		Me.GroupBox6 = New System.Windows.Forms.GroupBox()
		Me.chkShowCompany = New System.Windows.Forms.CheckBox()
		Me.ctiProjectFinishDate = New ICTool.CfgTextItem()
		Me.ctiProjectStartDate = New ICTool.CfgTextItem()
		Me.lblSampleStartDate = New System.Windows.Forms.Label()
		Me.lblSampleFinishDate = New System.Windows.Forms.Label()
		Me.cmdUseCatLogo = New System.Windows.Forms.Button()
		Me.cmdMakePFXCert = New System.Windows.Forms.Button()
		Me.ctiDeploymentBranding = New ICTool.CfgTextItem()
		Me.ctiLogo = New ICTool.CfgTextItem()
		Me.ctiDashboardName = New ICTool.CfgTextItem()
		Me.tpMember = New System.Windows.Forms.TabPage()
		Me.lblLastGridError = New System.Windows.Forms.Label()
		Me.chkMemberGridErrorIgnore = New System.Windows.Forms.CheckBox()
		Me.grdSites = New System.Windows.Forms.DataGridView()
		Me.Group = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.Server = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.cmsMemberGridRow = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.LookupIISAppNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.OpenAppRootFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.OpenThisSiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.WIthDefaultBrowserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.WithChromeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
		Me.IISApplicationPoolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.StartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.StopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
		Me.SiteNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
		Me.AppPoolNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.AppPoolInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.AppPort = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.AppName = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.ClientHttp = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.ClientUsesSSL = New System.Windows.Forms.DataGridViewCheckBoxColumn()
		Me.AppRoot = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.AppLogPath = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.NodeType = New System.Windows.Forms.DataGridViewComboBoxColumn()
		Me.NodeState = New System.Windows.Forms.DataGridViewComboBoxColumn()
		Me.CachePDSSec = New System.Windows.Forms.DataGridViewComboBoxColumn()
		Me.CacheVSSec = New System.Windows.Forms.DataGridViewComboBoxColumn()
		Me.PDSPath = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.FDSPathDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.SessionServer = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.Note = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.tpCache = New System.Windows.Forms.TabPage()
		Me.chkUseLocalTempCache = New System.Windows.Forms.CheckBox()
		Me.Label60 = New System.Windows.Forms.Label()
		Me.Label59 = New System.Windows.Forms.Label()
		Me.Label58 = New System.Windows.Forms.Label()
		Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown()
		Me.Label11 = New System.Windows.Forms.Label()
		Me.Label10 = New System.Windows.Forms.Label()
		Me.spnPageData = New System.Windows.Forms.NumericUpDown()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.spnLookupResults = New System.Windows.Forms.NumericUpDown()
		Me.tpCatalog = New System.Windows.Forms.TabPage()
		Me.Label66 = New System.Windows.Forms.Label()
		Me.lblSQLDirect = New System.Windows.Forms.Label()
		Me.Label63 = New System.Windows.Forms.Label()
		Me.spnSQLDirectKB = New System.Windows.Forms.NumericUpDown()
		Me.lblMaxCatFz = New System.Windows.Forms.Label()
		Me.Label62 = New System.Windows.Forms.Label()
		Me.spnMaxCatFZ = New System.Windows.Forms.NumericUpDown()
		Me.ctiDisabledForGZ = New ICTool.CfgTextItem()
		Me.tpSession = New System.Windows.Forms.TabPage()
		Me.Label125 = New System.Windows.Forms.Label()
		Me.Label72 = New System.Windows.Forms.Label()
		Me.Label24 = New System.Windows.Forms.Label()
		Me.spnVSPDHours = New System.Windows.Forms.NumericUpDown()
		Me.CheckBox5 = New System.Windows.Forms.CheckBox()
		Me.Label70 = New System.Windows.Forms.Label()
		Me.Label44 = New System.Windows.Forms.Label()
		Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
		Me.Label13 = New System.Windows.Forms.Label()
		Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
		Me.Label12 = New System.Windows.Forms.Label()
		Me.ComboBox1 = New System.Windows.Forms.ComboBox()
		Me.CfgTextItem7 = New ICTool.CfgTextItem()
		Me.CfgTextItem6 = New ICTool.CfgTextItem()
		Me.tpOptions = New System.Windows.Forms.TabPage()
		Me.chkTinyMCE = New System.Windows.Forms.CheckBox()
		Me.Label143 = New System.Windows.Forms.Label()
		Me.Label138 = New System.Windows.Forms.Label()
		Me.spnErrorRate = New System.Windows.Forms.NumericUpDown()
		Me.MsgSuppBox = New System.Windows.Forms.CheckBox()
		Me.txtMaxReqLenBytes = New System.Windows.Forms.TextBox()
		Me.Label37 = New System.Windows.Forms.Label()
		Me.ComboBox2 = New System.Windows.Forms.ComboBox()
		Me.CheckBox6 = New System.Windows.Forms.CheckBox()
		Me.Label16 = New System.Windows.Forms.Label()
		Me.chkValidateRequests = New System.Windows.Forms.CheckBox()
		Me.cbofEncoding = New System.Windows.Forms.ComboBox()
		Me.Label15 = New System.Windows.Forms.Label()
		Me.cboREncoding = New System.Windows.Forms.ComboBox()
		Me.lblMaxMB = New System.Windows.Forms.Label()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.spnMaxReqLen = New System.Windows.Forms.NumericUpDown()
		Me.lblSQLTimeOut = New System.Windows.Forms.Label()
		Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
		Me.tpPWRx = New System.Windows.Forms.TabPage()
		Me.tcPassword = New System.Windows.Forms.TabControl()
		Me.tpPWComplexity = New System.Windows.Forms.TabPage()
		Me.GroupBox13 = New System.Windows.Forms.GroupBox()
		Me.Label146 = New System.Windows.Forms.Label()
		Me.NumericUpDown24 = New System.Windows.Forms.NumericUpDown()
		Me.Label149 = New System.Windows.Forms.Label()
		Me.Label150 = New System.Windows.Forms.Label()
		Me.Label151 = New System.Windows.Forms.Label()
		Me.NumericUpDown26 = New System.Windows.Forms.NumericUpDown()
		Me.CheckBox10 = New System.Windows.Forms.CheckBox()
		Me.Label104 = New System.Windows.Forms.Label()
		Me.Label99 = New System.Windows.Forms.Label()
		Me.Label100 = New System.Windows.Forms.Label()
		Me.NumericUpDown20 = New System.Windows.Forms.NumericUpDown()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.ctiPWRX = New ICTool.CfgTextItem()
		Me.ctiPWTester = New ICTool.CfgTextItem()
		Me.ctiPWRuleTip = New ICTool.CfgTextItem()
		Me.tpPWRetries = New System.Windows.Forms.TabPage()
		Me.Label106 = New System.Windows.Forms.Label()
		Me.GroupBox8 = New System.Windows.Forms.GroupBox()
		Me.Label111 = New System.Windows.Forms.Label()
		Me.Label110 = New System.Windows.Forms.Label()
		Me.NumericUpDown23 = New System.Windows.Forms.NumericUpDown()
		Me.toPWGoogle = New System.Windows.Forms.TabPage()
		Me.Label127 = New System.Windows.Forms.Label()
		Me.GroupBox9 = New System.Windows.Forms.GroupBox()
		Me.cfgGoogleAPISecret = New ICTool.CfgTextItem()
		Me.Label105 = New System.Windows.Forms.Label()
		Me.ComboBox3 = New System.Windows.Forms.ComboBox()
		Me.CfgTextItem17 = New ICTool.CfgTextItem()
		Me.chkGoogleLogin = New System.Windows.Forms.CheckBox()
		Me.toEntra = New System.Windows.Forms.TabPage()
		Me.Label145 = New System.Windows.Forms.Label()
		Me.GroupBox12 = New System.Windows.Forms.GroupBox()
		Me.CfgTextItem1 = New ICTool.CfgTextItem()
		Me.CfgTextItem16 = New ICTool.CfgTextItem()
		Me.CheckBox9 = New System.Windows.Forms.CheckBox()
		Me.tpPWLDAP = New System.Windows.Forms.TabPage()
		Me.Label128 = New System.Windows.Forms.Label()
		Me.cmdDefaultAD = New System.Windows.Forms.Button()
		Me.GroupBox10 = New System.Windows.Forms.GroupBox()
		Me.Label134 = New System.Windows.Forms.Label()
		Me.CfgTextItem15 = New ICTool.CfgTextItem()
		Me.Label131 = New System.Windows.Forms.Label()
		Me.Label133 = New System.Windows.Forms.Label()
		Me.Label132 = New System.Windows.Forms.Label()
		Me.cboLDAPSSLMode = New System.Windows.Forms.ComboBox()
		Me.bsLDAPSSLMode = New System.Windows.Forms.BindingSource(Me.components)
		Me.chkExpiredOK = New System.Windows.Forms.CheckBox()
		Me.cfgADDomainContext = New ICTool.CfgTextItem()
		Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown()
		Me.CfgTextItem13 = New ICTool.CfgTextItem()
		Me.cfgLDAPServerName = New ICTool.CfgTextItem()
		Me.chkLDAP = New System.Windows.Forms.CheckBox()
		Me.tpAgents = New System.Windows.Forms.TabPage()
		Me.cmdFinishDashDeploy = New System.Windows.Forms.Button()
		Me.ctisfDashTarget = New ICTool.CfgTextItem()
		Me.Label112 = New System.Windows.Forms.Label()
		Me.Label84 = New System.Windows.Forms.Label()
		Me.Label82 = New System.Windows.Forms.Label()
		Me.Label83 = New System.Windows.Forms.Label()
		Me.lblAgentInfo = New System.Windows.Forms.Label()
		Me.Label65 = New System.Windows.Forms.Label()
		Me.lbAgent = New System.Windows.Forms.ListBox()
		Me.Label64 = New System.Windows.Forms.Label()
		Me.Label61 = New System.Windows.Forms.Label()
		Me.ctiAcceptedAgents = New ICTool.CfgTextItem()
		Me.tpAdmin = New System.Windows.Forms.TabPage()
		Me.Label107 = New System.Windows.Forms.Label()
		Me.Label144 = New System.Windows.Forms.Label()
		Me.cboHideErrors = New System.Windows.Forms.ComboBox()
		Me.cmdStoreEncrypted = New System.Windows.Forms.Button()
		Me.Label136 = New System.Windows.Forms.Label()
		Me.txtEncryptWhat = New System.Windows.Forms.TextBox()
		Me.txtEncryptID = New System.Windows.Forms.TextBox()
		Me.Label126 = New System.Windows.Forms.Label()
		Me.chkContentSnapshots = New System.Windows.Forms.CheckBox()
		Me.Label71 = New System.Windows.Forms.Label()
		Me.chkYuleTide = New System.Windows.Forms.CheckBox()
		Me.chkPDB = New System.Windows.Forms.CheckBox()
		Me.lblDALTrace = New System.Windows.Forms.Label()
		Me.cboDALTrace = New System.Windows.Forms.ComboBox()
		Me.chkAppLogEnabled = New System.Windows.Forms.CheckBox()
		Me.btnCleanupTraceLogs = New System.Windows.Forms.Button()
		Me.nudTraceLogNoOfDays = New System.Windows.Forms.NumericUpDown()
		Me.lblTraceLogNoOfDays = New System.Windows.Forms.Label()
		Me.chkTraceLocal = New System.Windows.Forms.CheckBox()
		Me.chkPageTrace = New System.Windows.Forms.CheckBox()
		Me.chkASPXDbg = New System.Windows.Forms.CheckBox()
		Me.ctisfPMSLogFN = New ICTool.CfgTextItem()
		Me.CtiStarterPW = New ICTool.CfgTextItem()
		Me.CfgTextItem2 = New ICTool.CfgTextItem()
		Me.tpIIS = New System.Windows.Forms.TabPage()
		Me.chkDisableIISCfg = New System.Windows.Forms.CheckBox()
		Me.cmdCleanIISTempFiles = New System.Windows.Forms.Button()
		Me.CheckBox8 = New System.Windows.Forms.CheckBox()
		Me.Label135 = New System.Windows.Forms.Label()
		Me.CfgiisSiteName = New ICTool.CfgTextItem()
		Me.lblAppPoolState = New System.Windows.Forms.Label()
		Me.lblAppPoolManagedInfo = New System.Windows.Forms.Label()
		Me.chk32BitMode = New System.Windows.Forms.CheckBox()
		Me.lblAppPoolInfo = New System.Windows.Forms.Label()
		Me.ctiAppPoolName = New ICTool.CfgTextItem()
		Me.Label95 = New System.Windows.Forms.Label()
		Me.Label23 = New System.Windows.Forms.Label()
		Me.cboVSPDMode = New System.Windows.Forms.ComboBox()
		Me.ctiMainIIS = New ICTool.CfgTextItem()
		Me.Label25 = New System.Windows.Forms.Label()
		Me.ctiAppRoot = New ICTool.CfgTextItem()
		Me.btnSelectIISApplication = New System.Windows.Forms.Button()
		Me.ctiWebConfigPath = New ICTool.CfgTextItem()
		Me.tpSQLRS = New System.Windows.Forms.TabPage()
		Me.cmdListRSItems = New System.Windows.Forms.Button()
		Me.Label36 = New System.Windows.Forms.Label()
		Me.Label35 = New System.Windows.Forms.Label()
		Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
		Me.Label32 = New System.Windows.Forms.Label()
		Me.chkDisableRS = New System.Windows.Forms.CheckBox()
		Me.cmdTestRSCredentials = New System.Windows.Forms.Button()
		Me.txtRSPW = New System.Windows.Forms.TextBox()
		Me.cmdRSUpload = New System.Windows.Forms.Button()
		Me.cmdRS = New System.Windows.Forms.Button()
		Me.CtiRSCompHdr = New ICTool.CfgTextItem()
		Me.cfgSQLROPW = New ICTool.CfgTextItem()
		Me.ctiRSBase = New ICTool.CfgTextItem()
		Me.ctiRSUser = New ICTool.CfgTextItem()
		Me.tpATC = New System.Windows.Forms.TabPage()
		Me.cfgATCSvcName = New ICTool.CfgTextItem()
		Me.Label101 = New System.Windows.Forms.Label()
		Me.ctiATCSiteName = New ICTool.CfgTextItem()
		Me.chkATC2SiteViaSSL = New System.Windows.Forms.CheckBox()
		Me.lblPort2 = New System.Windows.Forms.Label()
		Me.tcATC = New System.Windows.Forms.TabControl()
		Me.tpWeather = New System.Windows.Forms.TabPage()
		Me.lblATCLogDays = New System.Windows.Forms.Label()
		Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown()
		Me.chkPublishUpdates = New System.Windows.Forms.CheckBox()
		Me.chkATCPulls = New System.Windows.Forms.CheckBox()
		Me.txtATCWorkStopAt = New System.Windows.Forms.TextBox()
		Me.txtATCWorkStartAt = New System.Windows.Forms.TextBox()
		Me.Label55 = New System.Windows.Forms.Label()
		Me.Label56 = New System.Windows.Forms.Label()
		Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown()
		Me.Label51 = New System.Windows.Forms.Label()
		Me.Label52 = New System.Windows.Forms.Label()
		Me.Label53 = New System.Windows.Forms.Label()
		Me.Label54 = New System.Windows.Forms.Label()
		Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown()
		Me.spnATCWorkStopAt = New System.Windows.Forms.NumericUpDown()
		Me.spnATCWorkStartAt = New System.Windows.Forms.NumericUpDown()
		Me.GroupBox4 = New System.Windows.Forms.GroupBox()
		Me.Label42 = New System.Windows.Forms.Label()
		Me.Label43 = New System.Windows.Forms.Label()
		Me.lbATCSites = New System.Windows.Forms.ListBox()
		Me.txtWeatherEvery = New System.Windows.Forms.TextBox()
		Me.txtWeatherStopAt = New System.Windows.Forms.TextBox()
		Me.txtWeatherStartAt = New System.Windows.Forms.TextBox()
		Me.Label41 = New System.Windows.Forms.Label()
		Me.Label40 = New System.Windows.Forms.Label()
		Me.Label39 = New System.Windows.Forms.Label()
		Me.Label38 = New System.Windows.Forms.Label()
		Me.spnWeatherEvery = New System.Windows.Forms.NumericUpDown()
		Me.spnWeatherStopAt = New System.Windows.Forms.NumericUpDown()
		Me.spnWeatherStartAt = New System.Windows.Forms.NumericUpDown()
		Me.chkAlertNoti = New System.Windows.Forms.CheckBox()
		Me.chkATCInbox = New System.Windows.Forms.CheckBox()
		Me.CheckBox1 = New System.Windows.Forms.CheckBox()
		Me.tpRoute = New System.Windows.Forms.TabPage()
		Me.cmdDefaultFrom = New System.Windows.Forms.Button()
		Me.CfgTextItem5 = New ICTool.CfgTextItem()
		Me.Label33 = New System.Windows.Forms.Label()
		Me.chkFaxDynamicSender = New System.Windows.Forms.CheckBox()
		Me.chkFaxAsPDF = New System.Windows.Forms.CheckBox()
		Me.cboFaxServerType = New System.Windows.Forms.ComboBox()
		Me.chkWord2PDF = New System.Windows.Forms.CheckBox()
		Me.Label30 = New System.Windows.Forms.Label()
		Me.Label26 = New System.Windows.Forms.Label()
		Me.chkATCSend = New System.Windows.Forms.CheckBox()
		Me.ctiFaxFileTypes = New ICTool.CfgTextItem()
		Me.CfgATCMailAddr = New ICTool.CfgTextItem()
		Me.CfgTextItem4 = New ICTool.CfgTextItem()
		Me.tpPOP = New System.Windows.Forms.TabPage()
		Me.GroupBox11 = New System.Windows.Forms.GroupBox()
		Me.txtPopStopAt = New System.Windows.Forms.TextBox()
		Me.Label129 = New System.Windows.Forms.Label()
		Me.txtPopStartAt = New System.Windows.Forms.TextBox()
		Me.Label130 = New System.Windows.Forms.Label()
		Me.spnPopStopAtHour = New System.Windows.Forms.NumericUpDown()
		Me.spnPopStart = New System.Windows.Forms.NumericUpDown()
		Me.Label31 = New System.Windows.Forms.Label()
		Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
		Me.Label103 = New System.Windows.Forms.Label()
		Me.cboWhiteList = New System.Windows.Forms.ComboBox()
		Me.Label94 = New System.Windows.Forms.Label()
		Me.cboPOPSSLMode = New System.Windows.Forms.ComboBox()
		Me.Label93 = New System.Windows.Forms.Label()
		Me.Label91 = New System.Windows.Forms.Label()
		Me.ctiDispositionNoticesTo = New ICTool.CfgTextItem()
		Me.chkAllowReplyBodyLink = New System.Windows.Forms.CheckBox()
		Me.TextBox1 = New System.Windows.Forms.TextBox()
		Me.chkReadMail = New System.Windows.Forms.CheckBox()
		Me.Label27 = New System.Windows.Forms.Label()
		Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
		Me.CfgTextItem10 = New ICTool.CfgTextItem()
		Me.CfgATCCatalogTo = New ICTool.CfgTextItem()
		Me.cfgATCPopHelpURL = New ICTool.CfgTextItem()
		Me.cfgPopServer = New ICTool.CfgTextItem()
		Me.CfgTextItem8 = New ICTool.CfgTextItem()
		Me.tpTextFind = New System.Windows.Forms.TabPage()
		Me.Label123 = New System.Windows.Forms.Label()
		Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
		Me.lblOCRTypeList = New System.Windows.Forms.Label()
		Me.CfgTextItem9 = New ICTool.CfgTextItem()
		Me.CheckBox2 = New System.Windows.Forms.CheckBox()
		Me.tpATCAdvanced = New System.Windows.Forms.TabPage()
		Me.Label117 = New System.Windows.Forms.Label()
		Me.CfgTextItem12 = New ICTool.CfgTextItem()
		Me.Label29 = New System.Windows.Forms.Label()
		Me.Label28 = New System.Windows.Forms.Label()
		Me.txtATCIP = New System.Windows.Forms.TextBox()
		Me.CfgTextItem11 = New ICTool.CfgTextItem()
		Me.tpFax = New System.Windows.Forms.TabPage()
		Me.Label34 = New System.Windows.Forms.Label()
		Me.chkSmtpCover = New System.Windows.Forms.CheckBox()
		Me.chkFaxAutoDelete = New System.Windows.Forms.CheckBox()
		Me.ctiFaxCoverKeyPh = New ICTool.CfgTextItem()
		Me.ctiFaxCoverKeyCn = New ICTool.CfgTextItem()
		Me.ctiFaxCoverKeyC = New ICTool.CfgTextItem()
		Me.ctiFaxPrefix = New ICTool.CfgTextItem()
		Me.ctiFaxCover = New ICTool.CfgTextItem()
		Me.cmdATCService = New System.Windows.Forms.Button()
		Me.Label21 = New System.Windows.Forms.Label()
		Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
		Me.cmdATCMSI = New System.Windows.Forms.Button()
		Me.chkDisableATC = New System.Windows.Forms.CheckBox()
		Me.ctiATC2SiteHostPath = New ICTool.CfgTextItem()
		Me.chkATCAutoStart = New ICTool.AutoService()
		Me.ctiATCConfigPath = New ICTool.CfgTextItem()
		Me.tpjVue = New System.Windows.Forms.TabPage()
		Me.chkDisableJVue = New System.Windows.Forms.CheckBox()
		Me.ctijVueHost = New ICTool.CfgTextItem()
		Me.ctijVue = New ICTool.CfgTextItem()
		Me.chkJVueRequiresSSL = New System.Windows.Forms.CheckBox()
		Me.cmdInstallJVUE = New System.Windows.Forms.Button()
		Me.cmdToSMTP = New System.Windows.Forms.Button()
		Me.Label19 = New System.Windows.Forms.Label()
		Me.CfgTextItem3 = New ICTool.CfgTextItem()
		Me.chkJVueAutoStart = New ICTool.AutoService()
		Me.tpSMTP = New System.Windows.Forms.TabPage()
		Me.Label102 = New System.Windows.Forms.Label()
		Me.Label97 = New System.Windows.Forms.Label()
		Me.Label92 = New System.Windows.Forms.Label()
		Me.Label90 = New System.Windows.Forms.Label()
		Me.txtSMTPPWD = New System.Windows.Forms.TextBox()
		Me.ctsSMTPUI = New ICTool.CfgTextItem()
		Me.Label89 = New System.Windows.Forms.Label()
		Me.Label88 = New System.Windows.Forms.Label()
		Me.chkSMTPTLS = New System.Windows.Forms.CheckBox()
		Me.Label87 = New System.Windows.Forms.Label()
		Me.spnSMTPPort = New System.Windows.Forms.NumericUpDown()
		Me.ctiSMPT = New ICTool.CfgTextItem()
		Me.Label57 = New System.Windows.Forms.Label()
		Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown()
		Me.cmdTestMail = New System.Windows.Forms.Button()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.cmdToFinish = New System.Windows.Forms.Button()
		Me.spnMaxMailKB = New System.Windows.Forms.NumericUpDown()
		Me.ctiMailAttach = New ICTool.CfgTextItem()
		Me.ctiMailErrors = New ICTool.CfgTextItem()
		Me.ctiMailFrom = New ICTool.CfgTextItem()
		Me.tpFinish = New System.Windows.Forms.TabPage()
		Me.cmdCheckUsers = New System.Windows.Forms.Button()
		Me.chkApplyXTSPackage = New System.Windows.Forms.CheckBox()
		Me.cmdTakeOffline = New System.Windows.Forms.Button()
		Me.lblCurrentSite = New System.Windows.Forms.Label()
		Me.chkWarmup = New System.Windows.Forms.CheckBox()
		Me.cmdWarmup = New System.Windows.Forms.Button()
		Me.chkDiscardAllStateData = New System.Windows.Forms.CheckBox()
		Me.chkTakeOffline = New System.Windows.Forms.CheckBox()
		Me.chkBringSiteOnline = New System.Windows.Forms.CheckBox()
		Me.chkRedefineFTX = New System.Windows.Forms.CheckBox()
		Me.cmdOpen = New System.Windows.Forms.Button()
		Me.chkUpdRS = New System.Windows.Forms.CheckBox()
		Me.chkWEBConfig = New System.Windows.Forms.CheckBox()
		Me.chkConfigureWebApp = New System.Windows.Forms.CheckBox()
		Me.chkUpdsfATC = New System.Windows.Forms.CheckBox()
		Me.chkApplySolomonPackage = New System.Windows.Forms.CheckBox()
		Me.chkApplySFPackage = New System.Windows.Forms.CheckBox()
		Me.chkUpdSolomon = New System.Windows.Forms.CheckBox()
		Me.chkUpdsfPMS = New System.Windows.Forms.CheckBox()
		Me.cmdUpdate = New System.Windows.Forms.Button()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.lblArchiveDatabase = New System.Windows.Forms.ListBox()
		Me.BrowserAgentTagBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
		Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
		Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
		Me.fdOpenSettings = New System.Windows.Forms.OpenFileDialog()
		Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
		Me.MenuItem1 = New System.Windows.Forms.MenuItem()
		Me.mnuOpen = New System.Windows.Forms.MenuItem()
		Me.MenuItem6 = New System.Windows.Forms.MenuItem()
		Me.mnuCreateShortcut = New System.Windows.Forms.MenuItem()
		Me.mnuSave = New System.Windows.Forms.MenuItem()
		Me.mnuSaveAs = New System.Windows.Forms.MenuItem()
		Me.MenuItem3 = New System.Windows.Forms.MenuItem()
		Me.mnuExit = New System.Windows.Forms.MenuItem()
		Me.mnuView = New System.Windows.Forms.MenuItem()
		Me.mnuViewLog = New System.Windows.Forms.MenuItem()
		Me.MenuItem5 = New System.Windows.Forms.MenuItem()
		Me.mnuViewTrace = New System.Windows.Forms.MenuItem()
		Me.mnuViewAppLog = New System.Windows.Forms.MenuItem()
		Me.mnuViewInstallBase = New System.Windows.Forms.MenuItem()
		Me.MenuItem8 = New System.Windows.Forms.MenuItem()
		Me.mnuViewReleaseNotes = New System.Windows.Forms.MenuItem()
		Me.MenuItem12 = New System.Windows.Forms.MenuItem()
		Me.MenuItem7 = New System.Windows.Forms.MenuItem()
		Me.mnuINETMGR = New System.Windows.Forms.MenuItem()
		Me.MenuItem2 = New System.Windows.Forms.MenuItem()
		Me.mnuDocDoctor = New System.Windows.Forms.MenuItem()
		Me.mnuSiteConfigXML = New System.Windows.Forms.MenuItem()
		Me.mnuEditSpellCheckDict = New System.Windows.Forms.MenuItem()
		Me.mnuEditSiteWrapup = New System.Windows.Forms.MenuItem()
		Me.mnuTemplateTool = New System.Windows.Forms.MenuItem()
		Me.MenuItem10 = New System.Windows.Forms.MenuItem()
		Me.mnuApply = New System.Windows.Forms.MenuItem()
		Me.mnuApplySolomonPackage = New System.Windows.Forms.MenuItem()
		Me.mnuApplysfPMSPackage = New System.Windows.Forms.MenuItem()
		Me.mnuPackageErrorsAsWarnings = New System.Windows.Forms.MenuItem()
		Me.mnuUpdateNow = New System.Windows.Forms.MenuItem()
		Me.MenuItem14 = New System.Windows.Forms.MenuItem()
		Me.mnuCleanUpInstallBase = New System.Windows.Forms.MenuItem()
		Me.MenuItem13 = New System.Windows.Forms.MenuItem()
		Me.MenuItem11 = New System.Windows.Forms.MenuItem()
		Me.mnuKB = New System.Windows.Forms.MenuItem()
		Me.MenuItem4 = New System.Windows.Forms.MenuItem()
		Me.mnuAbout = New System.Windows.Forms.MenuItem()
		Me.fdPackage = New System.Windows.Forms.OpenFileDialog()
		Me.fdSaveAs = New System.Windows.Forms.SaveFileDialog()
		Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
		Me.tsLabel = New System.Windows.Forms.ToolStripStatusLabel()
		Me.pbInner = New System.Windows.Forms.ToolStripProgressBar()
		Me.ProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
		Me.Label45 = New System.Windows.Forms.Label()
		Me.Label46 = New System.Windows.Forms.Label()
		Me.GroupBox5 = New System.Windows.Forms.GroupBox()
		Me.Label47 = New System.Windows.Forms.Label()
		Me.Label48 = New System.Windows.Forms.Label()
		Me.ListBox1 = New System.Windows.Forms.ListBox()
		Me.TextBox2 = New System.Windows.Forms.TextBox()
		Me.TextBox3 = New System.Windows.Forms.TextBox()
		Me.TextBox4 = New System.Windows.Forms.TextBox()
		Me.Label49 = New System.Windows.Forms.Label()
		Me.Label50 = New System.Windows.Forms.Label()
		Me.CheckBox3 = New System.Windows.Forms.CheckBox()
		Me.CheckBox4 = New System.Windows.Forms.CheckBox()
		Me.CheckBox7 = New System.Windows.Forms.CheckBox()
		Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
		Me.SaveFileDialog_License = New System.Windows.Forms.SaveFileDialog()
		Me.tcMain.SuspendLayout()
		Me.tpWelcome.SuspendLayout()
		CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tpStart.SuspendLayout()
		CType(Me.bsReleaseList, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ConfigControl, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox1.SuspendLayout()
		Me.tpSol.SuspendLayout()
		Me.txXTS.SuspendLayout()
		Me.TPIntro.SuspendLayout()
		Me.tpXTS.SuspendLayout()
		CType(Me.bsXTSPartners, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tpCloud.SuspendLayout()
		Me.tpDSL.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.tpESign.SuspendLayout()
		Me.tpSQL.SuspendLayout()
		Me.tcSQL.SuspendLayout()
		Me.tpCheckSQL.SuspendLayout()
		Me.tpFullText.SuspendLayout()
		Me.tpSQLJobs.SuspendLayout()
		Me.tpArchive.SuspendLayout()
		CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.spnFinalArchiveAge, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.spnPriorVersionArchiveAge, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.griddata, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabPage1.SuspendLayout()
		Me.tpRS1.SuspendLayout()
		Me.tpPDS.SuspendLayout()
		Me.tpSFPMS.SuspendLayout()
		Me.tcsfPMS.SuspendLayout()
		Me.tpBranding.SuspendLayout()
		Me.GroupBox7.SuspendLayout()
		CType(Me.bsIconHeightList, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox6.SuspendLayout()
		Me.tpMember.SuspendLayout()
		CType(Me.grdSites, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.cmsMemberGridRow.SuspendLayout()
		Me.tpCache.SuspendLayout()
		CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.spnPageData, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.spnLookupResults, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tpCatalog.SuspendLayout()
		CType(Me.spnSQLDirectKB, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.spnMaxCatFZ, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tpSession.SuspendLayout()
		CType(Me.spnVSPDHours, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tpOptions.SuspendLayout()
		CType(Me.spnErrorRate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.spnMaxReqLen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tpPWRx.SuspendLayout()
		Me.tcPassword.SuspendLayout()
		Me.tpPWComplexity.SuspendLayout()
		Me.GroupBox13.SuspendLayout()
		CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tpPWRetries.SuspendLayout()
		Me.GroupBox8.SuspendLayout()
		CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.toPWGoogle.SuspendLayout()
		Me.GroupBox9.SuspendLayout()
		Me.toEntra.SuspendLayout()
		Me.GroupBox12.SuspendLayout()
		Me.tpPWLDAP.SuspendLayout()
		Me.GroupBox10.SuspendLayout()
		CType(Me.bsLDAPSSLMode, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tpAgents.SuspendLayout()
		Me.tpAdmin.SuspendLayout()
		CType(Me.nudTraceLogNoOfDays, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tpIIS.SuspendLayout()
		Me.tpSQLRS.SuspendLayout()
		CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tpATC.SuspendLayout()
		Me.tcATC.SuspendLayout()
		Me.tpWeather.SuspendLayout()
		CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.spnATCWorkStopAt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.spnATCWorkStartAt, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox4.SuspendLayout()
		CType(Me.spnWeatherEvery, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.spnWeatherStopAt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.spnWeatherStartAt, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tpRoute.SuspendLayout()
		Me.tpPOP.SuspendLayout()
		Me.GroupBox11.SuspendLayout()
		CType(Me.spnPopStopAtHour, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.spnPopStart, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tpTextFind.SuspendLayout()
		Me.tpATCAdvanced.SuspendLayout()
		Me.tpFax.SuspendLayout()
		CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tpjVue.SuspendLayout()
		Me.tpSMTP.SuspendLayout()
		CType(Me.spnSMTPPort, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.spnMaxMailKB, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tpFinish.SuspendLayout()
		CType(Me.BrowserAgentTagBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.StatusStrip1.SuspendLayout()
		Me.GroupBox5.SuspendLayout()
		Me.SuspendLayout()
		'
		'tcMain
		'
		Me.tcMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.tcMain.Controls.Add(Me.tpWelcome)
		Me.tcMain.Controls.Add(Me.tpStart)
		Me.tcMain.Controls.Add(Me.tpSol)
		Me.tcMain.Controls.Add(Me.tpSQL)
		Me.tcMain.Controls.Add(Me.tpSFPMS)
		Me.tcMain.Controls.Add(Me.tpSQLRS)
		Me.tcMain.Controls.Add(Me.tpATC)
		Me.tcMain.Controls.Add(Me.tpjVue)
		Me.tcMain.Controls.Add(Me.tpSMTP)
		Me.tcMain.Controls.Add(Me.tpFinish)
		Me.tcMain.Location = New System.Drawing.Point(0, 3)
		Me.tcMain.Name = "tcMain"
		Me.tcMain.SelectedIndex = 0
		Me.tcMain.Size = New System.Drawing.Size(1110, 564)
		Me.tcMain.TabIndex = 0
		'
		'tpWelcome
		'
		Me.tpWelcome.Controls.Add(Me.cmdUpdateNow)
		Me.tpWelcome.Controls.Add(Me.lbxVersions)
		Me.tpWelcome.Controls.Add(Me.lblManifestName)
		Me.tpWelcome.Controls.Add(Me.PictureBox2)
		Me.tpWelcome.Controls.Add(Me.PictureBox1)
		Me.tpWelcome.Controls.Add(Me.CmdToStart)
		Me.tpWelcome.Controls.Add(Me.Label1)
		Me.tpWelcome.Location = New System.Drawing.Point(4, 22)
		Me.tpWelcome.Name = "tpWelcome"
		Me.tpWelcome.Size = New System.Drawing.Size(1102, 538)
		Me.tpWelcome.TabIndex = 0
		Me.tpWelcome.Text = "Welcome"
		Me.tpWelcome.UseVisualStyleBackColor = True
		'
		'cmdUpdateNow
		'
		Me.cmdUpdateNow.Enabled = False
		Me.cmdUpdateNow.Location = New System.Drawing.Point(425, 277)
		Me.cmdUpdateNow.Name = "cmdUpdateNow"
		Me.cmdUpdateNow.Size = New System.Drawing.Size(104, 24)
		Me.cmdUpdateNow.TabIndex = 7
		Me.cmdUpdateNow.Text = "Update Now"
		'
		'lbxVersions
		'
		Me.lbxVersions.BackColor = System.Drawing.SystemColors.Control
		Me.lbxVersions.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.lbxVersions.Location = New System.Drawing.Point(249, 184)
		Me.lbxVersions.Name = "lbxVersions"
		Me.lbxVersions.Size = New System.Drawing.Size(280, 52)
		Me.lbxVersions.TabIndex = 8
		'
		'lblManifestName
		'
		Me.lblManifestName.Location = New System.Drawing.Point(241, 165)
		Me.lblManifestName.Name = "lblManifestName"
		Me.lblManifestName.Size = New System.Drawing.Size(288, 16)
		Me.lblManifestName.TabIndex = 5
		Me.lblManifestName.Text = "Checking latest build: please wait..."
		'
		'PictureBox2
		'
		Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
		Me.PictureBox2.Location = New System.Drawing.Point(16, 16)
		Me.PictureBox2.Name = "PictureBox2"
		Me.PictureBox2.Size = New System.Drawing.Size(228, 45)
		Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.PictureBox2.TabIndex = 3
		Me.PictureBox2.TabStop = False
		'
		'PictureBox1
		'
		Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
		Me.PictureBox1.Location = New System.Drawing.Point(24, 72)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(206, 248)
		Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.PictureBox1.TabIndex = 2
		Me.PictureBox1.TabStop = False
		'
		'CmdToStart
		'
		Me.CmdToStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.CmdToStart.Location = New System.Drawing.Point(958, 489)
		Me.CmdToStart.Name = "CmdToStart"
		Me.CmdToStart.Size = New System.Drawing.Size(75, 22)
		Me.CmdToStart.TabIndex = 1
		Me.CmdToStart.Text = "Next >>"
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(241, 80)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(435, 57)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "This tool helps you install, configure and maintain the components of the Spifire" & _
	" Project Management software."
		'
		'tpStart
		'
		Me.tpStart.Controls.Add(Me.cboManifestPick)
		Me.tpStart.Controls.Add(Me.lblReleasePick)
		Me.tpStart.Controls.Add(Me.ctiCDPath)
		Me.tpStart.Controls.Add(Me.txtServerNow)
		Me.tpStart.Controls.Add(Me.cmdToSol)
		Me.tpStart.Controls.Add(Me.Label9)
		Me.tpStart.Controls.Add(Me.chkAutoSave)
		Me.tpStart.Controls.Add(Me.txtConfigFN)
		Me.tpStart.Controls.Add(Me.GroupBox1)
		Me.tpStart.Location = New System.Drawing.Point(4, 22)
		Me.tpStart.Name = "tpStart"
		Me.tpStart.Size = New System.Drawing.Size(1102, 538)
		Me.tpStart.TabIndex = 1
		Me.tpStart.Text = "Servers"
		Me.tpStart.UseVisualStyleBackColor = True
		'
		'cboManifestPick
		'
		Me.cboManifestPick.DataSource = Me.bsReleaseList
		Me.cboManifestPick.DisplayMember = "Description"
		Me.cboManifestPick.FormattingEnabled = True
		Me.cboManifestPick.Location = New System.Drawing.Point(176, 353)
		Me.cboManifestPick.Name = "cboManifestPick"
		Me.cboManifestPick.Size = New System.Drawing.Size(226, 21)
		Me.cboManifestPick.TabIndex = 21
		Me.cboManifestPick.ValueMember = "IDTag"
		'
		'bsReleaseList
		'
		Me.bsReleaseList.DataMember = "ManifestIDList"
		Me.bsReleaseList.DataSource = Me.ConfigControl
		Me.bsReleaseList.Filter = "NOT IDTag LIKE 'S*'"
		'
		'ConfigControl
		'
		Me.ConfigControl.DataSetName = "ConfigControl"
		Me.ConfigControl.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'lblReleasePick
		'
		Me.lblReleasePick.Location = New System.Drawing.Point(66, 353)
		Me.lblReleasePick.Name = "lblReleasePick"
		Me.lblReleasePick.Size = New System.Drawing.Size(104, 16)
		Me.lblReleasePick.TabIndex = 20
		Me.lblReleasePick.Text = "Release List"
		Me.lblReleasePick.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'ctiCDPath
		'
		Me.ctiCDPath.Caption = "Install Base Path"
		Me.ctiCDPath.LabelWidth = 136
		Me.ctiCDPath.Location = New System.Drawing.Point(32, 290)
		Me.ctiCDPath.Name = "ctiCDPath"
		Me.ctiCDPath.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.ctiCDPath.Size = New System.Drawing.Size(392, 20)
		Me.ctiCDPath.StateMsg = "?"
		Me.ctiCDPath.TabIndex = 1
		Me.ctiCDPath.Tag = "INSTALLCDPATH"
		Me.ctiCDPath.Tip = "Path to the Installation CD"
		Me.ctiCDPath.Value = ""
		'
		'txtServerNow
		'
		Me.txtServerNow.Anchor = System.Windows.Forms.AnchorStyles.Bottom
		Me.txtServerNow.Location = New System.Drawing.Point(441, 537)
		Me.txtServerNow.Name = "txtServerNow"
		Me.txtServerNow.ReadOnly = True
		Me.txtServerNow.Size = New System.Drawing.Size(228, 20)
		Me.txtServerNow.TabIndex = 19
		Me.txtServerNow.Tag = ""
		Me.txtServerNow.Text = "serverNow"
		Me.ToolTip1.SetToolTip(Me.txtServerNow, "Name of this machine")
		'
		'cmdToSol
		'
		Me.cmdToSol.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdToSol.Location = New System.Drawing.Point(1047, 538)
		Me.cmdToSol.Name = "cmdToSol"
		Me.cmdToSol.Size = New System.Drawing.Size(76, 26)
		Me.cmdToSol.TabIndex = 2
		Me.cmdToSol.Text = "Next >>"
		'
		'Label9
		'
		Me.Label9.Location = New System.Drawing.Point(66, 317)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(104, 16)
		Me.Label9.TabIndex = 16
		Me.Label9.Text = "Configuration Store"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'chkAutoSave
		'
		Me.chkAutoSave.Anchor = System.Windows.Forms.AnchorStyles.Bottom
		Me.chkAutoSave.Location = New System.Drawing.Point(289, 537)
		Me.chkAutoSave.Name = "chkAutoSave"
		Me.chkAutoSave.Size = New System.Drawing.Size(128, 21)
		Me.chkAutoSave.TabIndex = 8
		Me.chkAutoSave.Text = "Auto-Save Config"
		Me.ToolTip1.SetToolTip(Me.chkAutoSave, "Saves configuraton settings on exit")
		'
		'txtConfigFN
		'
		Me.txtConfigFN.Location = New System.Drawing.Point(176, 316)
		Me.txtConfigFN.Name = "txtConfigFN"
		Me.txtConfigFN.ReadOnly = True
		Me.txtConfigFN.Size = New System.Drawing.Size(392, 20)
		Me.txtConfigFN.TabIndex = 0
		Me.txtConfigFN.Tag = ""
		Me.txtConfigFN.Text = "x:\bradenex\BradenexConfig.XML"
		Me.ToolTip1.SetToolTip(Me.txtConfigFN, "Configuration File ")
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.Label69)
		Me.GroupBox1.Controls.Add(Me.Label68)
		Me.GroupBox1.Controls.Add(Me.Label67)
		Me.GroupBox1.Controls.Add(Me.ctiATC)
		Me.GroupBox1.Controls.Add(Me.ctiSQL)
		Me.GroupBox1.Location = New System.Drawing.Point(8, 3)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(668, 281)
		Me.GroupBox1.TabIndex = 0
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "Servers"
		'
		'Label69
		'
		Me.Label69.AutoSize = True
		Me.Label69.Location = New System.Drawing.Point(21, 18)
		Me.Label69.Name = "Label69"
		Me.Label69.Size = New System.Drawing.Size(295, 13)
		Me.Label69.TabIndex = 8
		Me.Label69.Text = "To get started, specify the name of the SQL and ATC servers"
		'
		'Label68
		'
		Me.Label68.AutoSize = True
		Me.Label68.Location = New System.Drawing.Point(21, 151)
		Me.Label68.Name = "Label68"
		Me.Label68.Size = New System.Drawing.Size(317, 13)
		Me.Label68.TabIndex = 7
		Me.Label68.Text = "SMTP and POP servers are configured on the corresponding tabs"
		'
		'Label67
		'
		Me.Label67.AutoSize = True
		Me.Label67.Location = New System.Drawing.Point(21, 125)
		Me.Label67.Name = "Label67"
		Me.Label67.Size = New System.Drawing.Size(313, 13)
		Me.Label67.TabIndex = 6
		Me.Label67.Text = "IIS Servers are enumerated on the SFPMS tab, Members sub-tab"
		'
		'ctiATC
		'
		Me.ctiATC.Caption = "sfATC Server"
		Me.ctiATC.LabelWidth = 136
		Me.ctiATC.Location = New System.Drawing.Point(24, 77)
		Me.ctiATC.Name = "ctiATC"
		Me.ctiATC.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.ctiATC.Size = New System.Drawing.Size(304, 20)
		Me.ctiATC.StateMsg = Nothing
		Me.ctiATC.TabIndex = 5
		Me.ctiATC.Tag = "ATCHOST"
		Me.ctiATC.Tip = "Name of the server on which sfATC will run"
		Me.ctiATC.Value = "sfATCServerName"
		'
		'ctiSQL
		'
		Me.ctiSQL.Caption = "SQL Server Name"
		Me.ctiSQL.LabelWidth = 136
		Me.ctiSQL.Location = New System.Drawing.Point(24, 51)
		Me.ctiSQL.Name = "ctiSQL"
		Me.ctiSQL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
		Me.ctiSQL.Size = New System.Drawing.Size(304, 20)
		Me.ctiSQL.StateMsg = Nothing
		Me.ctiSQL.TabIndex = 4
		Me.ctiSQL.Tag = "SQLSERVER"
		Me.ctiSQL.Tip = "Main SQL Server Name"
		Me.ctiSQL.Value = "sqlservername"
		'
		'tpSol
		'
		Me.tpSol.Controls.Add(Me.txXTS)
		Me.tpSol.Controls.Add(Me.cmdToSQL2)
		Me.tpSol.Controls.Add(Me.lblDualNotSupported)
		Me.tpSol.Location = New System.Drawing.Point(4, 22)
		Me.tpSol.Name = "tpSol"
		Me.tpSol.Size = New System.Drawing.Size(1102, 538)
		Me.tpSol.TabIndex = 8
		Me.tpSol.Text = "XTS"
		Me.tpSol.UseVisualStyleBackColor = True
		'
		'txXTS
		'
		Me.txXTS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txXTS.Controls.Add(Me.TPIntro)
		Me.txXTS.Controls.Add(Me.tpXTS)
		Me.txXTS.Controls.Add(Me.tpCloud)
		Me.txXTS.Controls.Add(Me.tpDSL)
		Me.txXTS.Controls.Add(Me.tpESign)
		Me.txXTS.Location = New System.Drawing.Point(5, 21)
		Me.txXTS.Name = "txXTS"
		Me.txXTS.SelectedIndex = 0
		Me.txXTS.Size = New System.Drawing.Size(1127, 513)
		Me.txXTS.TabIndex = 37
		'
		'TPIntro
		'
		Me.TPIntro.Controls.Add(Me.chkEnableXTS)
		Me.TPIntro.Controls.Add(Me.Label7)
		Me.TPIntro.Controls.Add(Me.chkEnableDynamics)
		Me.TPIntro.Location = New System.Drawing.Point(4, 22)
		Me.TPIntro.Name = "TPIntro"
		Me.TPIntro.Padding = New System.Windows.Forms.Padding(3)
		Me.TPIntro.Size = New System.Drawing.Size(1119, 487)
		Me.TPIntro.TabIndex = 0
		Me.TPIntro.Text = "Intro"
		Me.TPIntro.UseVisualStyleBackColor = True
		'
		'chkEnableXTS
		'
		Me.chkEnableXTS.Location = New System.Drawing.Point(24, 157)
		Me.chkEnableXTS.Name = "chkEnableXTS"
		Me.chkEnableXTS.Size = New System.Drawing.Size(297, 24)
		Me.chkEnableXTS.TabIndex = 31
		Me.chkEnableXTS.Tag = "EnableXTS"
		Me.chkEnableXTS.Text = "Enable XTS Integration Engine"
		Me.ToolTip1.SetToolTip(Me.chkEnableXTS, "When checked, Contact integration and other features are enabled (configuration a" & _
	"nd implimentation required)")
		'
		'Label7
		'
		Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Label7.Location = New System.Drawing.Point(6, 19)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(1098, 122)
		Me.Label7.TabIndex = 29
		Me.Label7.Text = resources.GetString("Label7.Text")
		'
		'chkEnableDynamics
		'
		Me.chkEnableDynamics.Location = New System.Drawing.Point(24, 187)
		Me.chkEnableDynamics.Name = "chkEnableDynamics"
		Me.chkEnableDynamics.Size = New System.Drawing.Size(297, 24)
		Me.chkEnableDynamics.TabIndex = 30
		Me.chkEnableDynamics.Tag = "EnableDynamicsSL"
		Me.chkEnableDynamics.Text = "Enable Microsoft Dynamics SL(tm) Integration"
		Me.ToolTip1.SetToolTip(Me.chkEnableDynamics, "When checked, Contact integration and other features are enabled (license required" & _
	")")
		'
		'tpXTS
		'
		Me.tpXTS.Controls.Add(Me.Label124)
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
		InitializeComponentPart6()
		InitializeComponentPart7()
	End Sub

End Class
