Partial Class frmMain
  Inherits System.Windows.Forms.Form

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart3()
    '
    'ctiSQLRSServer
    '
    Me.ctiSQLRSServer.Location = New System.Drawing.Point(-10, 59)
    Me.ctiSQLRSServer.Name = "ctiSQLRSServer"
    Me.ctiSQLRSServer.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
    Me.ctiSQLRSServer.Size = New System.Drawing.Size(328, 20)
    Me.ctiSQLRSServer.StateMsg = Nothing
    Me.ctiSQLRSServer.TabIndex = 11
    Me.ctiSQLRSServer.Tag = "SQLRSSERVER"
    Me.ctiSQLRSServer.Tip = "SQL Reporting Services Server name"
    Me.ctiSQLRSServer.Value = "$$SQLSERVER$$"
    '
    'ctiSQLHost
    '
    Me.ctiSQLHost.Caption = "://  "
    Me.ctiSQLHost.LabelWidth = 36
    Me.ctiSQLHost.Location = New System.Drawing.Point(89, 113)
    Me.ctiSQLHost.Name = "ctiSQLHost"
    Me.ctiSQLHost.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
    Me.ctiSQLHost.Size = New System.Drawing.Size(229, 24)
    Me.ctiSQLHost.StateMsg = Nothing
    Me.ctiSQLHost.TabIndex = 12
    Me.ctiSQLHost.Tag = "SQLHOST"
    Me.ctiSQLHost.Tip = "SQL Server IIS for Report Server"
    Me.ctiSQLHost.Value = "$$SQLRSSERVER$$"
    '
    'tpPDS
    '
    Me.tpPDS.Controls.Add(Me.Label22)
    Me.tpPDS.Controls.Add(Me.Label20)
    Me.tpPDS.Controls.Add(Me.ctiSQLPDSDBN)
    Me.tpPDS.Controls.Add(Me.ctiSQLPDS)
    Me.tpPDS.Location = New System.Drawing.Point(4, 22)
    Me.tpPDS.Name = "tpPDS"
    Me.tpPDS.Size = New System.Drawing.Size(1083, 394)
    Me.tpPDS.TabIndex = 3
    Me.tpPDS.Text = "State"
    Me.tpPDS.ToolTipText = "Page Data State"
    Me.tpPDS.UseVisualStyleBackColor = True
    '
    'Label22
    '
    Me.Label22.Location = New System.Drawing.Point(8, 128)
    Me.Label22.Name = "Label22"
    Me.Label22.Size = New System.Drawing.Size(504, 36)
    Me.Label22.TabIndex = 17
    Me.Label22.Text = "Note: When PDS is stored on an alternate server, the target server and DB must cu" &
    "rrently be prepared manually"
    '
    'Label20
    '
    Me.Label20.Location = New System.Drawing.Point(8, 16)
    Me.Label20.Name = "Label20"
    Me.Label20.Size = New System.Drawing.Size(504, 40)
    Me.Label20.TabIndex = 15
    Me.Label20.Text = "By default, Page Data States are stored on the primary SQL server.  You can provi" &
    "de an alternate server and DBN here:"
    '
    'ctiSQLPDSDBN
    '
    Me.ctiSQLPDSDBN.Caption = "PDS DBN"
    Me.ctiSQLPDSDBN.LabelWidth = 136
    Me.ctiSQLPDSDBN.Location = New System.Drawing.Point(24, 88)
    Me.ctiSQLPDSDBN.Name = "ctiSQLPDSDBN"
    Me.ctiSQLPDSDBN.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
    Me.ctiSQLPDSDBN.Size = New System.Drawing.Size(304, 20)
    Me.ctiSQLPDSDBN.StateMsg = "?"
    Me.ctiSQLPDSDBN.TabIndex = 16
    Me.ctiSQLPDSDBN.Tag = "SQLPDSDBN"
    Me.ctiSQLPDSDBN.Tip = "sfPMS Page Data State SQL Database Name "
    Me.ctiSQLPDSDBN.Value = "$$SQLDBN$$"
    '
    'ctiSQLPDS
    '
    Me.ctiSQLPDS.Caption = "SQL PDS Server Name"
    Me.ctiSQLPDS.LabelWidth = 136
    Me.ctiSQLPDS.Location = New System.Drawing.Point(24, 56)
    Me.ctiSQLPDS.Name = "ctiSQLPDS"
    Me.ctiSQLPDS.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
    Me.ctiSQLPDS.Size = New System.Drawing.Size(304, 20)
    Me.ctiSQLPDS.StateMsg = Nothing
    Me.ctiSQLPDS.TabIndex = 14
    Me.ctiSQLPDS.Tag = "SQLPDSERVER"
    Me.ctiSQLPDS.Tip = "Page Data State SQL Server name"
    Me.ctiSQLPDS.Value = "$$SQLSERVER$$"
    '
    'cmdCreate
    '
    Me.cmdCreate.Location = New System.Drawing.Point(360, 24)
    Me.cmdCreate.Name = "cmdCreate"
    Me.cmdCreate.Size = New System.Drawing.Size(75, 23)
    Me.cmdCreate.TabIndex = 8
    Me.cmdCreate.Text = "Create"
    Me.ToolTip1.SetToolTip(Me.cmdCreate, "Create/Update the Bradenex DB")
    '
    'ctiSolDBN
    '
    Me.ctiSolDBN.Caption = "Integration DBN"
    Me.ctiSolDBN.LabelWidth = 136
    Me.ctiSolDBN.Location = New System.Drawing.Point(8, 50)
    Me.ctiSolDBN.Name = "ctiSolDBN"
    Me.ctiSolDBN.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
    Me.ctiSolDBN.Size = New System.Drawing.Size(304, 24)
    Me.ctiSolDBN.StateMsg = "?"
    Me.ctiSolDBN.TabIndex = 1
    Me.ctiSolDBN.Tag = "SQLSOLDBN"
    Me.ctiSolDBN.Tip = "Microsoft Dynamics SL Application DB with which sfPMS is associated"
    Me.ctiSolDBN.Value = "App"
    '
    'ctiRSDBN
    '
    Me.ctiRSDBN.Caption = "SQL RS DBN"
    Me.ctiRSDBN.LabelWidth = 136
    Me.ctiRSDBN.Location = New System.Drawing.Point(8, 80)
    Me.ctiRSDBN.Name = "ctiRSDBN"
    Me.ctiRSDBN.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
    Me.ctiRSDBN.Size = New System.Drawing.Size(304, 20)
    Me.ctiRSDBN.StateMsg = "?"
    Me.ctiRSDBN.TabIndex = 3
    Me.ctiRSDBN.Tag = "SQLRSDBN"
    Me.ctiRSDBN.Tip = "SQL Reporting Services Database name"
    Me.ctiRSDBN.Value = "ReportServer"
    '
    'ctiDBN
    '
    Me.ctiDBN.Caption = "sfPMS DBN"
    Me.ctiDBN.LabelWidth = 136
    Me.ctiDBN.Location = New System.Drawing.Point(8, 24)
    Me.ctiDBN.Name = "ctiDBN"
    Me.ctiDBN.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
    Me.ctiDBN.Size = New System.Drawing.Size(304, 20)
    Me.ctiDBN.StateMsg = "?"
    Me.ctiDBN.TabIndex = 0
    Me.ctiDBN.Tag = "SQLDBN"
    Me.ctiDBN.Tip = "sfPMS SQL Database Name "
    Me.ctiDBN.Value = "sfDocSys"
    '
    'ctiSolSysDBN
    '
    Me.ctiSolSysDBN.Caption = ""
    Me.ctiSolSysDBN.LabelWidth = 136
    Me.ctiSolSysDBN.Location = New System.Drawing.Point(216, 50)
    Me.ctiSolSysDBN.Name = "ctiSolSysDBN"
    Me.ctiSolSysDBN.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
    Me.ctiSolSysDBN.Size = New System.Drawing.Size(304, 20)
    Me.ctiSolSysDBN.StateMsg = "?"
    Me.ctiSolSysDBN.TabIndex = 2
    Me.ctiSolSysDBN.Tag = "SQLSOLSYSDBN"
    Me.ctiSolSysDBN.Tip = "Microsoft Dynamics SL System DB with which sfPMS is associated"
    Me.ctiSolSysDBN.Value = "Sys"
    '
    'tpSFPMS
    '
    Me.tpSFPMS.Controls.Add(Me.Label14)
    Me.tpSFPMS.Controls.Add(Me.tcsfPMS)
    Me.tpSFPMS.Location = New System.Drawing.Point(4, 22)
    Me.tpSFPMS.Name = "tpSFPMS"
    Me.tpSFPMS.Size = New System.Drawing.Size(1102, 538)
    Me.tpSFPMS.TabIndex = 5
    Me.tpSFPMS.Text = "sfPMS"
    Me.tpSFPMS.UseVisualStyleBackColor = True
    '
    'Label14
    '
    Me.Label14.AutoSize = True
    Me.Label14.Location = New System.Drawing.Point(5, 7)
    Me.Label14.Name = "Label14"
    Me.Label14.Size = New System.Drawing.Size(668, 13)
    Me.Label14.TabIndex = 44
    Me.Label14.Text = "Create IIS application(s) manually, then list them on the members tab and use thi" &
    "s tool to push the configured application into the virtual roots."
    '
    'tcsfPMS
    '
    Me.tcsfPMS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.tcsfPMS.Controls.Add(Me.tpBranding)
    Me.tcsfPMS.Controls.Add(Me.tpMember)
    Me.tcsfPMS.Controls.Add(Me.tpCache)
    Me.tcsfPMS.Controls.Add(Me.tpCatalog)
    Me.tcsfPMS.Controls.Add(Me.tpSession)
    Me.tcsfPMS.Controls.Add(Me.tpOptions)
    Me.tcsfPMS.Controls.Add(Me.tpPWRx)
    Me.tcsfPMS.Controls.Add(Me.tpAgents)
    Me.tcsfPMS.Controls.Add(Me.tpAdmin)
    Me.tcsfPMS.Controls.Add(Me.tpIIS)
    Me.tcsfPMS.Location = New System.Drawing.Point(8, 32)
    Me.tcsfPMS.Name = "tcsfPMS"
    Me.tcsfPMS.SelectedIndex = 0
    Me.tcsfPMS.Size = New System.Drawing.Size(1082, 491)
    Me.tcsfPMS.TabIndex = 43
    '
    'tpBranding
    '
    Me.tpBranding.Controls.Add(Me.cmdGuessPublicURL)
    Me.tpBranding.Controls.Add(Me.cfgPublicURL)
    Me.tpBranding.Controls.Add(Me.GroupBox7)
    Me.tpBranding.Controls.Add(Me.GroupBox6)
    Me.tpBranding.Controls.Add(Me.cmdUseCatLogo)
    Me.tpBranding.Controls.Add(Me.cmdMakePFXCert)
    Me.tpBranding.Controls.Add(Me.ctiDeploymentBranding)
    Me.tpBranding.Controls.Add(Me.ctiLogo)
    Me.tpBranding.Controls.Add(Me.ctiDashboardName)
    Me.tpBranding.Location = New System.Drawing.Point(4, 22)
    Me.tpBranding.Name = "tpBranding"
    Me.tpBranding.Size = New System.Drawing.Size(1074, 465)
    Me.tpBranding.TabIndex = 0
    Me.tpBranding.Text = "Branding"
    Me.tpBranding.UseVisualStyleBackColor = True
    '
    'cmdGuessPublicURL
    '
    Me.cmdGuessPublicURL.Location = New System.Drawing.Point(534, 91)
    Me.cmdGuessPublicURL.Name = "cmdGuessPublicURL"
    Me.cmdGuessPublicURL.Size = New System.Drawing.Size(122, 23)
    Me.cmdGuessPublicURL.TabIndex = 69
    Me.cmdGuessPublicURL.Text = "<-- Set to Default"
    Me.cmdGuessPublicURL.UseVisualStyleBackColor = True
    '
    'cfgPublicURL
    '
    Me.cfgPublicURL.Caption = "Site URL"
    Me.cfgPublicURL.LabelWidth = 136
    Me.cfgPublicURL.Location = New System.Drawing.Point(8, 94)
    Me.cfgPublicURL.Name = "cfgPublicURL"
    Me.cfgPublicURL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
    Me.cfgPublicURL.Size = New System.Drawing.Size(520, 20)
    Me.cfgPublicURL.StateMsg = Nothing
    Me.cfgPublicURL.TabIndex = 68
    Me.cfgPublicURL.Tag = "PublicSiteURL"
    Me.cfgPublicURL.Tip = "Full URL used by external users to reach your site"
    Me.cfgPublicURL.Value = ""
    '
    'GroupBox7
    '
    Me.GroupBox7.Controls.Add(Me.chkUsePowerUX)
    Me.GroupBox7.Controls.Add(Me.chkUseLegacyIcons)
    Me.GroupBox7.Controls.Add(Me.Label119)
    Me.GroupBox7.Controls.Add(Me.Label120)
    Me.GroupBox7.Controls.Add(Me.Label122)
    Me.GroupBox7.Controls.Add(Me.chkShowBrandingBar)
    Me.GroupBox7.Controls.Add(Me.Label121)
    Me.GroupBox7.Controls.Add(Me.cboJQTheme)
    Me.GroupBox7.Controls.Add(Me.cboIconHeight)
    Me.GroupBox7.Controls.Add(Me.Label98)
    Me.GroupBox7.Controls.Add(Me.ctiDefaultTheme)
    Me.GroupBox7.Location = New System.Drawing.Point(22, 232)
    Me.GroupBox7.Name = "GroupBox7"
    Me.GroupBox7.Size = New System.Drawing.Size(483, 191)
    Me.GroupBox7.TabIndex = 67
    Me.GroupBox7.TabStop = False
    Me.GroupBox7.Text = "Default Visitor Preferences"
    '
    'chkUsePowerUX
    '
    Me.chkUsePowerUX.Location = New System.Drawing.Point(150, 56)
    Me.chkUsePowerUX.Name = "chkUsePowerUX"
    Me.chkUsePowerUX.Size = New System.Drawing.Size(296, 20)
    Me.chkUsePowerUX.TabIndex = 66
    Me.chkUsePowerUX.Tag = "DefaultPowerUX"
    Me.chkUsePowerUX.Text = "Prefer Power UX (requires UI21 license)"
    Me.ToolTip1.SetToolTip(Me.chkUsePowerUX, "When checked, the preferences for new users will use the 2017 icons")
    '
    'chkUseLegacyIcons
    '
    Me.chkUseLegacyIcons.Location = New System.Drawing.Point(296, 157)
    Me.chkUseLegacyIcons.Name = "chkUseLegacyIcons"
    Me.chkUseLegacyIcons.Size = New System.Drawing.Size(140, 21)
    Me.chkUseLegacyIcons.TabIndex = 65
    Me.chkUseLegacyIcons.Tag = "DefaultLegacyIcons"
    Me.chkUseLegacyIcons.Text = "Use Legacy Icons"
    Me.ToolTip1.SetToolTip(Me.chkUseLegacyIcons, "When checked, the preferences for new users will use the 2017 icons")
    '
    'Label119
    '
    Me.Label119.AutoSize = True
    Me.Label119.Location = New System.Drawing.Point(12, 23)
    Me.Label119.Name = "Label119"
    Me.Label119.Size = New System.Drawing.Size(324, 13)
    Me.Label119.TabIndex = 60
    Me.Label119.Text = "Defaults for Visitor Preferences can be changed by users after login"
    '
    'Label120
    '
    Me.Label120.Location = New System.Drawing.Point(10, 80)
    Me.Label120.Name = "Label120"
    Me.Label120.Size = New System.Drawing.Size(128, 23)
    Me.Label120.TabIndex = 61
    Me.Label120.Text = "Site Branding Bar"
    Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label122
    '
    Me.Label122.Location = New System.Drawing.Point(260, 156)
    Me.Label122.Name = "Label122"
    Me.Label122.Size = New System.Drawing.Size(38, 23)
    Me.Label122.TabIndex = 64
    Me.Label122.Text = "px"
    Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'chkShowBrandingBar
    '
    Me.chkShowBrandingBar.Checked = True
    Me.chkShowBrandingBar.CheckState = System.Windows.Forms.CheckState.Checked
    Me.chkShowBrandingBar.Location = New System.Drawing.Point(150, 80)
    Me.chkShowBrandingBar.Name = "chkShowBrandingBar"
    Me.chkShowBrandingBar.Size = New System.Drawing.Size(274, 20)
    Me.chkShowBrandingBar.TabIndex = 47
    Me.chkShowBrandingBar.Tag = "DefaultShowBrandingBar"
    Me.chkShowBrandingBar.Text = "Keep visible after login "
    Me.ToolTip1.SetToolTip(Me.chkShowBrandingBar, "When checked, the preferences for new users will default to keeping the branding " &
        "bar visible after login")
    '
    'Label121
    '
    Me.Label121.Location = New System.Drawing.Point(10, 156)
    Me.Label121.Name = "Label121"
    Me.Label121.Size = New System.Drawing.Size(128, 23)
    Me.Label121.TabIndex = 63
    Me.Label121.Text = "Button Icon Height"
    Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'cboJQTheme
    '
    Me.cboJQTheme.Items.AddRange(New Object() {"black-tie", "blitzer", "cupertino", "eggplant", "excite-bike", "hot-sneaks", "humanity", "ui-lightness", "overcast", "mint-choc", "pepper-grinder", "redmond", "smoothness", "south-street", "start", "sunny"})
    Me.cboJQTheme.Location = New System.Drawing.Point(150, 131)
    Me.cboJQTheme.Name = "cboJQTheme"
    Me.cboJQTheme.Size = New System.Drawing.Size(104, 21)
    Me.cboJQTheme.TabIndex = 56
    Me.cboJQTheme.Tag = "DefaultJQTheme"
    Me.cboJQTheme.Text = "base"
    Me.ToolTip1.SetToolTip(Me.cboJQTheme, "The JQ theme used by default for new users")
    '
    'cboIconHeight
    '
    Me.cboIconHeight.DataSource = Me.bsIconHeightList
    Me.cboIconHeight.DisplayMember = "Info"
    Me.cboIconHeight.Location = New System.Drawing.Point(150, 158)
    Me.cboIconHeight.Name = "cboIconHeight"
    Me.cboIconHeight.Size = New System.Drawing.Size(104, 21)
    Me.cboIconHeight.TabIndex = 62
    Me.cboIconHeight.Tag = "DefaultIconHeight"
    Me.ToolTip1.SetToolTip(Me.cboIconHeight, "The icon height used by default for new users")
    Me.cboIconHeight.ValueMember = "Value"
    '
    'bsIconHeightList
    '
    Me.bsIconHeightList.AllowNew = False
    Me.bsIconHeightList.DataMember = "IconSizeChoices"
    Me.bsIconHeightList.DataSource = Me.ConfigControl
    Me.bsIconHeightList.Filter = ""
    '
    'Label98
    '
    Me.Label98.Location = New System.Drawing.Point(16, 129)
    Me.Label98.Name = "Label98"
    Me.Label98.Size = New System.Drawing.Size(130, 23)
    Me.Label98.TabIndex = 57
    Me.Label98.Text = "Default Contrast Theme"
    Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'ctiDefaultTheme
    '
    Me.ctiDefaultTheme.Caption = "Default Theme Path"
    Me.ctiDefaultTheme.LabelWidth = 136
    Me.ctiDefaultTheme.Location = New System.Drawing.Point(6, 106)
    Me.ctiDefaultTheme.Name = "ctiDefaultTheme"
    Me.ctiDefaultTheme.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
    Me.ctiDefaultTheme.Size = New System.Drawing.Size(375, 20)
    Me.ctiDefaultTheme.StateMsg = Nothing
    Me.ctiDefaultTheme.TabIndex = 58
    Me.ctiDefaultTheme.Tag = "DefaultBradenexThemePath"
    Me.ctiDefaultTheme.Tip = "Default is theme-19; blank for Legacy; Bradenex also provides theme-45,theme-46 " &
        "and theme-fa; "
    Me.ctiDefaultTheme.Value = "theme-19"
    '
    'GroupBox6
    '
    Me.GroupBox6.Controls.Add(Me.chkShowCompany)
    Me.GroupBox6.Controls.Add(Me.ctiProjectFinishDate)
    Me.GroupBox6.Controls.Add(Me.ctiProjectStartDate)
    Me.GroupBox6.Controls.Add(Me.lblSampleStartDate)
    Me.GroupBox6.Controls.Add(Me.lblSampleFinishDate)
    Me.GroupBox6.Location = New System.Drawing.Point(22, 128)
    Me.GroupBox6.Name = "GroupBox6"
    Me.GroupBox6.Size = New System.Drawing.Size(483, 98)
    Me.GroupBox6.TabIndex = 66
    Me.GroupBox6.TabStop = False
    Me.GroupBox6.Text = "Project Dashboard Title Bar"
    '
    'chkShowCompany
    '
    Me.chkShowCompany.Location = New System.Drawing.Point(156, 14)
    Me.chkShowCompany.Name = "chkShowCompany"
    Me.chkShowCompany.Size = New System.Drawing.Size(238, 24)
    Me.chkShowCompany.TabIndex = 65
    Me.chkShowCompany.Tag = "ShowCompany"
    Me.chkShowCompany.Text = "Show Project Division "
    Me.ToolTip1.SetToolTip(Me.chkShowCompany, "When checked, the Microsoft Dynamics SL company is displayed on the project dashb" &
        "oard")
    '
    'ctiProjectFinishDate
    '
    Me.ctiProjectFinishDate.Caption = "Project Finish Date"
    Me.ctiProjectFinishDate.LabelWidth = 136
    Me.ctiProjectFinishDate.Location = New System.Drawing.Point(11, 70)
    Me.ctiProjectFinishDate.Name = "ctiProjectFinishDate"
    Me.ctiProjectFinishDate.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
    Me.ctiProjectFinishDate.Size = New System.Drawing.Size(341, 20)
    Me.ctiProjectFinishDate.StateMsg = Nothing
    Me.ctiProjectFinishDate.TabIndex = 42
    Me.ctiProjectFinishDate.Tag = "ProjectBarFinishDate"
    Me.ctiProjectFinishDate.Tip = "Leave blank for no date, otherwise specify format"
    Me.ctiProjectFinishDate.Value = "MMM d, yyyy"
    '
    'ctiProjectStartDate
    '
    Me.ctiProjectStartDate.Caption = "Project Start Date"
    Me.ctiProjectStartDate.LabelWidth = 136
    Me.ctiProjectStartDate.Location = New System.Drawing.Point(11, 44)
    Me.ctiProjectStartDate.Name = "ctiProjectStartDate"
    Me.ctiProjectStartDate.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
    Me.ctiProjectStartDate.Size = New System.Drawing.Size(341, 20)
    Me.ctiProjectStartDate.StateMsg = Nothing
    Me.ctiProjectStartDate.TabIndex = 41
    Me.ctiProjectStartDate.Tag = "ProjectBarStartDate"
    Me.ctiProjectStartDate.Tip = "Leave blank for no date, otherwise specify format"
    Me.ctiProjectStartDate.UseWaitCursor = True
    Me.ctiProjectStartDate.Value = "MMM d, yyyy"
    '
    'lblSampleStartDate
    '
    Me.lblSampleStartDate.AutoSize = True
    Me.lblSampleStartDate.Location = New System.Drawing.Point(350, 51)
    Me.lblSampleStartDate.Name = "lblSampleStartDate"
    Me.lblSampleStartDate.Size = New System.Drawing.Size(45, 13)
    Me.lblSampleStartDate.TabIndex = 43
    Me.lblSampleStartDate.Text = "Label33"
    '
    'lblSampleFinishDate
    '
    Me.lblSampleFinishDate.AutoSize = True
    Me.lblSampleFinishDate.Location = New System.Drawing.Point(350, 70)
    Me.lblSampleFinishDate.Name = "lblSampleFinishDate"
    Me.lblSampleFinishDate.Size = New System.Drawing.Size(45, 13)
    Me.lblSampleFinishDate.TabIndex = 44
    Me.lblSampleFinishDate.Text = "Label34"
    '
    'cmdUseCatLogo
    '
    Me.cmdUseCatLogo.Location = New System.Drawing.Point(534, 13)
    Me.cmdUseCatLogo.Name = "cmdUseCatLogo"
    Me.cmdUseCatLogo.Size = New System.Drawing.Size(122, 23)
    Me.cmdUseCatLogo.TabIndex = 59
    Me.cmdUseCatLogo.Text = "Use Catalog Logo"
    Me.cmdUseCatLogo.UseVisualStyleBackColor = True
    '
    'cmdMakePFXCert
    '
    Me.cmdMakePFXCert.Location = New System.Drawing.Point(534, 62)
    Me.cmdMakePFXCert.Name = "cmdMakePFXCert"
    Me.cmdMakePFXCert.Size = New System.Drawing.Size(122, 23)
    Me.cmdMakePFXCert.TabIndex = 46
    Me.cmdMakePFXCert.Text = "Create Site Certificate"
    Me.cmdMakePFXCert.UseVisualStyleBackColor = True
    '
    'ctiDeploymentBranding
    '
    Me.ctiDeploymentBranding.Caption = "Deployment Branding"
    Me.ctiDeploymentBranding.LabelWidth = 136
    Me.ctiDeploymentBranding.Location = New System.Drawing.Point(8, 68)
    Me.ctiDeploymentBranding.Name = "ctiDeploymentBranding"
    Me.ctiDeploymentBranding.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
    Me.ctiDeploymentBranding.Size = New System.Drawing.Size(520, 20)
    Me.ctiDeploymentBranding.StateMsg = Nothing
    Me.ctiDeploymentBranding.TabIndex = 45
    Me.ctiDeploymentBranding.Tag = "DeploymentName"
    Me.ctiDeploymentBranding.Tip = "Site Branding Dashboard Name"
    Me.ctiDeploymentBranding.Value = "Project Management"
    '
    'ctiLogo
    '
    Me.ctiLogo.Caption = "Branding Bar Logo"
    Me.ctiLogo.LabelWidth = 136
    Me.ctiLogo.Location = New System.Drawing.Point(8, 16)
    Me.ctiLogo.Name = "ctiLogo"
    Me.ctiLogo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
    Me.ctiLogo.Size = New System.Drawing.Size(520, 20)
    Me.ctiLogo.StateMsg = Nothing
    Me.ctiLogo.TabIndex = 39
    Me.ctiLogo.Tag = "DashboardLogo"
    Me.ctiLogo.Tip = "Site Branding Logi image name"
    Me.ctiLogo.Value = "sfimg.ashx/ck/c30fd1da-2581-41a1-a85f-c1721d406849/logo.gif"
    '
    'ctiDashboardName
    '
    Me.ctiDashboardName.Caption = "Branding Bar Text"
    Me.ctiDashboardName.LabelWidth = 136
    Me.ctiDashboardName.Location = New System.Drawing.Point(8, 42)
    Me.ctiDashboardName.Name = "ctiDashboardName"
    Me.ctiDashboardName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
    Me.ctiDashboardName.Size = New System.Drawing.Size(520, 20)
    Me.ctiDashboardName.StateMsg = Nothing
    Me.ctiDashboardName.TabIndex = 37
    Me.ctiDashboardName.Tag = "DashboardName"
    Me.ctiDashboardName.Tip = "Site Branding Dashboard Name"
    Me.ctiDashboardName.Value = "Project Management"
    '
    'tpMember
    '
    Me.tpMember.Controls.Add(Me.lblLastGridError)
    Me.tpMember.Controls.Add(Me.chkMemberGridErrorIgnore)
    Me.tpMember.Controls.Add(Me.grdSites)
    Me.tpMember.Location = New System.Drawing.Point(4, 22)
    Me.tpMember.Name = "tpMember"
    Me.tpMember.Padding = New System.Windows.Forms.Padding(3)
    Me.tpMember.Size = New System.Drawing.Size(1074, 465)
    Me.tpMember.TabIndex = 9
    Me.tpMember.Text = "Members"
    Me.tpMember.UseVisualStyleBackColor = True
    '
    'lblLastGridError
    '
    Me.lblLastGridError.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.lblLastGridError.AutoSize = True
    Me.lblLastGridError.Location = New System.Drawing.Point(241, 716)
    Me.lblLastGridError.Name = "lblLastGridError"
    Me.lblLastGridError.Size = New System.Drawing.Size(198, 13)
    Me.lblLastGridError.TabIndex = 2
    Me.lblLastGridError.Text = "No recent errors in member configuration"
    '
    'chkMemberGridErrorIgnore
    '
    Me.chkMemberGridErrorIgnore.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.chkMemberGridErrorIgnore.AutoSize = True
    Me.chkMemberGridErrorIgnore.Location = New System.Drawing.Point(6, 717)
    Me.chkMemberGridErrorIgnore.Name = "chkMemberGridErrorIgnore"
    Me.chkMemberGridErrorIgnore.Size = New System.Drawing.Size(209, 17)
    Me.chkMemberGridErrorIgnore.TabIndex = 1
    Me.chkMemberGridErrorIgnore.Text = "Treat next validation error as a warning"
    Me.chkMemberGridErrorIgnore.UseVisualStyleBackColor = True
    '
    'grdSites
    '
    Me.grdSites.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.grdSites.AutoGenerateColumns = False
    Me.grdSites.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.grdSites.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Group, Me.ID, Me.Server, Me.AppPort, Me.AppName, Me.ClientHttp, Me.ClientUsesSSL, Me.AppRoot, Me.AppLogPath, Me.NodeType, Me.NodeState, Me.CachePDSSec, Me.CacheVSSec, Me.PDSPath, Me.FDSPathDataGridViewTextBoxColumn, Me.SessionServer, Me.Note})
    Me.grdSites.DataMember = "FarmPoint"
    Me.grdSites.DataSource = Me.ConfigControl
    Me.grdSites.Location = New System.Drawing.Point(4, 3)
    Me.grdSites.Name = "grdSites"
    Me.grdSites.RowHeadersWidth = 72
    Me.grdSites.RowTemplate.Height = 24
    Me.grdSites.Size = New System.Drawing.Size(1665, 706)
    Me.grdSites.TabIndex = 0
    '
    'Group
    '
    Me.Group.DataPropertyName = "ServerGroup"
    Me.Group.HeaderText = "G"
    Me.Group.MaxInputLength = 1
    Me.Group.MinimumWidth = 9
    Me.Group.Name = "Group"
    Me.Group.ToolTipText = "Server group - all farm members should have the same group"
    Me.Group.Width = 40
    '
    'ID
    '
    Me.ID.DataPropertyName = "ServerID"
    Me.ID.HeaderText = "ID"
    Me.ID.MaxInputLength = 2
    Me.ID.MinimumWidth = 9
    Me.ID.Name = "ID"
    Me.ID.ToolTipText = "Within each group, Servers are published in reverse ID order"
    Me.ID.Width = 43
    '
    'Server
    '
    Me.Server.ContextMenuStrip = Me.cmsMemberGridRow
    Me.Server.DataPropertyName = "ServerName"
    Me.Server.HeaderText = "Server"
    Me.Server.MaxInputLength = 96
    Me.Server.MinimumWidth = 9
    Me.Server.Name = "Server"
    Me.Server.ToolTipText = "The network name of the IIS server"
    Me.Server.Width = 63
    '
    'cmsMemberGridRow
    '
    Me.cmsMemberGridRow.ImageScalingSize = New System.Drawing.Size(24, 24)
    Me.cmsMemberGridRow.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LookupIISAppNameToolStripMenuItem, Me.OpenAppRootFolderToolStripMenuItem, Me.OpenThisSiteToolStripMenuItem, Me.ToolStripMenuItem2, Me.IISApplicationPoolToolStripMenuItem})
    Me.cmsMemberGridRow.Name = "cmsMemberGridRow"
    Me.cmsMemberGridRow.Size = New System.Drawing.Size(202, 98)
    '
    'LookupIISAppNameToolStripMenuItem
    '
    Me.LookupIISAppNameToolStripMenuItem.Name = "LookupIISAppNameToolStripMenuItem"
    Me.LookupIISAppNameToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
    Me.LookupIISAppNameToolStripMenuItem.Text = "Lookup IIS App Name..."
    '
    'OpenAppRootFolderToolStripMenuItem
    '
    Me.OpenAppRootFolderToolStripMenuItem.Name = "OpenAppRootFolderToolStripMenuItem"
    Me.OpenAppRootFolderToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
    Me.OpenAppRootFolderToolStripMenuItem.Text = "Open App Root Folder..."
    '
    'OpenThisSiteToolStripMenuItem
    '
    Me.OpenThisSiteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WIthDefaultBrowserToolStripMenuItem, Me.WithChromeToolStripMenuItem})
    Me.OpenThisSiteToolStripMenuItem.Name = "OpenThisSiteToolStripMenuItem"
    Me.OpenThisSiteToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
    Me.OpenThisSiteToolStripMenuItem.Text = "Open this Site..."
    '
    'WIthDefaultBrowserToolStripMenuItem
    '
    Me.WIthDefaultBrowserToolStripMenuItem.Name = "WIthDefaultBrowserToolStripMenuItem"
    Me.WIthDefaultBrowserToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
    Me.WIthDefaultBrowserToolStripMenuItem.Text = "With Default Browser...."
    '
    'WithChromeToolStripMenuItem
    '
    Me.WithChromeToolStripMenuItem.Name = "WithChromeToolStripMenuItem"
    Me.WithChromeToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
    Me.WithChromeToolStripMenuItem.Text = "With Chrome..."
    '
    'ToolStripMenuItem2
    '
    Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
    Me.ToolStripMenuItem2.Size = New System.Drawing.Size(198, 6)
    '
    'IISApplicationPoolToolStripMenuItem
    '
    Me.IISApplicationPoolToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartToolStripMenuItem, Me.StopToolStripMenuItem, Me.ToolStripMenuItem1, Me.SiteNameToolStripMenuItem, Me.ToolStripMenuItem3, Me.AppPoolNameToolStripMenuItem, Me.AppPoolInfoToolStripMenuItem})
    Me.IISApplicationPoolToolStripMenuItem.Name = "IISApplicationPoolToolStripMenuItem"
    Me.IISApplicationPoolToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
    Me.IISApplicationPoolToolStripMenuItem.Text = "IIS Application Pool"
    '
    'StartToolStripMenuItem
    '
    Me.StartToolStripMenuItem.Name = "StartToolStripMenuItem"
    Me.StartToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
    Me.StartToolStripMenuItem.Text = "Start"
    '
    'StopToolStripMenuItem
    '
    Me.StopToolStripMenuItem.Name = "StopToolStripMenuItem"
    Me.StopToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
    Me.StopToolStripMenuItem.Text = "Stop"
    '
    'ToolStripMenuItem1
    '
    Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
    Me.ToolStripMenuItem1.Size = New System.Drawing.Size(149, 6)
    '
    'SiteNameToolStripMenuItem
    '
    Me.SiteNameToolStripMenuItem.Name = "SiteNameToolStripMenuItem"
    Me.SiteNameToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
    Me.SiteNameToolStripMenuItem.Text = "SiteName"
    '
    'ToolStripMenuItem3
    '
    Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
    Me.ToolStripMenuItem3.Size = New System.Drawing.Size(149, 6)
    '
    'AppPoolNameToolStripMenuItem
    '
    Me.AppPoolNameToolStripMenuItem.Name = "AppPoolNameToolStripMenuItem"
    Me.AppPoolNameToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
    Me.AppPoolNameToolStripMenuItem.Text = "AppPoolName"
    '
    'AppPoolInfoToolStripMenuItem
    '
    Me.AppPoolInfoToolStripMenuItem.Name = "AppPoolInfoToolStripMenuItem"
    Me.AppPoolInfoToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
    Me.AppPoolInfoToolStripMenuItem.Text = "AppPoolInfo"
    '
    'AppPort
    '
    Me.AppPort.DataPropertyName = "AppPort"
    Me.AppPort.HeaderText = "Intra Port "
    Me.AppPort.MinimumWidth = 9
    Me.AppPort.Name = "AppPort"
    Me.AppPort.ToolTipText = "The port for INTERNAL connections from ATC and FARM NODES"
    Me.AppPort.Width = 50
    '
    'AppName
    '
    Me.AppName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
    Me.AppName.ContextMenuStrip = Me.cmsMemberGridRow
    Me.AppName.DataPropertyName = "AppName"
    Me.AppName.HeaderText = "App Name"
    Me.AppName.MaxInputLength = 64
    Me.AppName.MinimumWidth = 95
    Me.AppName.Name = "AppName"
    Me.AppName.ToolTipText = "The application name, often SFPMS or sfTest, etc"
    Me.AppName.Width = 95
    '
    'ClientHttp
    '
    Me.ClientHttp.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
    Me.ClientHttp.DataPropertyName = "ClientHttp"
    Me.ClientHttp.HeaderText = "HTTP"
    Me.ClientHttp.MaxInputLength = 200
    Me.ClientHttp.MinimumWidth = 33
    Me.ClientHttp.Name = "ClientHttp"
    Me.ClientHttp.ToolTipText = "Web URL w/o HTTP prefix for client to access this site; ~ for default"
    Me.ClientHttp.Width = 95
    '
    'ClientUsesSSL
    '
    Me.ClientUsesSSL.DataPropertyName = "ClientUsesSSL"
    Me.ClientUsesSSL.HeaderText = "SSL"
    Me.ClientUsesSSL.MinimumWidth = 9
    Me.ClientUsesSSL.Name = "ClientUsesSSL"
    Me.ClientUsesSSL.ToolTipText = "True is site uses SSL "
    Me.ClientUsesSSL.Width = 33
    '
    'AppRoot
    '
    Me.AppRoot.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
    Me.AppRoot.ContextMenuStrip = Me.cmsMemberGridRow
    Me.AppRoot.DataPropertyName = "AppRoot"
    Me.AppRoot.HeaderText = "App Root"
    Me.AppRoot.MaxInputLength = 300
    Me.AppRoot.MinimumWidth = 33
    Me.AppRoot.Name = "AppRoot"
    Me.AppRoot.ToolTipText = "UNC path to web.config file; Start with ~ to use default; $$ will be replaced by " &
    "server name"
    Me.AppRoot.Width = 95
    '
    'AppLogPath
    '
    Me.AppLogPath.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
    Me.AppLogPath.DataPropertyName = "AppLogPath"
    Me.AppLogPath.HeaderText = "AppLogPath"
    Me.AppLogPath.MaxInputLength = 300
    Me.AppLogPath.MinimumWidth = 22
    Me.AppLogPath.Name = "AppLogPath"
    Me.AppLogPath.ToolTipText = "PATH  and NAME.log for application log file.  The member rows can begin with a ~ " &
    "to copy the default PATH; add name.log.   $$ in the value is replaced with the s" &
    "erver name"
    Me.AppLogPath.Width = 95
    '
    'NodeType
    '
    Me.NodeType.DataPropertyName = "NodeType"
    Me.NodeType.DataSource = Me.ConfigControl
    Me.NodeType.DisplayMember = "FarmPointNodeTypes.Descript"
    Me.NodeType.HeaderText = "Type"
    Me.NodeType.MinimumWidth = 9
    Me.NodeType.Name = "NodeType"
    Me.NodeType.ValueMember = "FarmPointNodeTypes.Code"
    Me.NodeType.Width = 55
    '
    'NodeState
    '
    Me.NodeState.DataPropertyName = "NodeState"
    Me.NodeState.DataSource = Me.ConfigControl
    Me.NodeState.DisplayMember = "FarmPointNodeStates.Descript"
    Me.NodeState.HeaderText = "State"
    Me.NodeState.MinimumWidth = 9
    Me.NodeState.Name = "NodeState"
    Me.NodeState.ValueMember = "FarmPointNodeStates.Code"
    Me.NodeState.Width = 50
    '
    'CachePDSSec
    '
    Me.CachePDSSec.DataPropertyName = "CachePDSSec"
    Me.CachePDSSec.DataSource = Me.ConfigControl
    Me.CachePDSSec.DisplayMember = "FarmPointCacheSec.Descript"
    Me.CachePDSSec.HeaderText = "C-PDS Sec"
    Me.CachePDSSec.MinimumWidth = 9
    Me.CachePDSSec.Name = "CachePDSSec"
    Me.CachePDSSec.ToolTipText = "Must be zero for farms and garden members unless session affinity is enabled"
    Me.CachePDSSec.ValueMember = "FarmPointCacheSec.Value"
    Me.CachePDSSec.Width = 60
    '
    'CacheVSSec
    '
    Me.CacheVSSec.DataPropertyName = "CacheVSSec"
    Me.CacheVSSec.DataSource = Me.ConfigControl
    Me.CacheVSSec.DisplayMember = "FarmPointCacheSec.Descript"
    Me.CacheVSSec.HeaderText = "C-VS Sec."
    Me.CacheVSSec.MinimumWidth = 9
    Me.CacheVSSec.Name = "CacheVSSec"
    Me.CacheVSSec.ValueMember = "FarmPointCacheSec.Value"
    Me.CacheVSSec.Width = 56
    '
    'PDSPath
    '
    Me.PDSPath.DataPropertyName = "PDSPath"
    Me.PDSPath.HeaderText = "PDS Path"
    Me.PDSPath.MinimumWidth = 22
    Me.PDSPath.Name = "PDSPath"
    Me.PDSPath.ToolTipText = "Shared location for state and licensing files; ~ or blank for default"
    Me.PDSPath.Width = 73
    '
    'FDSPathDataGridViewTextBoxColumn
    '
    Me.FDSPathDataGridViewTextBoxColumn.DataPropertyName = "FDSPath"
    Me.FDSPathDataGridViewTextBoxColumn.HeaderText = "FDSPath"
    Me.FDSPathDataGridViewTextBoxColumn.MinimumWidth = 9
    Me.FDSPathDataGridViewTextBoxColumn.Name = "FDSPathDataGridViewTextBoxColumn"
    Me.FDSPathDataGridViewTextBoxColumn.ToolTipText = "Shared location for farm state and future licensing files; ~ or blank for default"
    Me.FDSPathDataGridViewTextBoxColumn.Width = 175
    '
    'SessionServer
    '
    Me.SessionServer.DataPropertyName = "SessionStateServer"
    Me.SessionServer.HeaderText = "Ses State Srv"
    Me.SessionServer.MinimumWidth = 9
    Me.SessionServer.Name = "SessionServer"
    Me.SessionServer.ToolTipText = "If specified, overrides server address on default"
    Me.SessionServer.Width = 89
    '
    'Note
    '
    Me.Note.DataPropertyName = "Note"
    Me.Note.HeaderText = "Note"
    Me.Note.MinimumWidth = 9
    Me.Note.Name = "Note"
    Me.Note.Width = 55
    '
    'tpCache
    '
    Me.tpCache.Controls.Add(Me.chkUseLocalTempCache)
    Me.tpCache.Controls.Add(Me.Label60)
    Me.tpCache.Controls.Add(Me.Label59)
    Me.tpCache.Controls.Add(Me.Label58)
    Me.tpCache.Controls.Add(Me.NumericUpDown16)
    Me.tpCache.Controls.Add(Me.Label11)
    Me.tpCache.Controls.Add(Me.Label10)
    Me.tpCache.Controls.Add(Me.spnPageData)
    Me.tpCache.Controls.Add(Me.Label4)
    Me.tpCache.Controls.Add(Me.spnLookupResults)
    Me.tpCache.Location = New System.Drawing.Point(4, 22)
    Me.tpCache.Name = "tpCache"
    Me.tpCache.Size = New System.Drawing.Size(1074, 465)
    Me.tpCache.TabIndex = 3
    Me.tpCache.Text = "Cache"
    Me.tpCache.UseVisualStyleBackColor = True
    '
    'chkUseLocalTempCache
    '
    Me.chkUseLocalTempCache.Location = New System.Drawing.Point(216, 145)
    Me.chkUseLocalTempCache.Name = "chkUseLocalTempCache"
    Me.chkUseLocalTempCache.Size = New System.Drawing.Size(256, 24)
    Me.chkUseLocalTempCache.TabIndex = 66
    Me.chkUseLocalTempCache.Tag = "UseSysTempForCache"
    Me.chkUseLocalTempCache.Text = "Use local system temp for cached files"
    Me.ToolTip1.SetToolTip(Me.chkUseLocalTempCache, "When checked, Report PDF and other download content is staged to %TEMP% for steami" &
        "ng.  Unchecked (the default) is to stage using the VSPD path on the members tab" &
        "")
    '
    'Label60
    '
    Me.Label60.Location = New System.Drawing.Point(281, 79)
    Me.Label60.Name = "Label60"
    Me.Label60.Size = New System.Drawing.Size(285, 40)
    Me.Label60.TabIndex = 45
    Me.Label60.Text = "Specifies how long page control information is held in memory in anticpation of a " &
    "postback"
    Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label59
    '
    Me.Label59.Location = New System.Drawing.Point(281, 15)
    Me.Label59.Name = "Label59"
    Me.Label59.Size = New System.Drawing.Size(285, 40)
    Me.Label59.TabIndex = 44
    Me.Label59.Text = "When 1, results are kept for just a few seconds"
    Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label58
    '
    Me.Label58.Location = New System.Drawing.Point(40, 88)
    Me.Label58.Name = "Label58"
    Me.Label58.Size = New System.Drawing.Size(160, 23)
    Me.Label58.TabIndex = 43
    Me.Label58.Text = "Absolute View State (sec)"
    Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'NumericUpDown16
    '
    Me.NumericUpDown16.Location = New System.Drawing.Point(216, 88)
    Me.NumericUpDown16.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
    Me.NumericUpDown16.Name = "NumericUpDown16"
    Me.NumericUpDown16.Size = New System.Drawing.Size(48, 20)
    Me.NumericUpDown16.TabIndex = 42
    Me.NumericUpDown16.Tag = "ViewStateCacheTimeoutSeconds"
    Me.NumericUpDown16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.NumericUpDown16.ThousandsSeparator = True
    Me.ToolTip1.SetToolTip(Me.NumericUpDown16, "Page data is help in RAM for up to 30 seconds longer than this value.  After this" &
        " the page data is held in long term storage.")
    Me.NumericUpDown16.Value = New Decimal(New Integer() {123, 0, 0, 0})
    '
    'Label11
    '
    Me.Label11.Location = New System.Drawing.Point(281, 47)
    Me.Label11.Name = "Label11"
    Me.Label11.Size = New System.Drawing.Size(285, 40)
    Me.Label11.TabIndex = 41
    Me.Label11.Text = "(Note: Must be zero for web farms and gardens; Bradenex recommends 20 seconds or " &
    "more)"
    Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label10
    '
    Me.Label10.Location = New System.Drawing.Point(40, 56)
    Me.Label10.Name = "Label10"
    Me.Label10.Size = New System.Drawing.Size(160, 23)
    Me.Label10.TabIndex = 40
    Me.Label10.Text = "Absolute Page Data  (sec)"
    Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'spnPageData
    '
    Me.spnPageData.Location = New System.Drawing.Point(216, 56)
    Me.spnPageData.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
    Me.spnPageData.Name = "spnPageData"
    Me.spnPageData.Size = New System.Drawing.Size(48, 20)
    Me.spnPageData.TabIndex = 39
    Me.spnPageData.Tag = "PageDataCacheTimeoutSeconds"
    Me.spnPageData.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.spnPageData.ThousandsSeparator = True
    Me.ToolTip1.SetToolTip(Me.spnPageData, "Page data is help in RAM for up to 20 seconds longer than this value.  After this" &
        " the page data is held in long term storage.")
    Me.spnPageData.Value = New Decimal(New Integer() {25, 0, 0, 0})
    '
    'Label4
    '
    Me.Label4.Location = New System.Drawing.Point(40, 24)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(160, 23)
    Me.Label4.TabIndex = 38
    Me.Label4.Text = "Sliding Lookup Results (min)"
    Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'spnLookupResults
    '
    Me.spnLookupResults.Location = New System.Drawing.Point(216, 24)
    Me.spnLookupResults.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
    Me.spnLookupResults.Name = "spnLookupResults"
    Me.spnLookupResults.Size = New System.Drawing.Size(48, 20)
    Me.spnLookupResults.TabIndex = 37
    Me.spnLookupResults.Tag = "CacheResultLifespanMinutes"
    Me.spnLookupResults.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.spnLookupResults.ThousandsSeparator = True
    Me.ToolTip1.SetToolTip(Me.spnLookupResults, "Validated lookup results are remembered this many minutes")
    Me.spnLookupResults.Value = New Decimal(New Integer() {20, 0, 0, 0})
    '
    'tpCatalog
    '
    Me.tpCatalog.Controls.Add(Me.Label66)
    Me.tpCatalog.Controls.Add(Me.lblSQLDirect)
    Me.tpCatalog.Controls.Add(Me.Label63)
    Me.tpCatalog.Controls.Add(Me.spnSQLDirectKB)
    Me.tpCatalog.Controls.Add(Me.lblMaxCatFz)
    Me.tpCatalog.Controls.Add(Me.Label62)
    Me.tpCatalog.Controls.Add(Me.spnMaxCatFZ)
    Me.tpCatalog.Controls.Add(Me.ctiDisabledForGZ)
    Me.tpCatalog.Location = New System.Drawing.Point(4, 22)
    Me.tpCatalog.Name = "tpCatalog"
    Me.tpCatalog.Padding = New System.Windows.Forms.Padding(3)
    Me.tpCatalog.Size = New System.Drawing.Size(1074, 465)
    Me.tpCatalog.TabIndex = 7
    Me.tpCatalog.Text = "Catalog"
    Me.tpCatalog.UseVisualStyleBackColor = True
    '
    'Label66
    '
    Me.Label66.Location = New System.Drawing.Point(12, 160)
    Me.Label66.Name = "Label66"
    Me.Label66.Size = New System.Drawing.Size(504, 29)
    Me.Label66.TabIndex = 54
    Me.Label66.Text = "See SMTP tab for limit on size of attachments on outbound email  "
    Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'lblSQLDirect
    '
    Me.lblSQLDirect.Location = New System.Drawing.Point(254, 78)
    Me.lblSQLDirect.Name = "lblSQLDirect"
    Me.lblSQLDirect.Size = New System.Drawing.Size(296, 20)
    Me.lblSQLDirect.TabIndex = 52
    Me.lblSQLDirect.Text = "KB"
    Me.lblSQLDirect.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label63
    '
    Me.Label63.Location = New System.Drawing.Point(9, 78)
    Me.Label63.Name = "Label63"
    Me.Label63.Size = New System.Drawing.Size(160, 20)
    Me.Label63.TabIndex = 51
    Me.Label63.Text = "Use Direct SQL Uploading over"
    Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.ToolTip1.SetToolTip(Me.Label63, "Requires Windows Authenticated connection from client workstation to SQL with pro" &
        "per permission.  See KBA")
    '
    'spnSQLDirectKB
    '
    Me.spnSQLDirectKB.Increment = New Decimal(New Integer() {512, 0, 0, 0})
    Me.spnSQLDirectKB.Location = New System.Drawing.Point(175, 78)
    Me.spnSQLDirectKB.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
    Me.spnSQLDirectKB.Minimum = New Decimal(New Integer() {8, 0, 0, 0})
    Me.spnSQLDirectKB.Name = "spnSQLDirectKB"
    Me.spnSQLDirectKB.Size = New System.Drawing.Size(71, 20)
    Me.spnSQLDirectKB.TabIndex = 50
    Me.spnSQLDirectKB.Tag = "CAT.UploadViaSQLOverKB"
    Me.spnSQLDirectKB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.spnSQLDirectKB, "Max KB")
    Me.spnSQLDirectKB.Value = New Decimal(New Integer() {16, 0, 0, 0})
    '
    'lblMaxCatFz
    '
    Me.lblMaxCatFz.Location = New System.Drawing.Point(254, 48)
    Me.lblMaxCatFz.Name = "lblMaxCatFz"
    Me.lblMaxCatFz.Size = New System.Drawing.Size(412, 20)
    Me.lblMaxCatFz.TabIndex = 49
    Me.lblMaxCatFz.Text = "== xMB -- See FileCatalogConfig | UploadMaxKB"
    Me.lblMaxCatFz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label62
    '
    Me.Label62.Location = New System.Drawing.Point(9, 48)
    Me.Label62.Name = "Label62"
    Me.Label62.Size = New System.Drawing.Size(160, 20)
    Me.Label62.TabIndex = 48
    Me.Label62.Text = "Maximum Uploadable file size"
    Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'spnMaxCatFZ
    '
    Me.spnMaxCatFZ.Enabled = False
    Me.spnMaxCatFZ.Increment = New Decimal(New Integer() {512, 0, 0, 0})
    Me.spnMaxCatFZ.Location = New System.Drawing.Point(175, 48)
    Me.spnMaxCatFZ.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
    Me.spnMaxCatFZ.Minimum = New Decimal(New Integer() {20480, 0, 0, 0})
    Me.spnMaxCatFZ.Name = "spnMaxCatFZ"
    Me.spnMaxCatFZ.Size = New System.Drawing.Size(71, 20)
    Me.spnMaxCatFZ.TabIndex = 47
    Me.spnMaxCatFZ.Tag = "CAT.MaxFileSizeKB"
    Me.spnMaxCatFZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.ToolTip1.SetToolTip(Me.spnMaxCatFZ, "Max KB")
    Me.spnMaxCatFZ.Value = New Decimal(New Integer() {102400, 0, 0, 0})
    '
    'ctiDisabledForGZ
    '
    Me.ctiDisabledForGZ.Caption = "Auto GZ Disable Type List"
    Me.ctiDisabledForGZ.LabelWidth = 136
    Me.ctiDisabledForGZ.Location = New System.Drawing.Point(31, 22)
    Me.ctiDisabledForGZ.Name = "ctiDisabledForGZ"
    Me.ctiDisabledForGZ.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
    Me.ctiDisabledForGZ.Size = New System.Drawing.Size(375, 20)
    Me.ctiDisabledForGZ.StateMsg = Nothing
    Me.ctiDisabledForGZ.TabIndex = 46
    Me.ctiDisabledForGZ.TabStop = False
    Me.ctiDisabledForGZ.Tag = "GZ.DisabledFor"
    Me.ctiDisabledForGZ.Tip = "File Types that must be stored in native format -- for example zip;rar;msg -- use" &
        " * for all"
    Me.ctiDisabledForGZ.Value = "zip;rar;docx;xlsx;wmv"
    '
    'tpSession
    '
    Me.tpSession.Controls.Add(Me.Label125)
    Me.tpSession.Controls.Add(Me.Label72)
    Me.tpSession.Controls.Add(Me.Label24)
    Me.tpSession.Controls.Add(Me.spnVSPDHours)
    Me.tpSession.Controls.Add(Me.CheckBox5)
    Me.tpSession.Controls.Add(Me.Label70)
    Me.tpSession.Controls.Add(Me.Label44)
    Me.tpSession.Controls.Add(Me.NumericUpDown7)
    Me.tpSession.Controls.Add(Me.Label13)
    Me.tpSession.Controls.Add(Me.NumericUpDown2)
    Me.tpSession.Controls.Add(Me.Label12)
    Me.tpSession.Controls.Add(Me.ComboBox1)
    Me.tpSession.Controls.Add(Me.CfgTextItem7)
    Me.tpSession.Controls.Add(Me.CfgTextItem6)
    Me.tpSession.Location = New System.Drawing.Point(4, 22)
    Me.tpSession.Name = "tpSession"
    Me.tpSession.Size = New System.Drawing.Size(1074, 465)
    Me.tpSession.TabIndex = 4
    Me.tpSession.Text = "Session"
    Me.tpSession.UseVisualStyleBackColor = True
    '
    'Label125
    '
    Me.Label125.Location = New System.Drawing.Point(468, 106)
    Me.Label125.Name = "Label125"
    Me.Label125.Size = New System.Drawing.Size(313, 23)
    Me.Label125.TabIndex = 70
    Me.Label125.Text = "<-- Set on the MEMBERS tab, State Server column"
    Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label72
    '
    Me.Label72.AutoSize = True
    Me.Label72.Location = New System.Drawing.Point(11, 162)
    Me.Label72.Name = "Label72"
    Me.Label72.Size = New System.Drawing.Size(551, 13)
    Me.Label72.TabIndex = 68
    Me.Label72.Text = "Bradenex maintains transactional state using VSPD storage.  All member servers sho" &
    "uld share the same VSPD location"
    '
    'Label24
    '
    Me.Label24.Location = New System.Drawing.Point(12, 178)
    Me.Label24.Name = "Label24"
    Me.Label24.Size = New System.Drawing.Size(147, 23)
    Me.Label24.TabIndex = 67
    Me.Label24.Text = "Kept (hours)"
    Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'spnVSPDHours
    '
    Me.spnVSPDHours.Location = New System.Drawing.Point(161, 181)
    Me.spnVSPDHours.Maximum = New Decimal(New Integer() {72, 0, 0, 0})
    Me.spnVSPDHours.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
    Me.spnVSPDHours.Name = "spnVSPDHours"
    Me.spnVSPDHours.Size = New System.Drawing.Size(54, 20)
    Me.spnVSPDHours.TabIndex = 66
    Me.spnVSPDHours.Tag = "VSPKeptHours"
    Me.spnVSPDHours.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.spnVSPDHours.ThousandsSeparator = True
    Me.ToolTip1.SetToolTip(Me.spnVSPDHours, "Viewstate data is kept at least this many hours")
    Me.spnVSPDHours.Value = New Decimal(New Integer() {18, 0, 0, 0})
    '
    'CheckBox5
    '
    Me.CheckBox5.Checked = True
    Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
    Me.CheckBox5.Location = New System.Drawing.Point(161, 204)
    Me.CheckBox5.Name = "CheckBox5"
    Me.CheckBox5.Size = New System.Drawing.Size(255, 24)
    Me.CheckBox5.TabIndex = 65
    Me.CheckBox5.Tag = "VSMAC"
    Me.CheckBox5.Text = "Verify postbacks against tampering"
    Me.ToolTip1.SetToolTip(Me.CheckBox5, "When checked, the ViewState data sent is verified against an internal salted check" &
        "sum")
    Me.CheckBox5.Visible = False
    '
    'Label70
    '
    Me.Label70.AutoSize = True
    Me.Label70.Location = New System.Drawing.Point(11, 54)
    Me.Label70.Name = "Label70"
    Me.Label70.Size = New System.Drawing.Size(602, 13)
    Me.Label70.TabIndex = 60
    Me.Label70.Text = "Currently, only state server is supported for production sites.  The state server " &
    "connection string is specified on the member tab."
    '
    'Label44
    '
    Me.Label44.Location = New System.Drawing.Point(11, 14)
    Me.Label44.Name = "Label44"
    Me.Label44.Size = New System.Drawing.Size(135, 23)
    Me.Label44.TabIndex = 59
    Me.Label44.Text = "Dashboard Timeout (min)"
    Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'NumericUpDown7
    '
    Me.NumericUpDown7.Location = New System.Drawing.Point(156, 17)
    Me.NumericUpDown7.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
    Me.NumericUpDown7.Minimum = New Decimal(New Integer() {25, 0, 0, 0})
    Me.NumericUpDown7.Name = "NumericUpDown7"
    Me.NumericUpDown7.Size = New System.Drawing.Size(49, 20)
    Me.NumericUpDown7.TabIndex = 58
    Me.NumericUpDown7.Tag = "DashboardTimeoutMinutes"
    Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.NumericUpDown7.ThousandsSeparator = True
    Me.ToolTip1.SetToolTip(Me.NumericUpDown7, "How long the dashboard stays open without user activity")
    Me.NumericUpDown7.Value = New Decimal(New Integer() {295, 0, 0, 0})
    '
    'Label13
    '
    Me.Label13.Location = New System.Drawing.Point(248, 14)
    Me.Label13.Name = "Label13"
    Me.Label13.Size = New System.Drawing.Size(136, 23)
    Me.Label13.TabIndex = 57
    Me.Label13.Text = "IIS Timeout (min)"
    Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'NumericUpDown2
    '
    Me.NumericUpDown2.Location = New System.Drawing.Point(390, 17)
    Me.NumericUpDown2.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
    Me.NumericUpDown2.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
    Me.NumericUpDown2.Name = "NumericUpDown2"
    Me.NumericUpDown2.Size = New System.Drawing.Size(48, 20)
    Me.NumericUpDown2.TabIndex = 56
    Me.NumericUpDown2.Tag = "SessionTimeoutMinutes"
    Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.NumericUpDown2.ThousandsSeparator = True
    Me.ToolTip1.SetToolTip(Me.NumericUpDown2, "How long IIS will preserve a session")
    Me.NumericUpDown2.Value = New Decimal(New Integer() {35, 0, 0, 0})
    '
    'Label12
    '
    Me.Label12.Location = New System.Drawing.Point(86, 80)
    Me.Label12.Name = "Label12"
    Me.Label12.Size = New System.Drawing.Size(73, 23)
    Me.Label12.TabIndex = 53
    Me.Label12.Text = "Mode"
    Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'ComboBox1
    '
    Me.ComboBox1.Items.AddRange(New Object() {"InProc", "StateServer", "SQLServer"})
    Me.ComboBox1.Location = New System.Drawing.Point(159, 80)
    Me.ComboBox1.Name = "ComboBox1"
    Me.ComboBox1.Size = New System.Drawing.Size(105, 21)
    Me.ComboBox1.TabIndex = 52
    Me.ComboBox1.Tag = "SessionStateMode"
    Me.ComboBox1.Text = "StateServer"
    Me.ToolTip1.SetToolTip(Me.ComboBox1, "Specifies how ASPNET maintains session state")
    '
    'CfgTextItem7
    '
    Me.CfgTextItem7.Caption = "SQL State Server"
    Me.CfgTextItem7.LabelWidth = 136
    Me.CfgTextItem7.Location = New System.Drawing.Point(14, 132)
    Me.CfgTextItem7.Name = "CfgTextItem7"
    Me.CfgTextItem7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
    Me.CfgTextItem7.Size = New System.Drawing.Size(472, 20)
    Me.CfgTextItem7.StateMsg = Nothing
    Me.CfgTextItem7.TabIndex = 55
    Me.CfgTextItem7.Tag = "SessionStateSQLConnectionString"
    Me.CfgTextItem7.Tip = "For SQL mode, the SQL connection information"
    Me.CfgTextItem7.Value = "data source=127.0.0.1;Trusted_Connection=yes"
    '
    'CfgTextItem6
    '
    Me.CfgTextItem6.Caption = "State Server"
    Me.CfgTextItem6.Enabled = False
    Me.CfgTextItem6.LabelWidth = 136
    Me.CfgTextItem6.Location = New System.Drawing.Point(14, 106)
    Me.CfgTextItem6.Name = "CfgTextItem6"
    Me.CfgTextItem6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
    Me.CfgTextItem6.Size = New System.Drawing.Size(472, 20)
    Me.CfgTextItem6.StateMsg = Nothing
    Me.CfgTextItem6.TabIndex = 54
    Me.CfgTextItem6.Tag = "SessionStateConnectionString"
    Me.CfgTextItem6.Tip = "For State Server mode, how  IIS connects to the state server"
    Me.CfgTextItem6.Value = "tcpip=127.0.0.1:42424"
    '
    'tpOptions
    '
    Me.tpOptions.Controls.Add(Me.chkTinyMCE)
    Me.tpOptions.Controls.Add(Me.Label143)
    Me.tpOptions.Controls.Add(Me.Label138)
    Me.tpOptions.Controls.Add(Me.spnErrorRate)
    Me.tpOptions.Controls.Add(Me.MsgSuppBox)
    Me.tpOptions.Controls.Add(Me.txtMaxReqLenBytes)
    Me.tpOptions.Controls.Add(Me.Label37)
    Me.tpOptions.Controls.Add(Me.ComboBox2)
    Me.tpOptions.Controls.Add(Me.CheckBox6)
    Me.tpOptions.Controls.Add(Me.Label16)
    Me.tpOptions.Controls.Add(Me.chkValidateRequests)
    Me.tpOptions.Controls.Add(Me.cbofEncoding)
    Me.tpOptions.Controls.Add(Me.Label15)
    Me.tpOptions.Controls.Add(Me.cboREncoding)
    Me.tpOptions.Controls.Add(Me.lblMaxMB)
    Me.tpOptions.Controls.Add(Me.Label8)
    Me.tpOptions.Controls.Add(Me.spnMaxReqLen)
    Me.tpOptions.Controls.Add(Me.lblSQLTimeOut)
    Me.tpOptions.Controls.Add(Me.NumericUpDown3)
    Me.tpOptions.Location = New System.Drawing.Point(4, 22)
    Me.tpOptions.Name = "tpOptions"
    Me.tpOptions.Size = New System.Drawing.Size(1074, 465)
    Me.tpOptions.TabIndex = 1
    Me.tpOptions.Text = "Misc Options"
    Me.tpOptions.UseVisualStyleBackColor = True
    '
    'chkTinyMCE
    '
    Me.chkTinyMCE.AutoSize = True
    Me.chkTinyMCE.Location = New System.Drawing.Point(192, 185)
    Me.chkTinyMCE.Name = "chkTinyMCE"
    Me.chkTinyMCE.Size = New System.Drawing.Size(91, 17)
    Me.chkTinyMCE.TabIndex = 68
    Me.chkTinyMCE.Tag = "UseTinyMCE"
    Me.chkTinyMCE.Text = "Use TinyMCE"
    Me.ToolTip1.SetToolTip(Me.chkTinyMCE, "When Checked, TinyMCE will be used instead of Infragistics")
    Me.chkTinyMCE.UseVisualStyleBackColor = True
    '
    'Label143
    '
    Me.Label143.Location = New System.Drawing.Point(251, 239)
    Me.Label143.Name = "Label143"
    Me.Label143.Size = New System.Drawing.Size(567, 23)
    Me.Label143.TabIndex = 67
    Me.Label143.Text = "This value is used by sfSiteHealth.ashx to determine if the site should be consid" &
    "ered down based on recent soft failures"
    Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label138
    '
    Me.Label138.Location = New System.Drawing.Point(26, 239)
    Me.Label138.Name = "Label138"
    Me.Label138.Size = New System.Drawing.Size(160, 23)
    Me.Label138.TabIndex = 66
    Me.Label138.Text = "Node Health Error Limit (per 100)"
    Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.ToolTip1.SetToolTip(Me.Label138, "Only applies to farms")

  End Sub

End Class
