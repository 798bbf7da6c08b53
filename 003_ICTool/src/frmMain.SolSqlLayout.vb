#Region "Imports"

Imports System.IO
Imports ICTool.CfgLogic
Imports Bradenex.Configuration
Imports Bradenex.ApplyPackageSupport
Imports System.Security.Principal

#End Region ' Imports

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    Implements IMainCFGForm

#Region "InitializeCompoenent"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        'Windows Form Designer generated code
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.tpXTS.Controls.Add(Me.cboPartnerType)
        Me.tpXTS.Controls.Add(Me.chkEnableXTSERP)
        Me.tpXTS.Controls.Add(Me.TextBox5)
        Me.tpXTS.Controls.Add(Me.cfgParnerUID)
        Me.tpXTS.Controls.Add(Me.cfgPartnerPrivateURL)
        Me.tpXTS.Controls.Add(Me.cfgPartnerPublicURL)
        Me.tpXTS.Controls.Add(Me.Label116)
        Me.tpXTS.Controls.Add(Me.cmdXtsActionQEditor)
        Me.tpXTS.Controls.Add(Me.Label115)
        Me.tpXTS.Controls.Add(Me.cmdXTSConfig)
        Me.tpXTS.Controls.Add(Me.cfgPartnerTypeDLL)
        Me.tpXTS.Controls.Add(Me.CfgTextItem14)
        Me.tpXTS.Controls.Add(Me.cfgPartnerDBN)
        Me.tpXTS.Controls.Add(Me.Label114)
        Me.tpXTS.Controls.Add(Me.Label118)
        Me.tpXTS.Location = New System.Drawing.Point(4, 22)
        Me.tpXTS.Name = "tpXTS"
        Me.tpXTS.Size = New System.Drawing.Size(1119, 487)
        Me.tpXTS.TabIndex = 2
        Me.tpXTS.Text = "XTS Setup"
        Me.tpXTS.UseVisualStyleBackColor = True
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(124, 68)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(55, 13)
        Me.Label124.TabIndex = 54
        Me.Label124.Text = "Partner ID"
        '
        'cboPartnerType
        '
        Me.cboPartnerType.DataSource = Me.bsXTSPartners
        Me.cboPartnerType.DisplayMember = "PartnerType"
        Me.cboPartnerType.FormattingEnabled = True
        Me.cboPartnerType.Location = New System.Drawing.Point(185, 65)
        Me.cboPartnerType.Name = "cboPartnerType"
        Me.cboPartnerType.Size = New System.Drawing.Size(73, 21)
        Me.cboPartnerType.TabIndex = 53
        Me.cboPartnerType.Tag = "XTSPartnerID"
        Me.cboPartnerType.ValueMember = "PartnerType"
        '
        'bsXTSPartners
        '
        Me.bsXTSPartners.DataMember = "xtsPartners"
        Me.bsXTSPartners.DataSource = Me.ConfigControl
        Me.bsXTSPartners.Filter = ""
        '
        'chkEnableXTSERP
        '
        Me.chkEnableXTSERP.Location = New System.Drawing.Point(21, 7)
        Me.chkEnableXTSERP.Name = "chkEnableXTSERP"
        Me.chkEnableXTSERP.Size = New System.Drawing.Size(297, 24)
        Me.chkEnableXTSERP.TabIndex = 51
        Me.chkEnableXTSERP.Tag = "EnableERP"
        Me.chkEnableXTSERP.Text = "Enable ERP Integration Tasks (requires sfATC)"
        Me.ToolTip1.SetToolTip(Me.chkEnableXTSERP, "When checked, Contact integration and other features are enabled (configuration a" &
    "nd implimentation required)")
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(336, 274)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.TextBox5.Size = New System.Drawing.Size(112, 20)
        Me.TextBox5.TabIndex = 50
        Me.TextBox5.Tag = "XTSPartnerPWD"
        Me.ToolTip1.SetToolTip(Me.TextBox5, "The XTS partner password")
        Me.TextBox5.Visible = False
        '
        'cfgParnerUID
        '
        Me.cfgParnerUID.Caption = "Partner  User/Password"
        Me.cfgParnerUID.LabelWidth = 136
        Me.cfgParnerUID.Location = New System.Drawing.Point(42, 274)
        Me.cfgParnerUID.Name = "cfgParnerUID"
        Me.cfgParnerUID.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.cfgParnerUID.Size = New System.Drawing.Size(296, 20)
        Me.cfgParnerUID.StateMsg = Nothing
        Me.cfgParnerUID.TabIndex = 49
        Me.cfgParnerUID.Tag = "XTSPartnerUID"
        Me.cfgParnerUID.Tip = "The credentials that allow ATC to connect to the XTS partner  "
        Me.cfgParnerUID.Value = ""
        Me.cfgParnerUID.Visible = False
        '
        'cfgPartnerPrivateURL
        '
        Me.cfgPartnerPrivateURL.Caption = "Private URL"
        Me.cfgPartnerPrivateURL.LabelWidth = 150
        Me.cfgPartnerPrivateURL.Location = New System.Drawing.Point(28, 244)
        Me.cfgPartnerPrivateURL.Name = "cfgPartnerPrivateURL"
        Me.cfgPartnerPrivateURL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.cfgPartnerPrivateURL.Size = New System.Drawing.Size(477, 24)
        Me.cfgPartnerPrivateURL.StateMsg = Nothing
        Me.cfgPartnerPrivateURL.TabIndex = 48
        Me.cfgPartnerPrivateURL.Tag = "XTSPrivateURL"
        Me.cfgPartnerPrivateURL.Tip = "URL for use between ATC and Partner (might avoid firewall, etc)"
        Me.cfgPartnerPrivateURL.Value = "$$XTSPartnerURL$$"
        '
        'cfgPartnerPublicURL
        '
        Me.cfgPartnerPublicURL.Caption = "Partner URL"
        Me.cfgPartnerPublicURL.LabelWidth = 150
        Me.cfgPartnerPublicURL.Location = New System.Drawing.Point(28, 214)
        Me.cfgPartnerPublicURL.Name = "cfgPartnerPublicURL"
        Me.cfgPartnerPublicURL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.cfgPartnerPublicURL.Size = New System.Drawing.Size(477, 24)
        Me.cfgPartnerPublicURL.StateMsg = Nothing
        Me.cfgPartnerPublicURL.TabIndex = 47
        Me.cfgPartnerPublicURL.Tag = "XTSPartnerURL"
        Me.cfgPartnerPublicURL.Tip = "URL to Partner site - must be public"
        Me.cfgPartnerPublicURL.Value = "http://sitename.yoursite.com/AcumaticaERP"
        '
        'Label116
        '
        Me.Label116.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label116.Location = New System.Drawing.Point(334, 351)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(890, 33)
        Me.Label116.TabIndex = 45
        Me.Label116.Text = "FYI: Changes made (and saved) using this editor take effect the next time the sfAT" &
    "C service processes the XTS Action Queue.  "
        '
        'cmdXtsActionQEditor
        '
        Me.cmdXtsActionQEditor.Location = New System.Drawing.Point(188, 351)
        Me.cmdXtsActionQEditor.Name = "cmdXtsActionQEditor"
        Me.cmdXtsActionQEditor.Size = New System.Drawing.Size(136, 23)
        Me.cmdXtsActionQEditor.TabIndex = 44
        Me.cmdXtsActionQEditor.Text = "Edit XTS Actions ..."
        Me.ToolTip1.SetToolTip(Me.cmdXtsActionQEditor, "Click to open form to view/edit XTS configuration data")
        Me.cmdXtsActionQEditor.UseVisualStyleBackColor = True
        '
        'Label115
        '
        Me.Label115.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label115.Location = New System.Drawing.Point(334, 309)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(890, 33)
        Me.Label115.TabIndex = 43
        Me.Label115.Text = "FYI: Changes made (and saved) using this editor take effect the next time the sfAT" &
    "C service restarts.  It is not necessary to republish the site..."
        '
        'cmdXTSConfig
        '
        Me.cmdXTSConfig.Location = New System.Drawing.Point(188, 309)
        Me.cmdXTSConfig.Name = "cmdXTSConfig"
        Me.cmdXTSConfig.Size = New System.Drawing.Size(136, 23)
        Me.cmdXTSConfig.TabIndex = 42
        Me.cmdXTSConfig.Text = "Edit XTS Config ..."
        Me.ToolTip1.SetToolTip(Me.cmdXTSConfig, "Click to open form to view/edit XTS configuration data")
        Me.cmdXTSConfig.UseVisualStyleBackColor = True
        '
        'cfgPartnerTypeDLL
        '
        Me.cfgPartnerTypeDLL.Caption = "...Loaded From"
        Me.cfgPartnerTypeDLL.LabelWidth = 150
        Me.cfgPartnerTypeDLL.Location = New System.Drawing.Point(28, 122)
        Me.cfgPartnerTypeDLL.Name = "cfgPartnerTypeDLL"
        Me.cfgPartnerTypeDLL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.cfgPartnerTypeDLL.Size = New System.Drawing.Size(477, 24)
        Me.cfgPartnerTypeDLL.StateMsg = Nothing
        Me.cfgPartnerTypeDLL.TabIndex = 41
        Me.cfgPartnerTypeDLL.Tag = "XTSPartnerASMDLL"
        Me.cfgPartnerTypeDLL.Tip = "Name of .NET Assembly (dll) from which the above type will be loaded)"
        Me.cfgPartnerTypeDLL.Value = "Bradenex.ATCXtsA4.DLL"
        '
        'CfgTextItem14
        '
        Me.CfgTextItem14.Caption = "Partner ASM Type"
        Me.CfgTextItem14.LabelWidth = 150
        Me.CfgTextItem14.Location = New System.Drawing.Point(28, 92)
        Me.CfgTextItem14.Name = "CfgTextItem14"
        Me.CfgTextItem14.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.CfgTextItem14.Size = New System.Drawing.Size(477, 24)
        Me.CfgTextItem14.StateMsg = Nothing
        Me.CfgTextItem14.TabIndex = 40
        Me.CfgTextItem14.Tag = "XTSPartnerASMType"
        Me.CfgTextItem14.Tip = "Name of .NET Type the XTS engine will dynamically load"
        Me.CfgTextItem14.Value = "Bradenex.ATCXtsA4.AcumaticaERP"
        '
        'cfgPartnerDBN
        '
        Me.cfgPartnerDBN.Caption = "Partner DBN"
        Me.cfgPartnerDBN.LabelWidth = 150
        Me.cfgPartnerDBN.Location = New System.Drawing.Point(28, 184)
        Me.cfgPartnerDBN.Name = "cfgPartnerDBN"
        Me.cfgPartnerDBN.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.cfgPartnerDBN.Size = New System.Drawing.Size(477, 24)
        Me.cfgPartnerDBN.StateMsg = Nothing
        Me.cfgPartnerDBN.TabIndex = 39
        Me.cfgPartnerDBN.Tag = "XTSPartnerDBN"
        Me.cfgPartnerDBN.Tip = "Name of partner DBN (generally used for SQL level access)"
        Me.cfgPartnerDBN.Value = "AcumaticaDB"
        '
        'Label114
        '
        Me.Label114.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label114.Location = New System.Drawing.Point(18, 149)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(890, 32)
        Me.Label114.TabIndex = 38
        Me.Label114.Text = "The use of the rest of the settings on this tab page are determined by the parter" &
    " XTS implimentation"
        '
        'Label118
        '
        Me.Label118.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label118.Location = New System.Drawing.Point(18, 41)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(890, 24)
        Me.Label118.TabIndex = 46
        Me.Label118.Text = "SFPMS uses the Partner ID to load the configuration and control settings for the " &
    "XTS engine.  "
        '
        'tpCloud
        '
        Me.tpCloud.Controls.Add(Me.cmdVerifyCloudSync)
        Me.tpCloud.Controls.Add(Me.lblCloudSyncState)
        Me.tpCloud.Controls.Add(Me.chkXTSCloudSync)
        Me.tpCloud.Controls.Add(Me.btnCloudFrm)
        Me.tpCloud.Location = New System.Drawing.Point(4, 22)
        Me.tpCloud.Name = "tpCloud"
        Me.tpCloud.Padding = New System.Windows.Forms.Padding(3)
        Me.tpCloud.Size = New System.Drawing.Size(1119, 487)
        Me.tpCloud.TabIndex = 3
        Me.tpCloud.Text = "Cloud Storage"
        Me.tpCloud.UseVisualStyleBackColor = True
        '
        'cmdVerifyCloudSync
        '
        Me.cmdVerifyCloudSync.Location = New System.Drawing.Point(31, 112)
        Me.cmdVerifyCloudSync.Name = "cmdVerifyCloudSync"
        Me.cmdVerifyCloudSync.Size = New System.Drawing.Size(224, 23)
        Me.cmdVerifyCloudSync.TabIndex = 54
        Me.cmdVerifyCloudSync.Text = "Verify Cloud Sync Setup "
        Me.ToolTip1.SetToolTip(Me.cmdVerifyCloudSync, "Click to verify XTS configuration data")
        Me.cmdVerifyCloudSync.UseVisualStyleBackColor = True
        '
        'lblCloudSyncState
        '
        Me.lblCloudSyncState.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCloudSyncState.Location = New System.Drawing.Point(28, 64)
        Me.lblCloudSyncState.Name = "lblCloudSyncState"
        Me.lblCloudSyncState.Size = New System.Drawing.Size(890, 24)
        Me.lblCloudSyncState.TabIndex = 53
        Me.lblCloudSyncState.Text = "State unknown.  Click ""verify"" below"
        '
        'chkXTSCloudSync
        '
        Me.chkXTSCloudSync.Location = New System.Drawing.Point(31, 23)
        Me.chkXTSCloudSync.Name = "chkXTSCloudSync"
        Me.chkXTSCloudSync.Size = New System.Drawing.Size(433, 28)
        Me.chkXTSCloudSync.TabIndex = 52
        Me.chkXTSCloudSync.Tag = "EnableXCloud"
        Me.chkXTSCloudSync.Text = "Enable Cloud Storage  Integration Tasks (requires sfATC)"
        Me.ToolTip1.SetToolTip(Me.chkXTSCloudSync, "When checked, SF Catalog is Sync'd with cloud provider")
        '
        'btnCloudFrm
        '
        Me.btnCloudFrm.Location = New System.Drawing.Point(31, 141)
        Me.btnCloudFrm.Name = "btnCloudFrm"
        Me.btnCloudFrm.Size = New System.Drawing.Size(224, 23)
        Me.btnCloudFrm.TabIndex = 43
        Me.btnCloudFrm.Text = "Edit Cloud Storage Provider Settings ..."
        Me.ToolTip1.SetToolTip(Me.btnCloudFrm, "Click to open form to view/edit XTS configuration data")
        Me.btnCloudFrm.UseVisualStyleBackColor = True
        '
        'tpDSL
        '
        Me.tpDSL.Controls.Add(Me.lblCSTNotPublishedNote)
        Me.tpDSL.Controls.Add(Me.Label113)
        Me.tpDSL.Controls.Add(Me.GroupBox3)
        Me.tpDSL.Controls.Add(Me.ctiDeltaMNU)
        Me.tpDSL.Controls.Add(Me.GroupBox2)
        Me.tpDSL.Controls.Add(Me.ctiSolomonFS)
        Me.tpDSL.Location = New System.Drawing.Point(4, 22)
        Me.tpDSL.Name = "tpDSL"
        Me.tpDSL.Padding = New System.Windows.Forms.Padding(3)
        Me.tpDSL.Size = New System.Drawing.Size(1119, 487)
        Me.tpDSL.TabIndex = 1
        Me.tpDSL.Text = "DSL"
        Me.tpDSL.UseVisualStyleBackColor = True
        '
        'lblCSTNotPublishedNote
        '
        Me.lblCSTNotPublishedNote.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCSTNotPublishedNote.Location = New System.Drawing.Point(40, 304)
        Me.lblCSTNotPublishedNote.Name = "lblCSTNotPublishedNote"
        Me.lblCSTNotPublishedNote.Size = New System.Drawing.Size(890, 24)
        Me.lblCSTNotPublishedNote.TabIndex = 36
        Me.lblCSTNotPublishedNote.Text = "When screen customizations are ""not published"", any prior existing screen customi" &
    "zations are left for manual review and maintenance.  "
        '
        'Label113
        '
        Me.Label113.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label113.Location = New System.Drawing.Point(15, 17)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(891, 35)
        Me.Label113.TabIndex = 30
        Me.Label113.Text = resources.GetString("Label113.Text")
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnSelectCST)
        Me.GroupBox3.Controls.Add(Me.rbAsGroup)
        Me.GroupBox3.Controls.Add(Me.rbAsSupplimental)
        Me.GroupBox3.Controls.Add(Me.chkPublishCST)
        Me.GroupBox3.Location = New System.Drawing.Point(40, 180)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(208, 112)
        Me.GroupBox3.TabIndex = 35
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Screen Customizations"
        '
        'btnSelectCST
        '
        Me.btnSelectCST.Location = New System.Drawing.Point(134, 19)
        Me.btnSelectCST.Name = "btnSelectCST"
        Me.btnSelectCST.Size = New System.Drawing.Size(68, 23)
        Me.btnSelectCST.TabIndex = 31
        Me.btnSelectCST.Text = "Select"
        Me.btnSelectCST.UseVisualStyleBackColor = True
        '
        'rbAsGroup
        '
        Me.rbAsGroup.AutoSize = True
        Me.rbAsGroup.Location = New System.Drawing.Point(39, 72)
        Me.rbAsGroup.Name = "rbAsGroup"
        Me.rbAsGroup.Size = New System.Drawing.Size(89, 17)
        Me.rbAsGroup.TabIndex = 30
        Me.rbAsGroup.Tag = "CSTSeqGRP"
        Me.rbAsGroup.Text = "Bradenex Group"
        Me.rbAsGroup.UseVisualStyleBackColor = True
        '
        'rbAsSupplimental
        '
        Me.rbAsSupplimental.AutoSize = True
        Me.rbAsSupplimental.Checked = True
        Me.rbAsSupplimental.Location = New System.Drawing.Point(39, 49)
        Me.rbAsSupplimental.Name = "rbAsSupplimental"
        Me.rbAsSupplimental.Size = New System.Drawing.Size(89, 17)
        Me.rbAsSupplimental.TabIndex = 29
        Me.rbAsSupplimental.TabStop = True
        Me.rbAsSupplimental.Tag = "CSTSeqSup"
        Me.rbAsSupplimental.Text = "Supplemental"
        Me.rbAsSupplimental.UseVisualStyleBackColor = True
        '
        'chkPublishCST
        '
        Me.chkPublishCST.Location = New System.Drawing.Point(18, 19)
        Me.chkPublishCST.Name = "chkPublishCST"
        Me.chkPublishCST.Size = New System.Drawing.Size(184, 24)
        Me.chkPublishCST.TabIndex = 28
        Me.chkPublishCST.Tag = "ApplyCST"
        Me.chkPublishCST.Text = "Publish "
        Me.ToolTip1.SetToolTip(Me.chkPublishCST, "If checked, the VBA screen extensions are added to the Microsoft Dynamics SL syst" &
    "em database")
        '
        'ctiDeltaMNU
        '
        Me.ctiDeltaMNU.Caption = "Path to Server"
        Me.ctiDeltaMNU.LabelWidth = 150
        Me.ctiDeltaMNU.Location = New System.Drawing.Point(18, 144)
        Me.ctiDeltaMNU.Name = "ctiDeltaMNU"
        Me.ctiDeltaMNU.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiDeltaMNU.Size = New System.Drawing.Size(504, 20)
        Me.ctiDeltaMNU.StateMsg = Nothing
        Me.ctiDeltaMNU.TabIndex = 27
        Me.ctiDeltaMNU.Tag = "SOLBASEPATH"
        Me.ctiDeltaMNU.Tip = "Path on the file server"
        Me.ctiDeltaMNU.Value = "\\$$SolomonFS$$\C$\Program Files\"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkPJEmployeeSynch)
        Me.GroupBox2.Controls.Add(Me.chkSFCompliance)
        Me.GroupBox2.Controls.Add(Me.chkCustomerSynch)
        Me.GroupBox2.Controls.Add(Me.chkVendorSynch)
        Me.GroupBox2.Controls.Add(Me.chkEmployeeSynch)
        Me.GroupBox2.Location = New System.Drawing.Point(296, 180)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(246, 112)
        Me.GroupBox2.TabIndex = 34
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Synchronize"
        '
        'chkPJEmployeeSynch
        '
        Me.chkPJEmployeeSynch.Location = New System.Drawing.Point(8, 36)
        Me.chkPJEmployeeSynch.Name = "chkPJEmployeeSynch"
        Me.chkPJEmployeeSynch.Size = New System.Drawing.Size(184, 16)
        Me.chkPJEmployeeSynch.TabIndex = 35
        Me.chkPJEmployeeSynch.Tag = "EnablePJEmpSynch"
        Me.chkPJEmployeeSynch.Text = "Project/User Employees"
        Me.ToolTip1.SetToolTip(Me.chkPJEmployeeSynch, "If checked, all project employees that have also have a DSL user ID are imported " &
    "as Bradenex contacts ")
        '
        'chkSFCompliance
        '
        Me.chkSFCompliance.Location = New System.Drawing.Point(29, 85)
        Me.chkSFCompliance.Name = "chkSFCompliance"
        Me.chkSFCompliance.Size = New System.Drawing.Size(197, 20)
        Me.chkSFCompliance.TabIndex = 34
        Me.chkSFCompliance.Tag = "EnableComplianceToDSL"
        Me.chkSFCompliance.Text = "Bradenex Compliance Tracking"
        Me.ToolTip1.SetToolTip(Me.chkSFCompliance, "If checked, Bradenex will push compliance state into DSL (does not require active " &
    "vendor synchronization)")
        '
        'chkCustomerSynch
        '
        Me.chkCustomerSynch.Location = New System.Drawing.Point(8, 19)
        Me.chkCustomerSynch.Name = "chkCustomerSynch"
        Me.chkCustomerSynch.Size = New System.Drawing.Size(184, 16)
        Me.chkCustomerSynch.TabIndex = 33
        Me.chkCustomerSynch.Tag = "EnableCustomerSynch"
        Me.chkCustomerSynch.Text = "Customers"
        Me.ToolTip1.SetToolTip(Me.chkCustomerSynch, "If checked, Customers are imported as Bradenex contacts")
        '
        'chkVendorSynch
        '
        Me.chkVendorSynch.Location = New System.Drawing.Point(8, 70)
        Me.chkVendorSynch.Name = "chkVendorSynch"
        Me.chkVendorSynch.Size = New System.Drawing.Size(184, 16)
        Me.chkVendorSynch.TabIndex = 31
        Me.chkVendorSynch.Tag = "EnableVendorSynch"
        Me.chkVendorSynch.Text = "Vendors"
        Me.ToolTip1.SetToolTip(Me.chkVendorSynch, "If checked, Vendors are imported as Bradenex contacts")
        '
        'chkEmployeeSynch
        '
        Me.chkEmployeeSynch.Location = New System.Drawing.Point(8, 53)
        Me.chkEmployeeSynch.Name = "chkEmployeeSynch"
        Me.chkEmployeeSynch.Size = New System.Drawing.Size(184, 16)
        Me.chkEmployeeSynch.TabIndex = 32
        Me.chkEmployeeSynch.Tag = "EnableFullEmpSynch"
        Me.chkEmployeeSynch.Text = "All (non user) Employees"
        Me.ToolTip1.SetToolTip(Me.chkEmployeeSynch, "If checked, all project employees are imported as Bradenex contacts ")
        '
        'ctiSolomonFS
        '
        Me.ctiSolomonFS.Caption = "File Server"
        Me.ctiSolomonFS.LabelWidth = 150
        Me.ctiSolomonFS.Location = New System.Drawing.Point(18, 114)
        Me.ctiSolomonFS.Name = "ctiSolomonFS"
        Me.ctiSolomonFS.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiSolomonFS.Size = New System.Drawing.Size(477, 24)
        Me.ctiSolomonFS.StateMsg = Nothing
        Me.ctiSolomonFS.TabIndex = 35
        Me.ctiSolomonFS.Tag = "SolomonFS"
        Me.ctiSolomonFS.Tip = "Name of the Microsoft Dynamics SL File Server"
        Me.ctiSolomonFS.Value = "."
        '
        'tpESign
        '
        Me.tpESign.Controls.Add(Me.cmdESignProduction)
        Me.tpESign.Controls.Add(Me.cmdESignTest)
        Me.tpESign.Controls.Add(Me.txtEsignPrivateKey)
        Me.tpESign.Controls.Add(Me.txtEsignAPIURL)
        Me.tpESign.Controls.Add(Me.txtEsignAPIKey)
        Me.tpESign.Controls.Add(Me.txtEsignoAuthPath)
        Me.tpESign.Controls.Add(Me.txtEsignClientID)
        Me.tpESign.Controls.Add(Me.Label142)
        Me.tpESign.Controls.Add(Me.Label141)
        Me.tpESign.Controls.Add(Me.Label140)
        Me.tpESign.Controls.Add(Me.Label139)
        Me.tpESign.Controls.Add(Me.lblEsignClientID)
        Me.tpESign.Controls.Add(Me.Label137)
        Me.tpESign.Controls.Add(Me.cboESignVia)
        Me.tpESign.Controls.Add(Me.chkESign)
        Me.tpESign.Location = New System.Drawing.Point(4, 22)
        Me.tpESign.Name = "tpESign"
        Me.tpESign.Padding = New System.Windows.Forms.Padding(3)
        Me.tpESign.Size = New System.Drawing.Size(1119, 487)
        Me.tpESign.TabIndex = 4
        Me.tpESign.Text = "e-Signing"
        Me.tpESign.UseVisualStyleBackColor = True
        '
        'cmdESignProduction
        '
        Me.cmdESignProduction.Location = New System.Drawing.Point(454, 44)
        Me.cmdESignProduction.Name = "cmdESignProduction"
        Me.cmdESignProduction.Size = New System.Drawing.Size(91, 24)
        Me.cmdESignProduction.TabIndex = 68
        Me.cmdESignProduction.Text = "Production"
        Me.cmdESignProduction.UseVisualStyleBackColor = True
        '
        'cmdESignTest
        '
        Me.cmdESignTest.Location = New System.Drawing.Point(341, 44)
        Me.cmdESignTest.Name = "cmdESignTest"
        Me.cmdESignTest.Size = New System.Drawing.Size(95, 24)
        Me.cmdESignTest.TabIndex = 67
        Me.cmdESignTest.Text = "Test Mode"
        Me.cmdESignTest.UseVisualStyleBackColor = True
        '
        'txtEsignPrivateKey
        '
        Me.txtEsignPrivateKey.Location = New System.Drawing.Point(100, 186)
        Me.txtEsignPrivateKey.Multiline = True
        Me.txtEsignPrivateKey.Name = "txtEsignPrivateKey"
        Me.txtEsignPrivateKey.Size = New System.Drawing.Size(498, 202)
        Me.txtEsignPrivateKey.TabIndex = 66
        Me.txtEsignPrivateKey.Tag = "Esign.PrivateKey"
        '
        'txtEsignAPIURL
        '
        Me.txtEsignAPIURL.Location = New System.Drawing.Point(100, 109)
        Me.txtEsignAPIURL.Name = "txtEsignAPIURL"
        Me.txtEsignAPIURL.Size = New System.Drawing.Size(498, 20)
        Me.txtEsignAPIURL.TabIndex = 65
        Me.txtEsignAPIURL.Tag = "Esign.APIURL"
        '
        'txtEsignAPIKey
        '
        Me.txtEsignAPIKey.Location = New System.Drawing.Point(100, 135)
        Me.txtEsignAPIKey.Name = "txtEsignAPIKey"
        Me.txtEsignAPIKey.Size = New System.Drawing.Size(498, 20)
        Me.txtEsignAPIKey.TabIndex = 64
        Me.txtEsignAPIKey.Tag = "Esign.APIKey"
        Me.txtEsignAPIKey.Text = "YOUR_ESIGN_API_KEY"
        '
        'txtEsignoAuthPath
        '
        Me.txtEsignoAuthPath.Location = New System.Drawing.Point(100, 161)
        Me.txtEsignoAuthPath.Name = "txtEsignoAuthPath"
        Me.txtEsignoAuthPath.Size = New System.Drawing.Size(498, 20)
        Me.txtEsignoAuthPath.TabIndex = 63
        Me.txtEsignoAuthPath.Tag = "Esign.oAuthPath"
        '
        'txtEsignClientID
        '
        Me.txtEsignClientID.Location = New System.Drawing.Point(100, 81)
        Me.txtEsignClientID.Name = "txtEsignClientID"
        Me.txtEsignClientID.Size = New System.Drawing.Size(498, 20)
        Me.txtEsignClientID.TabIndex = 62
        Me.txtEsignClientID.Tag = "Esign.ClientID"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(10, 189)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(61, 13)
        Me.Label142.TabIndex = 61
        Me.Label142.Text = "Private Key"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(10, 165)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(60, 13)
        Me.Label141.TabIndex = 60
        Me.Label141.Text = "oAuth Path"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(10, 139)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(45, 13)
        Me.Label140.TabIndex = 59
        Me.Label140.Text = "API Key"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(10, 113)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(49, 13)
        Me.Label139.TabIndex = 58
        Me.Label139.Text = "API URL"
        '
        'lblEsignClientID
        '
        Me.lblEsignClientID.AutoSize = True
        Me.lblEsignClientID.Location = New System.Drawing.Point(10, 85)
        Me.lblEsignClientID.Name = "lblEsignClientID"
        Me.lblEsignClientID.Size = New System.Drawing.Size(47, 13)
        Me.lblEsignClientID.TabIndex = 57
        Me.lblEsignClientID.Text = "Client ID"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(10, 50)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(55, 13)
        Me.Label137.TabIndex = 56
        Me.Label137.Text = "Partner ID"
        '
        'cboESignVia
        '
        Me.cboESignVia.FormattingEnabled = True
        Me.cboESignVia.Items.AddRange(New Object() {"DocuSign"})
        Me.cboESignVia.Location = New System.Drawing.Point(100, 46)
        Me.cboESignVia.Name = "cboESignVia"
        Me.cboESignVia.Size = New System.Drawing.Size(146, 21)
        Me.cboESignVia.TabIndex = 55
        Me.cboESignVia.Tag = "eSignPartner"
        Me.cboESignVia.Text = "DocuSign"
        '
        'chkESign
        '
        Me.chkESign.Location = New System.Drawing.Point(9, 10)
        Me.chkESign.Name = "chkESign"
        Me.chkESign.Size = New System.Drawing.Size(432, 28)
        Me.chkESign.TabIndex = 53
        Me.chkESign.Tag = "EnableESign"
        Me.chkESign.Text = "Enable e-Signature Integration Tasks (requires sfATC)"
        Me.ToolTip1.SetToolTip(Me.chkESign, "When checked, Contact integration and other features are enabled (configuration a" &
    "nd implimentation required)")
        '
        'cmdToSQL2
        '
        Me.cmdToSQL2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdToSQL2.Location = New System.Drawing.Point(1047, 538)
        Me.cmdToSQL2.Name = "cmdToSQL2"
        Me.cmdToSQL2.Size = New System.Drawing.Size(76, 26)
        Me.cmdToSQL2.TabIndex = 19
        Me.cmdToSQL2.Text = "Next >>"
        '
        'lblDualNotSupported
        '
        Me.lblDualNotSupported.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDualNotSupported.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDualNotSupported.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lblDualNotSupported.Location = New System.Drawing.Point(68, 0)
        Me.lblDualNotSupported.Name = "lblDualNotSupported"
        Me.lblDualNotSupported.Size = New System.Drawing.Size(1033, 24)
        Me.lblDualNotSupported.TabIndex = 32
        Me.lblDualNotSupported.Text = "WARNING:  Enabling BOTH XTS and Dynamics SL accounting integration is NOT SUPPORT" &
    "ED in production!"
        Me.lblDualNotSupported.Visible = False
        '
        'tpSQL
        '
        Me.tpSQL.Controls.Add(Me.tcSQL)
        Me.tpSQL.Controls.Add(Me.cmdCreate)
        Me.tpSQL.Controls.Add(Me.ctiSolDBN)
        Me.tpSQL.Controls.Add(Me.ctiRSDBN)
        Me.tpSQL.Controls.Add(Me.ctiDBN)
        Me.tpSQL.Controls.Add(Me.ctiSolSysDBN)
        Me.tpSQL.Location = New System.Drawing.Point(4, 22)
        Me.tpSQL.Name = "tpSQL"
        Me.tpSQL.Size = New System.Drawing.Size(1102, 538)
        Me.tpSQL.TabIndex = 2
        Me.tpSQL.Text = "SQL"
        Me.tpSQL.UseVisualStyleBackColor = True
        '
        'tcSQL
        '
        Me.tcSQL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tcSQL.Controls.Add(Me.tpCheckSQL)
        Me.tcSQL.Controls.Add(Me.tpFullText)
        Me.tcSQL.Controls.Add(Me.tpSQLJobs)
        Me.tcSQL.Controls.Add(Me.tpArchive)
        Me.tcSQL.Controls.Add(Me.TabPage1)
        Me.tcSQL.Controls.Add(Me.tpRS1)
        Me.tcSQL.Controls.Add(Me.tpPDS)
        Me.tcSQL.Location = New System.Drawing.Point(8, 122)
        Me.tcSQL.Name = "tcSQL"
        Me.tcSQL.SelectedIndex = 0
        Me.tcSQL.Size = New System.Drawing.Size(1091, 420)
        Me.tcSQL.TabIndex = 16
        '
        'tpCheckSQL
        '
        Me.tpCheckSQL.Controls.Add(Me.txtSqlInfo)
        Me.tpCheckSQL.Controls.Add(Me.cmdTestSql)
        Me.tpCheckSQL.Location = New System.Drawing.Point(4, 22)
        Me.tpCheckSQL.Name = "tpCheckSQL"
        Me.tpCheckSQL.Size = New System.Drawing.Size(1083, 394)
        Me.tpCheckSQL.TabIndex = 0
        Me.tpCheckSQL.Text = "Analysis"
        Me.tpCheckSQL.ToolTipText = "Shows results of checking server(s)"
        Me.tpCheckSQL.UseVisualStyleBackColor = True
        '
        'txtSqlInfo
        '
        Me.txtSqlInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSqlInfo.Location = New System.Drawing.Point(0, 0)
        Me.txtSqlInfo.Multiline = True
        Me.txtSqlInfo.Name = "txtSqlInfo"
        Me.txtSqlInfo.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtSqlInfo.Size = New System.Drawing.Size(474, 384)
        Me.txtSqlInfo.TabIndex = 10
        Me.txtSqlInfo.Tag = ""
        Me.txtSqlInfo.Text = "Test SQL for info"
        Me.ToolTip1.SetToolTip(Me.txtSqlInfo, "SQL Reporting Services Database name")
        '
        'cmdTestSql
        '
        Me.cmdTestSql.Location = New System.Drawing.Point(480, 24)
        Me.cmdTestSql.Name = "cmdTestSql"
        Me.cmdTestSql.Size = New System.Drawing.Size(75, 23)
        Me.cmdTestSql.TabIndex = 9
        Me.cmdTestSql.Text = "Test SQL"
        '
        'tpFullText
        '
        Me.tpFullText.Controls.Add(Me.chkFTDoPop)
        Me.tpFullText.Controls.Add(Me.chkFTBackground)
        Me.tpFullText.Controls.Add(Me.chkFTChangeTracking)
        Me.tpFullText.Location = New System.Drawing.Point(4, 22)
        Me.tpFullText.Name = "tpFullText"
        Me.tpFullText.Padding = New System.Windows.Forms.Padding(3)
        Me.tpFullText.Size = New System.Drawing.Size(1083, 394)
        Me.tpFullText.TabIndex = 4
        Me.tpFullText.Text = "Full Text"
        Me.tpFullText.UseVisualStyleBackColor = True
        '
        'chkFTDoPop
        '
        Me.chkFTDoPop.AutoSize = True
        Me.chkFTDoPop.Location = New System.Drawing.Point(20, 64)
        Me.chkFTDoPop.Name = "chkFTDoPop"
        Me.chkFTDoPop.Size = New System.Drawing.Size(166, 17)
        Me.chkFTDoPop.TabIndex = 2
        Me.chkFTDoPop.Tag = "FTStartPop"
        Me.chkFTDoPop.Text = "Start a population immediately"
        Me.chkFTDoPop.UseVisualStyleBackColor = True
        '
        'chkFTBackground
        '
        Me.chkFTBackground.AutoSize = True
        Me.chkFTBackground.Location = New System.Drawing.Point(20, 41)
        Me.chkFTBackground.Name = "chkFTBackground"
        Me.chkFTBackground.Size = New System.Drawing.Size(202, 17)
        Me.chkFTBackground.TabIndex = 1
        Me.chkFTBackground.Tag = "FTBackground"
        Me.chkFTBackground.Text = "Enable real-time background updates"
        Me.chkFTBackground.UseVisualStyleBackColor = True
        '
        'chkFTChangeTracking
        '
        Me.chkFTChangeTracking.AutoSize = True
        Me.chkFTChangeTracking.Location = New System.Drawing.Point(20, 18)
        Me.chkFTChangeTracking.Name = "chkFTChangeTracking"
        Me.chkFTChangeTracking.Size = New System.Drawing.Size(188, 17)
        Me.chkFTChangeTracking.TabIndex = 0
        Me.chkFTChangeTracking.Tag = "FTChangeTracking"
        Me.chkFTChangeTracking.Text = "Enable automatic change tracking"
        Me.chkFTChangeTracking.UseVisualStyleBackColor = True
        '
        'tpSQLJobs
        '
        Me.tpSQLJobs.Controls.Add(Me.lblJobInfo)
        Me.tpSQLJobs.Controls.Add(Me.lbSqlJob)
        Me.tpSQLJobs.Location = New System.Drawing.Point(4, 22)
        Me.tpSQLJobs.Name = "tpSQLJobs"
        Me.tpSQLJobs.Size = New System.Drawing.Size(1083, 394)
        Me.tpSQLJobs.TabIndex = 1
        Me.tpSQLJobs.Text = "Jobs"
        Me.tpSQLJobs.ToolTipText = "View and Manage SQL Jobs"
        Me.tpSQLJobs.UseVisualStyleBackColor = True
        '
        'lblJobInfo
        '
        Me.lblJobInfo.Location = New System.Drawing.Point(152, 24)
        Me.lblJobInfo.Name = "lblJobInfo"
        Me.lblJobInfo.Size = New System.Drawing.Size(376, 80)
        Me.lblJobInfo.TabIndex = 15
        Me.lblJobInfo.Text = "<-- Select a SQL Job for additional information:"
        '
        'lbSqlJob
        '
        Me.lbSqlJob.ContextMenu = Me.cmSQLJobs
        Me.lbSqlJob.Location = New System.Drawing.Point(24, 24)
        Me.lbSqlJob.Name = "lbSqlJob"
        Me.lbSqlJob.Size = New System.Drawing.Size(120, 212)
        Me.lbSqlJob.TabIndex = 13
        '
        'cmSQLJobs
        '
        Me.cmSQLJobs.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuCreateJob, Me.MenuItem9, Me.mnuRunJob})
        '
        'mnuCreateJob
        '
        Me.mnuCreateJob.Index = 0
        Me.mnuCreateJob.Text = "Create"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 1
        Me.MenuItem9.Text = "-"
        '
        'mnuRunJob
        '
        Me.mnuRunJob.Index = 2
        Me.mnuRunJob.Text = "Run"
        '
        'tpArchive
        '
        Me.tpArchive.Controls.Add(Me.Label86)
        Me.tpArchive.Controls.Add(Me.NumericUpDown19)
        Me.tpArchive.Controls.Add(Me.Label5)
        Me.tpArchive.Controls.Add(Me.NumericUpDown17)
        Me.tpArchive.Controls.Add(Me.Label85)
        Me.tpArchive.Controls.Add(Me.cmdGetArchiveInfo)
        Me.tpArchive.Controls.Add(Me.lblNoArchiveJob)
        Me.tpArchive.Controls.Add(Me.Label81)
        Me.tpArchive.Controls.Add(Me.Label80)
        Me.tpArchive.Controls.Add(Me.NumericUpDown18)
        Me.tpArchive.Controls.Add(Me.Label79)
        Me.tpArchive.Controls.Add(Me.spnFinalArchiveAge)
        Me.tpArchive.Controls.Add(Me.Label78)
        Me.tpArchive.Controls.Add(Me.Label77)
        Me.tpArchive.Controls.Add(Me.Label76)
        Me.tpArchive.Controls.Add(Me.spnPriorVersionArchiveAge)
        Me.tpArchive.Controls.Add(Me.Label75)
        Me.tpArchive.Controls.Add(Me.Label74)
        Me.tpArchive.Controls.Add(Me.Label73)
        Me.tpArchive.Controls.Add(Me.lblDatabaseInfo)
        Me.tpArchive.Controls.Add(Me.txtNewArchiveDBN)
        Me.tpArchive.Controls.Add(Me.griddata)
        Me.tpArchive.Controls.Add(Me.cmdCreateArchiveDB)
        Me.tpArchive.Location = New System.Drawing.Point(4, 22)
        Me.tpArchive.Name = "tpArchive"
        Me.tpArchive.Size = New System.Drawing.Size(1083, 394)
        Me.tpArchive.TabIndex = 1
        Me.tpArchive.Text = "Archive"
        Me.tpArchive.ToolTipText = "View Existing Archive Database"
        Me.tpArchive.UseVisualStyleBackColor = True
        '
        'Label86
        '
        Me.Label86.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label86.Location = New System.Drawing.Point(906, 59)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(48, 20)
        Me.Label86.TabIndex = 61
        Me.Label86.Text = "hours"
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown19.Location = New System.Drawing.Point(852, 57)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown19.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(46, 20)
        Me.NumericUpDown19.TabIndex = 60
        Me.NumericUpDown19.Tag = "CatalogVersionPruneWindowHours"
        Me.NumericUpDown19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown19, "Number of hours within which a series of generated versions can be pruned - highe" &
    "r number of hours may prune more versions")
        Me.NumericUpDown19.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Location = New System.Drawing.Point(770, 59)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 20)
        Me.Label5.TabIndex = 59
        Me.Label5.Text = "months, within "
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown17.Location = New System.Drawing.Point(715, 57)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(46, 20)
        Me.NumericUpDown17.TabIndex = 58
        Me.NumericUpDown17.Tag = "CatalogVersionPruneAfterMonths"
        Me.NumericUpDown17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown17, "Number of months after which a series of generated versions can be pruned - zero " &
    "to disable pruning")
        Me.NumericUpDown17.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label85
        '
        Me.Label85.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label85.Location = New System.Drawing.Point(620, 59)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(100, 20)
        Me.Label85.TabIndex = 57
        Me.Label85.Text = "Prune Versions"
        '
        'cmdGetArchiveInfo
        '
        Me.cmdGetArchiveInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdGetArchiveInfo.ContextMenu = Me.cmArchive
        Me.cmdGetArchiveInfo.Enabled = False
        Me.cmdGetArchiveInfo.Location = New System.Drawing.Point(514, 350)
        Me.cmdGetArchiveInfo.Name = "cmdGetArchiveInfo"
        Me.cmdGetArchiveInfo.Size = New System.Drawing.Size(67, 25)
        Me.cmdGetArchiveInfo.TabIndex = 56
        Me.cmdGetArchiveInfo.Text = "Refresh"
        '
        'cmArchive
        '
        Me.cmArchive.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuArchive, Me.MenuItemA9, Me.mnuCreateDatabase})
        '
        'mnuArchive
        '
        Me.mnuArchive.Index = 0
        Me.mnuArchive.Text = ""
        '
        'MenuItemA9
        '
        Me.MenuItemA9.Index = 1
        Me.MenuItemA9.Text = ""
        '
        'mnuCreateDatabase
        '
        Me.mnuCreateDatabase.Index = 2
        Me.mnuCreateDatabase.Text = ""
        '
        'lblNoArchiveJob
        '
        Me.lblNoArchiveJob.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNoArchiveJob.ForeColor = System.Drawing.Color.Red
        Me.lblNoArchiveJob.Location = New System.Drawing.Point(750, 350)
        Me.lblNoArchiveJob.Name = "lblNoArchiveJob"
        Me.lblNoArchiveJob.Size = New System.Drawing.Size(200, 23)
        Me.lblNoArchiveJob.TabIndex = 55
        Me.lblNoArchiveJob.Text = "Warning: No Archive Job in SQL Agent"
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(4, 6)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(767, 20)
        Me.Label81.TabIndex = 54
        Me.Label81.Text = "Bradenex can move aging versions of files from the Catalog into Archives.  Archiv" &
    "ed data remains fully accessible.  Pruned versions are discarded"
        '
        'Label80
        '
        Me.Label80.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label80.Location = New System.Drawing.Point(770, 145)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(48, 16)
        Me.Label80.TabIndex = 53
        Me.Label80.Text = "MB"
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown18.Increment = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown18.Location = New System.Drawing.Point(715, 141)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {9216, 0, 0, 0})
        Me.NumericUpDown18.Minimum = New Decimal(New Integer() {640, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(46, 20)
        Me.NumericUpDown18.TabIndex = 52
        Me.NumericUpDown18.Tag = "ArchiveMaxMBPerDay"
        Me.NumericUpDown18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown18, "Maximum amount in MB that can be archived in one day (LDF load)")
        Me.NumericUpDown18.Value = New Decimal(New Integer() {768, 0, 0, 0})
        '
        'Label79
        '
        Me.Label79.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label79.Location = New System.Drawing.Point(770, 118)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(48, 18)
        Me.Label79.TabIndex = 51
        Me.Label79.Text = "months"
        '
        'spnFinalArchiveAge
        '
        Me.spnFinalArchiveAge.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.spnFinalArchiveAge.Location = New System.Drawing.Point(715, 114)
        Me.spnFinalArchiveAge.Maximum = New Decimal(New Integer() {48, 0, 0, 0})
        Me.spnFinalArchiveAge.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.spnFinalArchiveAge.Name = "spnFinalArchiveAge"
        Me.spnFinalArchiveAge.Size = New System.Drawing.Size(46, 20)
        Me.spnFinalArchiveAge.TabIndex = 50
        Me.spnFinalArchiveAge.Tag = "ArchiveFinalAfterMonths"
        Me.spnFinalArchiveAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.spnFinalArchiveAge, "Number of months after which a version can be archived")
        Me.spnFinalArchiveAge.Value = New Decimal(New Integer() {11, 0, 0, 0})
        '
        'Label78
        '
        Me.Label78.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label78.Location = New System.Drawing.Point(770, 88)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(48, 20)
        Me.Label78.TabIndex = 49
        Me.Label78.Text = "months"
        '
        'Label77
        '
        Me.Label77.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label77.Location = New System.Drawing.Point(620, 143)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(96, 20)
        Me.Label77.TabIndex = 48
        Me.Label77.Text = "Max per Day:"
        '
        'Label76
        '
        Me.Label76.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label76.Location = New System.Drawing.Point(620, 116)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(100, 20)
        Me.Label76.TabIndex = 47
        Me.Label76.Text = "Final Versions:"
        '
        'spnPriorVersionArchiveAge
        '
        Me.spnPriorVersionArchiveAge.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.spnPriorVersionArchiveAge.Location = New System.Drawing.Point(715, 86)
        Me.spnPriorVersionArchiveAge.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.spnPriorVersionArchiveAge.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.spnPriorVersionArchiveAge.Name = "spnPriorVersionArchiveAge"
        Me.spnPriorVersionArchiveAge.Size = New System.Drawing.Size(46, 20)
        Me.spnPriorVersionArchiveAge.TabIndex = 46
        Me.spnPriorVersionArchiveAge.Tag = "ArchiveVersionAfterMonths"
        Me.spnPriorVersionArchiveAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.spnPriorVersionArchiveAge, "Number of months after which a version may be archived if another version has bee" &
    "n cataloged since")
        Me.spnPriorVersionArchiveAge.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label75
        '
        Me.Label75.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label75.Location = New System.Drawing.Point(620, 88)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(100, 20)
        Me.Label75.TabIndex = 17
        Me.Label75.Text = "Prior Versions:"
        '
        'Label74
        '
        Me.Label74.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(600, 34)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(112, 20)
        Me.Label74.TabIndex = 16
        Me.Label74.Text = "Options:"
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(4, 20)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(330, 20)
        Me.Label73.TabIndex = 15
        Me.Label73.Text = "The following archives are linked to this SFPMS Database:"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblDatabaseInfo
        '
        Me.lblDatabaseInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDatabaseInfo.Location = New System.Drawing.Point(8, 350)
        Me.lblDatabaseInfo.Name = "lblDatabaseInfo"
        Me.lblDatabaseInfo.Size = New System.Drawing.Size(141, 21)
        Me.lblDatabaseInfo.TabIndex = 0
        Me.lblDatabaseInfo.Text = "Add New Archive DBN:"
        '
        'txtNewArchiveDBN
        '
        Me.txtNewArchiveDBN.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtNewArchiveDBN.ContextMenu = Me.cmArchive
        Me.txtNewArchiveDBN.Location = New System.Drawing.Point(155, 350)
        Me.txtNewArchiveDBN.Name = "txtNewArchiveDBN"
        Me.txtNewArchiveDBN.Size = New System.Drawing.Size(210, 20)
        Me.txtNewArchiveDBN.TabIndex = 13
        '
        'griddata
        '
        Me.griddata.AllowUserToAddRows = False
        Me.griddata.AllowUserToDeleteRows = False
        Me.griddata.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.griddata.ColumnHeadersHeight = 40
        Me.griddata.Location = New System.Drawing.Point(4, 43)
        Me.griddata.Name = "griddata"
        Me.griddata.ReadOnly = True
        Me.griddata.RowHeadersWidth = 72
        Me.griddata.Size = New System.Drawing.Size(576, 226)
        Me.griddata.TabIndex = 14
        '
        'cmdCreateArchiveDB
        '
        Me.cmdCreateArchiveDB.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCreateArchiveDB.ContextMenu = Me.cmArchive
        Me.cmdCreateArchiveDB.Enabled = False
        Me.cmdCreateArchiveDB.Location = New System.Drawing.Point(371, 348)
        Me.cmdCreateArchiveDB.Name = "cmdCreateArchiveDB"
        Me.cmdCreateArchiveDB.Size = New System.Drawing.Size(75, 25)
        Me.cmdCreateArchiveDB.TabIndex = 13
        Me.cmdCreateArchiveDB.Text = "Create"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.chkRuntimeNotDBOwner)
        Me.TabPage1.Controls.Add(Me.cboSQLTempLog)
        Me.TabPage1.Controls.Add(Me.cboTempDBDev)
        Me.TabPage1.Controls.Add(Me.lblTempDB)
        Me.TabPage1.Controls.Add(Me.chkSQLUseSnapshots)
        Me.TabPage1.Controls.Add(Me.chkSQLPrepare)
        Me.TabPage1.Controls.Add(Me.chkSQLAsync)
        Me.TabPage1.Controls.Add(Me.chkExecDBSCData)
        Me.TabPage1.Controls.Add(Me.chkBFAForceOrder)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1083, 394)
        Me.TabPage1.TabIndex = 5
        Me.TabPage1.Text = "Misc Options"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'chkRuntimeNotDBOwner
        '
        Me.chkRuntimeNotDBOwner.Checked = True
        Me.chkRuntimeNotDBOwner.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRuntimeNotDBOwner.Location = New System.Drawing.Point(6, 178)
        Me.chkRuntimeNotDBOwner.Name = "chkRuntimeNotDBOwner"
        Me.chkRuntimeNotDBOwner.Size = New System.Drawing.Size(468, 24)
        Me.chkRuntimeNotDBOwner.TabIndex = 39
        Me.chkRuntimeNotDBOwner.Tag = "SQLBradenexIsDBOwner"
        Me.chkRuntimeNotDBOwner.Text = "SQL Bradenex SID is a member of DB Owner "
        Me.ToolTip1.SetToolTip(Me.chkRuntimeNotDBOwner, "When checked, the SQL login [Bradenex] will retain DB_OWNER rights to the sfPMS d" &
    "atabases during runtime.   Unchecked is more secure, but requires SQL 2012 or la" &
    "ter")
        '
        'cboSQLTempLog
        '
        Me.cboSQLTempLog.FormatString = "N0"
        Me.cboSQLTempLog.FormattingEnabled = True
        Me.cboSQLTempLog.Items.AddRange(New Object() {"050", "100", "200", "300"})
        Me.cboSQLTempLog.Location = New System.Drawing.Point(722, 28)
        Me.cboSQLTempLog.Name = "cboSQLTempLog"
        Me.cboSQLTempLog.Size = New System.Drawing.Size(56, 21)
        Me.cboSQLTempLog.Sorted = True
        Me.cboSQLTempLog.TabIndex = 38
        Me.cboSQLTempLog.Tag = "SQLTEMPLOGMB"
        Me.cboSQLTempLog.Text = "050"
        Me.ToolTip1.SetToolTip(Me.cboSQLTempLog, "Initial Size of the SQL TEMPDB log file")
        '
        'cboTempDBDev
        '
        Me.cboTempDBDev.FormatString = "N0"
        Me.cboTempDBDev.FormattingEnabled = True
        Me.cboTempDBDev.Items.AddRange(New Object() {"0500", "1024", "2048", "3072", "4096"})
        Me.cboTempDBDev.Location = New System.Drawing.Point(644, 28)
        Me.cboTempDBDev.Name = "cboTempDBDev"
        Me.cboTempDBDev.Size = New System.Drawing.Size(56, 21)
        Me.cboTempDBDev.Sorted = True
        Me.cboTempDBDev.TabIndex = 37
        Me.cboTempDBDev.Tag = "SQLTEMPDEVMB"
        Me.cboTempDBDev.Text = "0500"
        Me.ToolTip1.SetToolTip(Me.cboTempDBDev, "Initial Size of the SQL TEMPDB DB file")
        '
        'lblTempDB
        '
        Me.lblTempDB.AutoSize = True
        Me.lblTempDB.Location = New System.Drawing.Point(462, 31)
        Me.lblTempDB.Name = "lblTempDB"
        Me.lblTempDB.Size = New System.Drawing.Size(166, 13)
        Me.lblTempDB.TabIndex = 36
        Me.lblTempDB.Text = "TempDB MB - Min Size / Min Log"
        '
        'chkSQLUseSnapshots
        '
        Me.chkSQLUseSnapshots.Checked = True
        Me.chkSQLUseSnapshots.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSQLUseSnapshots.Location = New System.Drawing.Point(6, 148)
        Me.chkSQLUseSnapshots.Name = "chkSQLUseSnapshots"
        Me.chkSQLUseSnapshots.Size = New System.Drawing.Size(468, 24)
        Me.chkSQLUseSnapshots.TabIndex = 35
        Me.chkSQLUseSnapshots.Tag = "SQLSnapshotIsolationLevel"
        Me.chkSQLUseSnapshots.Text = "Use Snapshot Isolation Level"
        Me.ToolTip1.SetToolTip(Me.chkSQLUseSnapshots, "When checked, SQL will use snapshot isolation instead of Read Committed")
        '
        'chkSQLPrepare
        '
        Me.chkSQLPrepare.Checked = True
        Me.chkSQLPrepare.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSQLPrepare.Location = New System.Drawing.Point(6, 51)
        Me.chkSQLPrepare.Name = "chkSQLPrepare"
        Me.chkSQLPrepare.Size = New System.Drawing.Size(468, 24)
        Me.chkSQLPrepare.TabIndex = 34
        Me.chkSQLPrepare.Tag = "SQLPrepare"
        Me.chkSQLPrepare.Text = "Enable auto-prepare for eligible SQL commands"
        Me.ToolTip1.SetToolTip(Me.chkSQLPrepare, "When checked, certain SQL commands (such as inserts) are processed using prepared" &
    " mode.  This option increases overhead on IIS but decreases network overhead and" &
    " slightly decreases SQL overhead.")
        '
        'chkSQLAsync
        '
        Me.chkSQLAsync.Location = New System.Drawing.Point(6, 21)
        Me.chkSQLAsync.Name = "chkSQLAsync"
        Me.chkSQLAsync.Size = New System.Drawing.Size(446, 24)
        Me.chkSQLAsync.TabIndex = 33
        Me.chkSQLAsync.Tag = "SQLAsync"
        Me.chkSQLAsync.Text = "Enable asynchronous SQL mode"
        Me.ToolTip1.SetToolTip(Me.chkSQLAsync, resources.GetString("chkSQLAsync.ToolTip"))
        '
        'chkExecDBSCData
        '
        Me.chkExecDBSCData.Checked = True
        Me.chkExecDBSCData.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkExecDBSCData.Location = New System.Drawing.Point(6, 118)
        Me.chkExecDBSCData.Name = "chkExecDBSCData"
        Me.chkExecDBSCData.Size = New System.Drawing.Size(468, 24)
        Me.chkExecDBSCData.TabIndex = 32
        Me.chkExecDBSCData.Tag = "ExecDBGatherSCData"
        Me.chkExecDBSCData.Text = "Gather project commitment data for executive dashboard"
        Me.ToolTip1.SetToolTip(Me.chkExecDBSCData, "When checked, the data returned for the executive dashboard includes values in the" &
    " commitment to date, CCO, approved Pay request and related columns")
        '
        'chkBFAForceOrder
        '
        Me.chkBFAForceOrder.Location = New System.Drawing.Point(6, 88)
        Me.chkBFAForceOrder.Name = "chkBFAForceOrder"
        Me.chkBFAForceOrder.Size = New System.Drawing.Size(468, 24)
        Me.chkBFAForceOrder.TabIndex = 31
        Me.chkBFAForceOrder.Tag = "BFAUsesForceOrder"
        Me.chkBFAForceOrder.Text = "Use Force Order option for BFA Snapshots (psf_LoadPTD)"
        Me.ToolTip1.SetToolTip(Me.chkBFAForceOrder, "When checked, the BFA snapshot query uses the Force Order query optimzation hint")
        '
        'tpRS1
        '
        Me.tpRS1.Controls.Add(Me.Label96)
        Me.tpRS1.Controls.Add(Me.Label18)
        Me.tpRS1.Controls.Add(Me.cboSSRSProtocol)
        Me.tpRS1.Controls.Add(Me.Label17)
        Me.tpRS1.Controls.Add(Me.ctiReportManagerAppName)
        Me.tpRS1.Controls.Add(Me.ctiSQLRSServer)
        Me.tpRS1.Controls.Add(Me.ctiSQLHost)
        Me.tpRS1.Location = New System.Drawing.Point(4, 22)
        Me.tpRS1.Name = "tpRS1"
        Me.tpRS1.Size = New System.Drawing.Size(1083, 394)
        Me.tpRS1.TabIndex = 2
        Me.tpRS1.Text = "Report Server"
        Me.tpRS1.ToolTipText = "SQL Reporting Services"
        Me.tpRS1.UseVisualStyleBackColor = True
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(320, 59)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(504, 20)
        Me.Label96.TabIndex = 53
        Me.Label96.Text = "The name of the SQL SERVER where the SSRS databases are running"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(14, 97)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(97, 13)
        Me.Label18.TabIndex = 52
        Me.Label18.Text = "Web Service URL:"
        '
        'cboSSRSProtocol
        '
        Me.cboSSRSProtocol.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSSRSProtocol.Items.AddRange(New Object() {"http", "https"})
        Me.cboSSRSProtocol.Location = New System.Drawing.Point(36, 113)
        Me.cboSSRSProtocol.MaxDropDownItems = 2
        Me.cboSSRSProtocol.Name = "cboSSRSProtocol"
        Me.cboSSRSProtocol.Size = New System.Drawing.Size(50, 21)
        Me.cboSSRSProtocol.TabIndex = 51
        Me.cboSSRSProtocol.Tag = "SSRSPROTOCOL"
        Me.ToolTip1.SetToolTip(Me.cboSSRSProtocol, "Web Protocol for communicating with SSRS web service")
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(14, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(502, 40)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "By default, SQL Reporting Services is assumed to be on the primary SQL server.  Y" &
    "ou can provide an alternate server name here:"
        '
        'ctiReportManagerAppName
        '
        Me.ctiReportManagerAppName.Caption = "/"
        Me.ctiReportManagerAppName.LabelWidth = 24
        Me.ctiReportManagerAppName.Location = New System.Drawing.Point(324, 113)
        Me.ctiReportManagerAppName.Name = "ctiReportManagerAppName"
        Me.ctiReportManagerAppName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiReportManagerAppName.Size = New System.Drawing.Size(245, 24)
        Me.ctiReportManagerAppName.StateMsg = Nothing
        Me.ctiReportManagerAppName.TabIndex = 14
        Me.ctiReportManagerAppName.Tag = "SQLRSAPP"
        Me.ctiReportManagerAppName.Tip = "Application name of SQL Server Reporting Web service"
        Me.ctiReportManagerAppName.Value = "ReportServer"
        '
        'ctiSQLRSServer
        '
        Me.ctiSQLRSServer.Caption = "SQL RS Server Name"
        Me.ctiSQLRSServer.LabelWidth = 136
    End Sub

#End Region

End Class 'frmMain
