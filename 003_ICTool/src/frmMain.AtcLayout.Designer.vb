Imports ICTool.CfgLogic

Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        '
        'cmdCleanIISTempFiles
        '
        Me.cmdCleanIISTempFiles.Name = "cmdCleanIISTempFiles"
        Me.cmdCleanIISTempFiles.Size = New System.Drawing.Size(153, 24)
        Me.cmdCleanIISTempFiles.TabIndex = 82
        Me.cmdCleanIISTempFiles.Text = "Prune IIS Temp Files Now"
        Me.cmdCleanIISTempFiles.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(192, 316)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(280, 25)
        Me.CheckBox8.TabIndex = 81
        Me.CheckBox8.Tag = "CleanIISTempFiles"
        Me.CheckBox8.Text = "Clean IIS Temp Files during Publish"
        Me.ToolTip1.SetToolTip(Me.CheckBox8, "When checked, the Microsoft IIS Temp Files are pruned during publish. ")
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(364, 101)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(223, 13)
        Me.Label135.TabIndex = 80
        Me.Label135.Text = "NOTE: Must be the same for all farm members"
        '
        'CfgiisSiteName
        '
        Me.CfgiisSiteName.Caption = "IIS Website ID"
        Me.CfgiisSiteName.LabelWidth = 136
        Me.CfgiisSiteName.Location = New System.Drawing.Point(49, 101)
        Me.CfgiisSiteName.Name = "CfgiisSiteName"
        Me.CfgiisSiteName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.CfgiisSiteName.Size = New System.Drawing.Size(305, 20)
        Me.CfgiisSiteName.StateMsg = Nothing
        Me.CfgiisSiteName.TabIndex = 79
        Me.CfgiisSiteName.Tag = "iisSiteName"
        Me.CfgiisSiteName.Tip = "Name of the IIS server on which sfPMS will run"
        Me.CfgiisSiteName.Value = "1"
        '
        'lblAppPoolState
        '
        Me.lblAppPoolState.AutoSize = True
        Me.lblAppPoolState.Location = New System.Drawing.Point(350, 203)
        Me.lblAppPoolState.Name = "lblAppPoolState"
        Me.lblAppPoolState.Size = New System.Drawing.Size(16, 13)
        Me.lblAppPoolState.TabIndex = 78
        Me.lblAppPoolState.Text = "..."
        '
        'lblAppPoolManagedInfo
        '
        Me.lblAppPoolManagedInfo.AutoSize = True
        Me.lblAppPoolManagedInfo.Location = New System.Drawing.Point(192, 226)
        Me.lblAppPoolManagedInfo.Name = "lblAppPoolManagedInfo"
        Me.lblAppPoolManagedInfo.Size = New System.Drawing.Size(16, 13)
        Me.lblAppPoolManagedInfo.TabIndex = 77
        Me.lblAppPoolManagedInfo.Text = "..."
        '
        'chk32BitMode
        '
        Me.chk32BitMode.AutoSize = True
        Me.chk32BitMode.Enabled = False
        Me.chk32BitMode.Location = New System.Drawing.Point(256, 226)
        Me.chk32BitMode.Name = "chk32BitMode"
        Me.chk32BitMode.Size = New System.Drawing.Size(43, 17)
        Me.chk32BitMode.TabIndex = 76
        Me.chk32BitMode.Text = "x32"
        Me.chk32BitMode.UseVisualStyleBackColor = True
        '
        'lblAppPoolInfo
        '
        Me.lblAppPoolInfo.AutoSize = True
        Me.lblAppPoolInfo.Location = New System.Drawing.Point(192, 249)
        Me.lblAppPoolInfo.Name = "lblAppPoolInfo"
        Me.lblAppPoolInfo.Size = New System.Drawing.Size(16, 13)
        Me.lblAppPoolInfo.TabIndex = 75
        Me.lblAppPoolInfo.Text = "..."
        '
        'ctiAppPoolName
        '
        Me.ctiAppPoolName.Caption = "Application Pool"
        Me.ctiAppPoolName.Enabled = False
        Me.ctiAppPoolName.LabelWidth = 136
        Me.ctiAppPoolName.Location = New System.Drawing.Point(49, 200)
        Me.ctiAppPoolName.Name = "ctiAppPoolName"
        Me.ctiAppPoolName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiAppPoolName.Size = New System.Drawing.Size(305, 20)
        Me.ctiAppPoolName.StateMsg = Nothing
        Me.ctiAppPoolName.TabIndex = 74
        Me.ctiAppPoolName.Tag = ""
        Me.ctiAppPoolName.Tip = "Name of the IIS Application Pool"
        Me.ctiAppPoolName.Value = "poolName"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(335, 280)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(370, 13)
        Me.Label95.TabIndex = 73
        Me.Label95.Text = "NOTE: Production systems must use 'FileSystem' - path is set in Members grid"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(31, 280)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(148, 13)
        Me.Label23.TabIndex = 72
        Me.Label23.Text = "Viewstate Management Mode"
        '
        'cboVSPDMode
        '
        Me.cboVSPDMode.FormattingEnabled = True
        Me.cboVSPDMode.Items.AddRange(New Object() {"Standard", "FileSystem"})
        Me.cboVSPDMode.Location = New System.Drawing.Point(195, 277)
        Me.cboVSPDMode.Name = "cboVSPDMode"
        Me.cboVSPDMode.Size = New System.Drawing.Size(121, 21)
        Me.cboVSPDMode.TabIndex = 71
        Me.cboVSPDMode.Tag = "VSPMode"
        Me.cboVSPDMode.Text = "FileSystem"
        Me.ToolTip1.SetToolTip(Me.cboVSPDMode, "Troublshooting only: Standard sends entire viewstate with page across wire")
        '
        'ctiMainIIS
        '
        Me.ctiMainIIS.Caption = "Default/Primary IIS"
        Me.ctiMainIIS.Enabled = False
        Me.ctiMainIIS.LabelWidth = 136
        Me.ctiMainIIS.Location = New System.Drawing.Point(49, 77)
        Me.ctiMainIIS.Name = "ctiMainIIS"
        Me.ctiMainIIS.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiMainIIS.Size = New System.Drawing.Size(305, 20)
        Me.ctiMainIIS.StateMsg = Nothing
        Me.ctiMainIIS.TabIndex = 70
        Me.ctiMainIIS.Tag = "HostServerName"
        Me.ctiMainIIS.Tip = "Name of the IIS server on which sfPMS will run"
        Me.ctiMainIIS.Value = "sfpmsIISservername"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(46, 25)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(528, 24)
        Me.Label25.TabIndex = 69
        Me.Label25.Text = "These values are set in the grid on the Members tab and IIS INETMGR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ctiAppRoot
        '
        Me.ctiAppRoot.Caption = "IIS Application"
        Me.ctiAppRoot.LabelWidth = 136
        Me.ctiAppRoot.Location = New System.Drawing.Point(49, 130)
        Me.ctiAppRoot.Name = "ctiAppRoot"
        Me.ctiAppRoot.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiAppRoot.Size = New System.Drawing.Size(472, 20)
        Me.ctiAppRoot.StateMsg = Nothing
        Me.ctiAppRoot.TabIndex = 29
        Me.ctiAppRoot.Tag = "sfPMSAppRoot"
        Me.ctiAppRoot.Tip = "sfPMS Application Name (IIS)"
        Me.ctiAppRoot.Value = "sfPMS"
        '
        'btnSelectIISApplication
        '
        Me.btnSelectIISApplication.Location = New System.Drawing.Point(525, 129)
        Me.btnSelectIISApplication.Name = "btnSelectIISApplication"
        Me.btnSelectIISApplication.Size = New System.Drawing.Size(24, 21)
        Me.btnSelectIISApplication.TabIndex = 41
        Me.btnSelectIISApplication.Text = "..."
        '
        'ctiWebConfigPath
        '
        Me.ctiWebConfigPath.Caption = "UNC Path to Web.Config"
        Me.ctiWebConfigPath.LabelWidth = 136
        Me.ctiWebConfigPath.Location = New System.Drawing.Point(49, 156)
        Me.ctiWebConfigPath.Name = "ctiWebConfigPath"
        Me.ctiWebConfigPath.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiWebConfigPath.Size = New System.Drawing.Size(472, 21)
        Me.ctiWebConfigPath.StateMsg = Nothing
        Me.ctiWebConfigPath.TabIndex = 27
        Me.ctiWebConfigPath.Tag = "WEBCONFIGPATH"
        Me.ctiWebConfigPath.Tip = "Path to WEB.CONFIG"
        Me.ctiWebConfigPath.Value = "\\$$HostServerName$$\C$\Bradenex\SiteRoot\AppRoot\"
        '
        'tpSQLRS
        '
        Me.tpSQLRS.Controls.Add(Me.cmdListRSItems)
        Me.tpSQLRS.Controls.Add(Me.Label36)
        Me.tpSQLRS.Controls.Add(Me.Label35)
        Me.tpSQLRS.Controls.Add(Me.NumericUpDown6)
        Me.tpSQLRS.Controls.Add(Me.Label32)
        Me.tpSQLRS.Controls.Add(Me.chkDisableRS)
        Me.tpSQLRS.Controls.Add(Me.cmdTestRSCredentials)
        Me.tpSQLRS.Controls.Add(Me.txtRSPW)
        Me.tpSQLRS.Controls.Add(Me.cmdRSUpload)
        Me.tpSQLRS.Controls.Add(Me.cmdRS)
        Me.tpSQLRS.Controls.Add(Me.CtiRSCompHdr)
        Me.tpSQLRS.Controls.Add(Me.cfgSQLROPW)
        Me.tpSQLRS.Controls.Add(Me.ctiRSBase)
        Me.tpSQLRS.Controls.Add(Me.ctiRSUser)
        Me.tpSQLRS.Location = New System.Drawing.Point(4, 22)
        Me.tpSQLRS.Name = "tpSQLRS"
        Me.tpSQLRS.Size = New System.Drawing.Size(1102, 538)
        Me.tpSQLRS.TabIndex = 9
        Me.tpSQLRS.Text = "SQL RS"
        Me.tpSQLRS.UseVisualStyleBackColor = True
        '
        'cmdListRSItems
        '
        Me.cmdListRSItems.Location = New System.Drawing.Point(574, 321)
        Me.cmdListRSItems.Name = "cmdListRSItems"
        Me.cmdListRSItems.Size = New System.Drawing.Size(96, 23)
        Me.cmdListRSItems.TabIndex = 51
        Me.cmdListRSItems.Text = "List Reports"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(220, 305)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(47, 13)
        Me.Label36.TabIndex = 50
        Me.Label36.Text = "seconds"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(58, 305)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(110, 13)
        Me.Label35.TabIndex = 49
        Me.Label35.Text = "Web Service Timeout"
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown6.Location = New System.Drawing.Point(174, 301)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown6.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(40, 22)
        Me.NumericUpDown6.TabIndex = 48
        Me.NumericUpDown6.Tag = "RSTimeoutWS"
        Me.ToolTip1.SetToolTip(Me.NumericUpDown6, "Time in seconds web service should wait for RS to return folder data")
        Me.NumericUpDown6.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label32
        '
        Me.Label32.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.Location = New System.Drawing.Point(8, 16)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(1103, 115)
        Me.Label32.TabIndex = 43
        Me.Label32.Text = resources.GetString("Label32.Text")
        '
        'chkDisableRS
        '
        Me.chkDisableRS.Location = New System.Drawing.Point(11, 132)
        Me.chkDisableRS.Name = "chkDisableRS"
        Me.chkDisableRS.Size = New System.Drawing.Size(433, 24)
        Me.chkDisableRS.TabIndex = 34
        Me.chkDisableRS.Tag = "DisableRS"
        Me.chkDisableRS.Text = "Disable integration with Microsoft SQL Server Reporting Services (SSRS) "
        '
        'cmdTestRSCredentials
        '
        Me.cmdTestRSCredentials.Location = New System.Drawing.Point(574, 188)
        Me.cmdTestRSCredentials.Name = "cmdTestRSCredentials"
        Me.cmdTestRSCredentials.Size = New System.Drawing.Size(96, 23)
        Me.cmdTestRSCredentials.TabIndex = 33
        Me.cmdTestRSCredentials.Text = "Test Credentials"
        '
        'txtRSPW
        '
        Me.txtRSPW.Location = New System.Drawing.Point(332, 188)
        Me.txtRSPW.Name = "txtRSPW"
        Me.txtRSPW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtRSPW.Size = New System.Drawing.Size(112, 20)
        Me.txtRSPW.TabIndex = 22
        Me.txtRSPW.Tag = "ReportServerPWD"
        Me.ToolTip1.SetToolTip(Me.txtRSPW, "The password")
        '
        'cmdRSUpload
        '
        Me.cmdRSUpload.Location = New System.Drawing.Point(574, 275)
        Me.cmdRSUpload.Name = "cmdRSUpload"
        Me.cmdRSUpload.Size = New System.Drawing.Size(96, 23)
        Me.cmdRSUpload.TabIndex = 31
        Me.cmdRSUpload.Text = "Upload Reports"
        '
        'cmdRS
        '
        Me.cmdRS.Location = New System.Drawing.Point(574, 217)
        Me.cmdRS.Name = "cmdRS"
        Me.cmdRS.Size = New System.Drawing.Size(96, 23)
        Me.cmdRS.TabIndex = 30
        Me.cmdRS.Text = "Configure RS"
        '
        'CtiRSCompHdr
        '
        Me.CtiRSCompHdr.Caption = "Report Header Text"
        Me.CtiRSCompHdr.LabelWidth = 136
        Me.CtiRSCompHdr.Location = New System.Drawing.Point(30, 275)
        Me.CtiRSCompHdr.Name = "CtiRSCompHdr"
        Me.CtiRSCompHdr.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.CtiRSCompHdr.Size = New System.Drawing.Size(440, 20)
        Me.CtiRSCompHdr.StateMsg = Nothing
        Me.CtiRSCompHdr.TabIndex = 42
        Me.CtiRSCompHdr.Tag = "RSCompanyHeader"
        Me.CtiRSCompHdr.Tip = "The text printed in the top left corner of reports"
        Me.CtiRSCompHdr.Value = "$$sfPMSAppRoot$$ Report"
        '
        'cfgSQLROPW
        '
        Me.cfgSQLROPW.Caption = "SQL ""BradenexRO"" Password"
        Me.cfgSQLROPW.LabelWidth = 156
        Me.cfgSQLROPW.Location = New System.Drawing.Point(11, 214)
        Me.cfgSQLROPW.Name = "cfgSQLROPW"
        Me.cfgSQLROPW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.cfgSQLROPW.Size = New System.Drawing.Size(315, 20)
        Me.cfgSQLROPW.StateMsg = Nothing
        Me.cfgSQLROPW.TabIndex = 41
        Me.cfgSQLROPW.Tag = "BradenexSQLROPW"
        Me.cfgSQLROPW.Tip = "The password for the SQL ""BradenexRO"" login -- set blank for automatic random pas" & _
            "swords"
        Me.cfgSQLROPW.Value = ""
        '
        'ctiRSBase
        '
        Me.ctiRSBase.Caption = "Base Folder"
        Me.ctiRSBase.LabelWidth = 136
        Me.ctiRSBase.Location = New System.Drawing.Point(30, 162)
        Me.ctiRSBase.Name = "ctiRSBase"
        Me.ctiRSBase.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiRSBase.Size = New System.Drawing.Size(440, 20)
        Me.ctiRSBase.StateMsg = Nothing
        Me.ctiRSBase.TabIndex = 20
        Me.ctiRSBase.Tag = "RSBaseFolder"
        Me.ctiRSBase.Tip = "The base folder for this application interface to report server"
        Me.ctiRSBase.Value = "Bradenex"
        '
        'ctiRSUser
        '
        Me.ctiRSUser.Caption = "SQL RS  User/Password"
        Me.ctiRSUser.LabelWidth = 136
        Me.ctiRSUser.Location = New System.Drawing.Point(30, 188)
        Me.ctiRSUser.Name = "ctiRSUser"
        Me.ctiRSUser.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiRSUser.Size = New System.Drawing.Size(296, 20)
        Me.ctiRSUser.StateMsg = Nothing
        Me.ctiRSUser.TabIndex = 21
        Me.ctiRSUser.Tag = "ReportServerUser"
        Me.ctiRSUser.Tip = "The credentials that sfPMS will use to communicate with Report Server"
        Me.ctiRSUser.Value = "domain\user"
        '
        'tpATC
        '
        Me.tpATC.Controls.Add(Me.cfgATCSvcName)
        Me.tpATC.Controls.Add(Me.Label101)
        Me.tpATC.Controls.Add(Me.ctiATCSiteName)
        Me.tpATC.Controls.Add(Me.chkATC2SiteViaSSL)
        Me.tpATC.Controls.Add(Me.lblPort2)
        Me.tpATC.Controls.Add(Me.tcATC)
        Me.tpATC.Controls.Add(Me.cmdATCService)
        Me.tpATC.Controls.Add(Me.Label21)
        Me.tpATC.Controls.Add(Me.NumericUpDown1)
        Me.tpATC.Controls.Add(Me.cmdATCMSI)
        Me.tpATC.Controls.Add(Me.chkDisableATC)
        Me.tpATC.Controls.Add(Me.ctiATC2SiteHostPath)
        Me.tpATC.Controls.Add(Me.chkATCAutoStart)
        Me.tpATC.Controls.Add(Me.ctiATCConfigPath)
        Me.tpATC.Location = New System.Drawing.Point(4, 22)
        Me.tpATC.Name = "tpATC"
        Me.tpATC.Size = New System.Drawing.Size(1102, 538)
        Me.tpATC.TabIndex = 4
        Me.tpATC.Text = "sfATC"
        Me.tpATC.UseVisualStyleBackColor = True
        '
        'cfgATCSvcName
        '
        Me.cfgATCSvcName.Caption = "Svc Name"
        Me.cfgATCSvcName.LabelWidth = 50
        Me.cfgATCSvcName.Location = New System.Drawing.Point(479, 61)
        Me.cfgATCSvcName.Name = "cfgATCSvcName"
        Me.cfgATCSvcName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.cfgATCSvcName.Size = New System.Drawing.Size(234, 21)
        Me.cfgATCSvcName.StateMsg = Nothing
        Me.cfgATCSvcName.TabIndex = 69
        Me.cfgATCSvcName.Tag = "ATCServiceName"
        Me.cfgATCSvcName.Tip = "Service Name (default is sfATC)"
        Me.cfgATCSvcName.Value = "SFATC"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(476, 32)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(159, 13)
        Me.Label101.TabIndex = 68
        Me.Label101.Text = "(server specified on Servers tab)"
        '
        'ctiATCSiteName
        '
        Me.ctiATCSiteName.Caption = "ATC Site Name"
        Me.ctiATCSiteName.LabelWidth = 136
        Me.ctiATCSiteName.Location = New System.Drawing.Point(32, 8)
        Me.ctiATCSiteName.Name = "ctiATCSiteName"
        Me.ctiATCSiteName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiATCSiteName.Size = New System.Drawing.Size(448, 20)
        Me.ctiATCSiteName.StateMsg = Nothing
        Me.ctiATCSiteName.TabIndex = 65
        Me.ctiATCSiteName.Tag = "sfATCSiteName"
        Me.ctiATCSiteName.Tip = "Site Name for ATC Queue commands"
        Me.ctiATCSiteName.Value = "$$HOSTNAME$$/$$sfPMSAppRoot$$"
        '
        'chkATC2SiteViaSSL
        '
        Me.chkATC2SiteViaSSL.Location = New System.Drawing.Point(501, 88)
        Me.chkATC2SiteViaSSL.Name = "chkATC2SiteViaSSL"
        Me.chkATC2SiteViaSSL.Size = New System.Drawing.Size(180, 19)
        Me.chkATC2SiteViaSSL.TabIndex = 64
        Me.chkATC2SiteViaSSL.Tag = "ATCUsesSSL2Site"
        Me.chkATC2SiteViaSSL.Text = "Site Requires SSL (https://)"
        Me.ToolTip1.SetToolTip(Me.chkATC2SiteViaSSL, "When checked, the site requires SSL (unchecked allows either)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'lblPort2
        '
        Me.lblPort2.Location = New System.Drawing.Point(248, 59)
        Me.lblPort2.Name = "lblPort2"
        Me.lblPort2.Size = New System.Drawing.Size(64, 16)
        Me.lblPort2.TabIndex = 41
        Me.lblPort2.Text = "&& 14492"
        '
        'tcATC
        '
        Me.tcATC.Controls.Add(Me.tpWeather)
        Me.tcATC.Controls.Add(Me.tpRoute)
        Me.tcATC.Controls.Add(Me.tpPOP)
        Me.tcATC.Controls.Add(Me.tpTextFind)
        Me.tcATC.Controls.Add(Me.tpATCAdvanced)
        Me.tcATC.Controls.Add(Me.tpFax)
        Me.tcATC.Location = New System.Drawing.Point(8, 127)
        Me.tcATC.Name = "tcATC"
        Me.tcATC.SelectedIndex = 0
        Me.tcATC.Size = New System.Drawing.Size(822, 342)
        Me.tcATC.TabIndex = 39
        Me.tcATC.Tag = ""
        Me.ToolTip1.SetToolTip(Me.tcATC, "Requires Send Route")
        '
        'tpWeather
        '
        Me.tpWeather.Controls.Add(Me.lblATCLogDays)
        Me.tpWeather.Controls.Add(Me.NumericUpDown13)
        Me.tpWeather.Controls.Add(Me.chkPublishUpdates)
        Me.tpWeather.Controls.Add(Me.chkATCPulls)
        Me.tpWeather.Controls.Add(Me.txtATCWorkStopAt)
        Me.tpWeather.Controls.Add(Me.txtATCWorkStartAt)
        Me.tpWeather.Controls.Add(Me.Label55)
        Me.tpWeather.Controls.Add(Me.Label56)
        Me.tpWeather.Controls.Add(Me.NumericUpDown14)
        Me.tpWeather.Controls.Add(Me.Label51)
        Me.tpWeather.Controls.Add(Me.Label52)
        Me.tpWeather.Controls.Add(Me.Label53)
        Me.tpWeather.Controls.Add(Me.Label54)
        Me.tpWeather.Controls.Add(Me.NumericUpDown11)
        Me.tpWeather.Controls.Add(Me.spnATCWorkStopAt)
        Me.tpWeather.Controls.Add(Me.spnATCWorkStartAt)
        Me.tpWeather.Controls.Add(Me.GroupBox4)
        Me.tpWeather.Controls.Add(Me.txtWeatherEvery)
        Me.tpWeather.Controls.Add(Me.txtWeatherStopAt)
        Me.tpWeather.Controls.Add(Me.txtWeatherStartAt)
        Me.tpWeather.Controls.Add(Me.Label41)
        Me.tpWeather.Controls.Add(Me.Label40)
        Me.tpWeather.Controls.Add(Me.Label39)
        Me.tpWeather.Controls.Add(Me.Label38)
        Me.tpWeather.Controls.Add(Me.spnWeatherEvery)
        Me.tpWeather.Controls.Add(Me.spnWeatherStopAt)
        Me.tpWeather.Controls.Add(Me.spnWeatherStartAt)
        Me.tpWeather.Controls.Add(Me.chkAlertNoti)
        Me.tpWeather.Controls.Add(Me.chkATCInbox)
        Me.tpWeather.Controls.Add(Me.CheckBox1)
        Me.tpWeather.Location = New System.Drawing.Point(4, 22)
        Me.tpWeather.Name = "tpWeather"
        Me.tpWeather.Size = New System.Drawing.Size(814, 316)
        Me.tpWeather.TabIndex = 0
        Me.tpWeather.Text = "Basic Tasks"
        Me.tpWeather.UseVisualStyleBackColor = True
        '
        'lblATCLogDays
        '
        Me.lblATCLogDays.AutoSize = True
        Me.lblATCLogDays.Location = New System.Drawing.Point(526, 256)
        Me.lblATCLogDays.Name = "lblATCLogDays"
        Me.lblATCLogDays.Size = New System.Drawing.Size(85, 13)
        Me.lblATCLogDays.TabIndex = 60
        Me.lblATCLogDays.Text = "Keep logs (days)"
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.Location = New System.Drawing.Point(622, 255)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {129, 0, 0, 0})
        Me.NumericUpDown13.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(46, 20)
        Me.NumericUpDown13.TabIndex = 59
        Me.NumericUpDown13.Tag = "ATCLOGDAYS"
        Me.NumericUpDown13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown13, "Number of days log files are keps")
        Me.NumericUpDown13.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'chkPublishUpdates
        '
        Me.chkPublishUpdates.Location = New System.Drawing.Point(114, 251)
        Me.chkPublishUpdates.Name = "chkPublishUpdates"
        Me.chkPublishUpdates.Size = New System.Drawing.Size(114, 24)
        Me.chkPublishUpdates.TabIndex = 58
        Me.chkPublishUpdates.Tag = "PublishUpdate.Enabled"
        Me.chkPublishUpdates.Text = "Publish Updates "
        '
        'chkATCPulls
        '
        Me.chkATCPulls.Location = New System.Drawing.Point(20, 251)
        Me.chkATCPulls.Name = "chkATCPulls"
        Me.chkATCPulls.Size = New System.Drawing.Size(114, 24)
        Me.chkATCPulls.TabIndex = 57
        Me.chkATCPulls.Tag = "PullUpdate.Enabled"
        Me.chkATCPulls.Text = "Pull Updates "
        '
        'txtATCWorkStopAt
        '
        Me.txtATCWorkStopAt.Location = New System.Drawing.Point(611, 104)
        Me.txtATCWorkStopAt.Name = "txtATCWorkStopAt"
        Me.txtATCWorkStopAt.Size = New System.Drawing.Size(37, 20)
        Me.txtATCWorkStopAt.TabIndex = 56
        Me.txtATCWorkStopAt.Tag = "INBOX.STOP"
        Me.txtATCWorkStopAt.Visible = False
        '
        'txtATCWorkStartAt
        '
        Me.txtATCWorkStartAt.Location = New System.Drawing.Point(489, 105)
        Me.txtATCWorkStartAt.Name = "txtATCWorkStartAt"
        Me.txtATCWorkStartAt.Size = New System.Drawing.Size(37, 20)
        Me.txtATCWorkStartAt.TabIndex = 55
        Me.txtATCWorkStartAt.Tag = "INBOX.START"
        Me.txtATCWorkStartAt.Visible = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(454, 51)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(43, 13)
        Me.Label55.TabIndex = 54
        Me.Label55.Text = "minutes"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(360, 51)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(36, 13)
        Me.Label56.TabIndex = 53
        Me.Label56.Text = " every"
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.Location = New System.Drawing.Point(399, 49)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown14.Minimum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(45, 20)
        Me.NumericUpDown14.TabIndex = 52
        Me.NumericUpDown14.Tag = "ALERTNOTI.INTERVAL"
        Me.NumericUpDown14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown14, "minutes between passes")
        Me.NumericUpDown14.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(454, 21)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(43, 13)
        Me.Label51.TabIndex = 51
        Me.Label51.Text = "minutes"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(360, 21)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(36, 13)
        Me.Label52.TabIndex = 50
        Me.Label52.Text = " every"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(256, 21)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(50, 13)
        Me.Label53.TabIndex = 49
        Me.Label53.Text = "until hour"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(150, 21)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(54, 13)
        Me.Label54.TabIndex = 48
        Me.Label54.Text = "From hour"
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Location = New System.Drawing.Point(399, 19)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown11.Minimum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(45, 20)
        Me.NumericUpDown11.TabIndex = 47
        Me.NumericUpDown11.Tag = "INBOX.INTERVAL"
        Me.NumericUpDown11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown11, "minutes between passes")
        Me.NumericUpDown11.Value = New Decimal(New Integer() {45, 0, 0, 0})
        '
        'spnATCWorkStopAt
        '
        Me.spnATCWorkStopAt.DecimalPlaces = 1
        Me.spnATCWorkStopAt.Enabled = False
        Me.spnATCWorkStopAt.Location = New System.Drawing.Point(306, 19)
        Me.spnATCWorkStopAt.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.spnATCWorkStopAt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnATCWorkStopAt.Name = "spnATCWorkStopAt"
        Me.spnATCWorkStopAt.Size = New System.Drawing.Size(52, 20)
        Me.spnATCWorkStopAt.TabIndex = 46
        Me.spnATCWorkStopAt.Tag = ""
        Me.spnATCWorkStopAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.spnATCWorkStopAt, "Hour at which weather gathering ends")
        Me.spnATCWorkStopAt.Value = New Decimal(New Integer() {218, 0, 0, 65536})
        '
        'spnATCWorkStartAt
        '
        Me.spnATCWorkStartAt.DecimalPlaces = 1
        Me.spnATCWorkStartAt.Enabled = False
        Me.spnATCWorkStartAt.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.spnATCWorkStartAt.Location = New System.Drawing.Point(204, 19)
        Me.spnATCWorkStartAt.Maximum = New Decimal(New Integer() {22, 0, 0, 0})
        Me.spnATCWorkStartAt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnATCWorkStartAt.Name = "spnATCWorkStartAt"
        Me.spnATCWorkStartAt.Size = New System.Drawing.Size(46, 20)
        Me.spnATCWorkStartAt.TabIndex = 45
        Me.spnATCWorkStartAt.Tag = ""
        Me.spnATCWorkStartAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.spnATCWorkStartAt, "Hour at which weather gathering starts")
        Me.spnATCWorkStartAt.Value = New Decimal(New Integer() {41, 0, 0, 65536})
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Controls.Add(Me.lbATCSites)
        Me.GroupBox4.Location = New System.Drawing.Point(20, 155)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(655, 90)
        Me.GroupBox4.TabIndex = 44
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Sites"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(10, 19)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(264, 13)
        Me.Label42.TabIndex = 42
        Me.Label42.Text = "This instance of sfATC is shared by the following Sites:"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(10, 62)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(183, 13)
        Me.Label43.TabIndex = 43
        Me.Label43.Text = "Double click for additional information"
        '
        'lbATCSites
        '
        Me.lbATCSites.FormattingEnabled = True
        Me.lbATCSites.Location = New System.Drawing.Point(290, 19)
        Me.lbATCSites.Name = "lbATCSites"
        Me.lbATCSites.Size = New System.Drawing.Size(359, 56)
        Me.lbATCSites.TabIndex = 41
        '
        'txtWeatherEvery
        '
        Me.txtWeatherEvery.Location = New System.Drawing.Point(406, 105)
        Me.txtWeatherEvery.Name = "txtWeatherEvery"
        Me.txtWeatherEvery.Size = New System.Drawing.Size(38, 20)
        Me.txtWeatherEvery.TabIndex = 40
        Me.txtWeatherEvery.Tag = "WEATHER.INTERVAL"
        Me.txtWeatherEvery.Visible = False
        '
        'txtWeatherStopAt
        '
        Me.txtWeatherStopAt.Location = New System.Drawing.Point(296, 105)
        Me.txtWeatherStopAt.Name = "txtWeatherStopAt"
        Me.txtWeatherStopAt.Size = New System.Drawing.Size(38, 20)
        Me.txtWeatherStopAt.TabIndex = 39
        Me.txtWeatherStopAt.Tag = "WEATHER.STOP"
        Me.txtWeatherStopAt.Visible = False
        '
        'txtWeatherStartAt
        '
        Me.txtWeatherStartAt.Location = New System.Drawing.Point(175, 106)
        Me.txtWeatherStartAt.Name = "txtWeatherStartAt"
        Me.txtWeatherStartAt.Size = New System.Drawing.Size(37, 20)
        Me.txtWeatherStartAt.TabIndex = 38
        Me.txtWeatherStartAt.Tag = "WEATHER.START"
        Me.txtWeatherStartAt.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(454, 81)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(33, 13)
        Me.Label41.TabIndex = 37
        Me.Label41.Text = "hours"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(360, 81)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(36, 13)
        Me.Label40.TabIndex = 36
        Me.Label40.Text = " every"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(256, 81)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(50, 13)
        Me.Label39.TabIndex = 35
        Me.Label39.Text = "until hour"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(150, 81)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(54, 13)
        Me.Label38.TabIndex = 34
        Me.Label38.Text = "From hour"
        '
        'spnWeatherEvery
        '
        Me.spnWeatherEvery.DecimalPlaces = 1
        Me.spnWeatherEvery.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.spnWeatherEvery.Location = New System.Drawing.Point(399, 79)
        Me.spnWeatherEvery.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.spnWeatherEvery.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnWeatherEvery.Name = "spnWeatherEvery"
        Me.spnWeatherEvery.Size = New System.Drawing.Size(45, 20)
        Me.spnWeatherEvery.TabIndex = 33
        Me.spnWeatherEvery.Tag = ""
        Me.spnWeatherEvery.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.spnWeatherEvery, "Hours between readings  ")
        Me.spnWeatherEvery.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'spnWeatherStopAt
        '
        Me.spnWeatherStopAt.DecimalPlaces = 1
        Me.spnWeatherStopAt.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.spnWeatherStopAt.Location = New System.Drawing.Point(306, 79)
        Me.spnWeatherStopAt.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.spnWeatherStopAt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnWeatherStopAt.Name = "spnWeatherStopAt"
        Me.spnWeatherStopAt.Size = New System.Drawing.Size(52, 20)
        Me.spnWeatherStopAt.TabIndex = 32
        Me.spnWeatherStopAt.Tag = ""
        Me.spnWeatherStopAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.spnWeatherStopAt, "Hour at which weather gathering ends")
        Me.spnWeatherStopAt.Value = New Decimal(New Integer() {19, 0, 0, 0})
        '
        'spnWeatherStartAt
        '
        Me.spnWeatherStartAt.DecimalPlaces = 2
        Me.spnWeatherStartAt.Increment = New Decimal(New Integer() {2, 0, 0, 131072})
        Me.spnWeatherStartAt.Location = New System.Drawing.Point(204, 79)
        Me.spnWeatherStartAt.Maximum = New Decimal(New Integer() {22, 0, 0, 0})
        Me.spnWeatherStartAt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnWeatherStartAt.Name = "spnWeatherStartAt"
        Me.spnWeatherStartAt.Size = New System.Drawing.Size(46, 20)
        Me.spnWeatherStartAt.TabIndex = 31
        Me.spnWeatherStartAt.Tag = ""
        Me.spnWeatherStartAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.spnWeatherStartAt, "Hour at which weather gathering starts")
        Me.spnWeatherStartAt.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'chkAlertNoti
        '
        Me.chkAlertNoti.Location = New System.Drawing.Point(20, 46)
        Me.chkAlertNoti.Name = "chkAlertNoti"
        Me.chkAlertNoti.Size = New System.Drawing.Size(338, 24)
        Me.chkAlertNoti.TabIndex = 1
        Me.chkAlertNoti.Tag = "AlertNoti.Enabled"
        Me.chkAlertNoti.Text = "Alerts, Events and  Notifications ( requires SMTP)"
        Me.ToolTip1.SetToolTip(Me.chkAlertNoti, "Events are necessary for ATC to talk to itself and requeue outbound emails; ")
        '
        'chkATCInbox
        '
        Me.chkATCInbox.Location = New System.Drawing.Point(20, 16)
        Me.chkATCInbox.Name = "chkATCInbox"
        Me.chkATCInbox.Size = New System.Drawing.Size(184, 24)
        Me.chkATCInbox.TabIndex = 0
        Me.chkATCInbox.Tag = "InBox.Enabled"
        Me.chkATCInbox.Text = "Automatic Workflow"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(20, 76)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(114, 24)
        Me.CheckBox1.TabIndex = 2
        Me.CheckBox1.Tag = "Weather.Enabled"
        Me.CheckBox1.Text = "Weather Log"
        '
        'tpRoute
        '
        Me.tpRoute.Controls.Add(Me.cmdDefaultFrom)
        Me.tpRoute.Controls.Add(Me.CfgTextItem5)
        Me.tpRoute.Controls.Add(Me.Label33)
        Me.tpRoute.Controls.Add(Me.chkFaxDynamicSender)
        Me.tpRoute.Controls.Add(Me.chkFaxAsPDF)
        Me.tpRoute.Controls.Add(Me.cboFaxServerType)
        Me.tpRoute.Controls.Add(Me.chkWord2PDF)
        Me.tpRoute.Controls.Add(Me.Label30)
        Me.tpRoute.Controls.Add(Me.Label26)
        Me.tpRoute.Controls.Add(Me.chkATCSend)
        Me.tpRoute.Controls.Add(Me.ctiFaxFileTypes)
        Me.tpRoute.Controls.Add(Me.CfgATCMailAddr)
        Me.tpRoute.Controls.Add(Me.CfgTextItem4)
        Me.tpRoute.Location = New System.Drawing.Point(4, 22)
        Me.tpRoute.Name = "tpRoute"
        Me.tpRoute.Size = New System.Drawing.Size(814, 316)
        Me.tpRoute.TabIndex = 2
        Me.tpRoute.Text = "Send Route"
        Me.tpRoute.UseVisualStyleBackColor = True
        '
        'cmdDefaultFrom
        '
        Me.cmdDefaultFrom.Location = New System.Drawing.Point(501, 55)
        Me.cmdDefaultFrom.Name = "cmdDefaultFrom"
        Me.cmdDefaultFrom.Size = New System.Drawing.Size(108, 24)
        Me.cmdDefaultFrom.TabIndex = 69
        Me.cmdDefaultFrom.Tag = "Default is on SMTP tab: Mail From "
        Me.cmdDefaultFrom.Text = "< -- Set To Default "
        '
        'CfgTextItem5
        '
        Me.CfgTextItem5.Caption = "Fax From"
        Me.CfgTextItem5.LabelWidth = 76
        Me.CfgTextItem5.Location = New System.Drawing.Point(46, 169)
        Me.CfgTextItem5.Name = "CfgTextItem5"
        Me.CfgTextItem5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.CfgTextItem5.Size = New System.Drawing.Size(449, 24)
        Me.CfgTextItem5.StateMsg = Nothing
        Me.CfgTextItem5.TabIndex = 52
        Me.CfgTextItem5.Tag = "FAX.FromEMail"
        Me.CfgTextItem5.Tip = "This is the email address from which outbound faxes will be sent; default is the " & _
            "same as outbound email routing"
        Me.CfgTextItem5.Value = "$$ATCMAILADDR$$"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(434, 195)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(222, 13)
        Me.Label33.TabIndex = 51
        Me.Label33.Text = "See Fax Setup tab for additional configuration"
        '
        'chkFaxDynamicSender
        '
        Me.chkFaxDynamicSender.Checked = True
        Me.chkFaxDynamicSender.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFaxDynamicSender.Location = New System.Drawing.Point(501, 169)
        Me.chkFaxDynamicSender.Name = "chkFaxDynamicSender"
        Me.chkFaxDynamicSender.Size = New System.Drawing.Size(120, 23)
        Me.chkFaxDynamicSender.TabIndex = 50
        Me.chkFaxDynamicSender.Tag = "FAX.DynamicSender"
        Me.chkFaxDynamicSender.Text = "Dynamic Sender"
        Me.ToolTip1.SetToolTip(Me.chkFaxDynamicSender, "Check to have sfATC use the designated ""from"" routee as the fax sender (requires " & _
                "email domain to match and may require additional fax server configuration)")
        '
        'chkFaxAsPDF
        '
        Me.chkFaxAsPDF.Checked = True
        Me.chkFaxAsPDF.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFaxAsPDF.Location = New System.Drawing.Point(501, 143)
        Me.chkFaxAsPDF.Name = "chkFaxAsPDF"
        Me.chkFaxAsPDF.Size = New System.Drawing.Size(100, 23)
        Me.chkFaxAsPDF.TabIndex = 49
        Me.chkFaxAsPDF.Tag = "FAX.UsePDF"
        Me.chkFaxAsPDF.Text = "as PDF"
        Me.ToolTip1.SetToolTip(Me.chkFaxAsPDF, "Check to have sfATC convert fax attachments to PDF before sending to the fax serv" & _
                "er")
        '
        'cboFaxServerType
        '
        Me.cboFaxServerType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFaxServerType.Items.AddRange(New Object() {"Castelle SMTP Gateway", "Generic SMTP Gateway", "None"})
        Me.cboFaxServerType.Location = New System.Drawing.Point(214, 90)
        Me.cboFaxServerType.Name = "cboFaxServerType"
        Me.cboFaxServerType.Size = New System.Drawing.Size(167, 21)
        Me.cboFaxServerType.Sorted = True
        Me.cboFaxServerType.TabIndex = 46
        Me.cboFaxServerType.Tag = "FAX.ServerType"
        '
        'chkWord2PDF
        '
        Me.chkWord2PDF.Checked = True
        Me.chkWord2PDF.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkWord2PDF.Location = New System.Drawing.Point(222, 12)
        Me.chkWord2PDF.Name = "chkWord2PDF"
        Me.chkWord2PDF.Size = New System.Drawing.Size(348, 24)
        Me.chkWord2PDF.TabIndex = 45
        Me.chkWord2PDF.Tag = "Word2PDF"
        Me.chkWord2PDF.Text = "Convert read only Word (.DOC) files to PDF"
        Me.ToolTip1.SetToolTip(Me.chkWord2PDF, "When word documents are emailed to non-collaborative users, they can first be con" & _
                "verted to PDF")
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(16, 39)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(391, 13)
        Me.Label30.TabIndex = 44
        Me.Label30.Text = "* Email requires SMTP;  If inbound email is configured, it will monitor this addr" & _
            "ess.  "
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(16, 93)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(190, 13)
        Me.Label26.TabIndex = 42
        Me.Label26.Text = "* FAX requires a supported FAX Server"
        '
        'chkATCSend
        '
        Me.chkATCSend.Checked = True
        Me.chkATCSend.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkATCSend.Location = New System.Drawing.Point(6, 12)
        Me.chkATCSend.Name = "chkATCSend"
        Me.chkATCSend.Size = New System.Drawing.Size(409, 24)
        Me.chkATCSend.TabIndex = 0
        Me.chkATCSend.Tag = "DRMAIL.Enabled"
        Me.chkATCSend.Text = "Send Email and Fax Routee messages"
        '
        'ctiFaxFileTypes
        '
        Me.ctiFaxFileTypes.Caption = "Faxable File Types"
        Me.ctiFaxFileTypes.LabelWidth = 105
        Me.ctiFaxFileTypes.Location = New System.Drawing.Point(20, 143)
        Me.ctiFaxFileTypes.Name = "ctiFaxFileTypes"
        Me.ctiFaxFileTypes.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiFaxFileTypes.Size = New System.Drawing.Size(424, 20)
        Me.ctiFaxFileTypes.StateMsg = Nothing
        Me.ctiFaxFileTypes.TabIndex = 48
        Me.ctiFaxFileTypes.Tag = "FAX.AttachFileTypes"
        Me.ctiFaxFileTypes.Tip = "List of file types separated by ; which can be includabled in outbound fax"
        Me.ctiFaxFileTypes.Value = "doc;pdf;txt"
        '
        'CfgATCMailAddr
        '
        Me.CfgATCMailAddr.Caption = "Email Address"
        Me.CfgATCMailAddr.LabelWidth = 76
        Me.CfgATCMailAddr.Location = New System.Drawing.Point(44, 55)
        Me.CfgATCMailAddr.Name = "CfgATCMailAddr"
        Me.CfgATCMailAddr.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.CfgATCMailAddr.Size = New System.Drawing.Size(447, 24)
        Me.CfgATCMailAddr.StateMsg = Nothing
        Me.CfgATCMailAddr.TabIndex = 1
        Me.CfgATCMailAddr.Tag = "ATCMAILADDR"
        Me.CfgATCMailAddr.Tip = "This is the address from which outbound emails will be sent and to which replies w" & _
            "ill be directed"
        Me.CfgATCMailAddr.Value = "sfatc@yourdomain.com"
        '
        'CfgTextItem4
        '
        Me.CfgTextItem4.Caption = "FAX Server"
        Me.CfgTextItem4.LabelWidth = 105
        Me.CfgTextItem4.Location = New System.Drawing.Point(20, 117)
        Me.CfgTextItem4.Name = "CfgTextItem4"
        Me.CfgTextItem4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.CfgTextItem4.Size = New System.Drawing.Size(424, 20)
        Me.CfgTextItem4.StateMsg = Nothing
        Me.CfgTextItem4.TabIndex = 2
        Me.CfgTextItem4.Tag = "FAX.Server"
        Me.CfgTextItem4.Tip = "Name of MS or Castelle Fax Server; EMail address of SMTP base" & _
            "d service"
        Me.CfgTextItem4.Value = "$$ATCHOST$$"
        '
        'tpPOP
        '
        Me.tpPOP.Controls.Add(Me.GroupBox11)
        Me.tpPOP.Controls.Add(Me.Label103)
        Me.tpPOP.Controls.Add(Me.cboWhiteList)
        Me.tpPOP.Controls.Add(Me.Label94)
        Me.tpPOP.Controls.Add(Me.cboPOPSSLMode)
        Me.tpPOP.Controls.Add(Me.Label93)
        Me.tpPOP.Controls.Add(Me.Label91)
        Me.tpPOP.Controls.Add(Me.ctiDispositionNoticesTo)
        Me.tpPOP.Controls.Add(Me.chkAllowReplyBodyLink)
        Me.tpPOP.Controls.Add(Me.TextBox1)
        Me.tpPOP.Controls.Add(Me.chkReadMail)
        Me.tpPOP.Controls.Add(Me.Label27)
        Me.tpPOP.Controls.Add(Me.NumericUpDown4)
        Me.tpPOP.Controls.Add(Me.CfgTextItem10)
        Me.tpPOP.Controls.Add(Me.CfgATCCatalogTo)
        Me.tpPOP.Controls.Add(Me.cfgATCPopHelpURL)
        Me.tpPOP.Controls.Add(Me.cfgPopServer)
        Me.tpPOP.Controls.Add(Me.CfgTextItem8)
        Me.tpPOP.Location = New System.Drawing.Point(4, 22)
        Me.tpPOP.Name = "tpPOP"
        Me.tpPOP.Padding = New System.Windows.Forms.Padding(3)
        Me.tpPOP.Size = New System.Drawing.Size(814, 316)
        Me.tpPOP.TabIndex = 3
        Me.tpPOP.Text = "Read Mail"
        Me.tpPOP.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.txtPopStopAt)
        Me.GroupBox11.Controls.Add(Me.Label129)
        Me.GroupBox11.Controls.Add(Me.txtPopStartAt)
        Me.GroupBox11.Controls.Add(Me.Label130)
        Me.GroupBox11.Controls.Add(Me.spnPopStopAtHour)
        Me.GroupBox11.Controls.Add(Me.spnPopStart)
        Me.GroupBox11.Controls.Add(Me.Label31)
        Me.GroupBox11.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox11.Location = New System.Drawing.Point(582, 98)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(210, 137)
        Me.GroupBox11.TabIndex = 60
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Start / Stop / Frequency"
        '
        'txtPopStopAt
        '
        Me.txtPopStopAt.Location = New System.Drawing.Point(146, 62)
        Me.txtPopStopAt.Name = "txtPopStopAt"
        Me.txtPopStopAt.Size = New System.Drawing.Size(38, 20)
        Me.txtPopStopAt.TabIndex = 62
        Me.txtPopStopAt.Tag = "POP.STOP"
        Me.txtPopStopAt.Visible = False
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(36, 62)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(50, 13)
        Me.Label129.TabIndex = 65
        Me.Label129.Text = "until hour"
        '
        'txtPopStartAt
        '
        Me.txtPopStartAt.Location = New System.Drawing.Point(146, 27)
        Me.txtPopStartAt.Name = "txtPopStartAt"
        Me.txtPopStartAt.Size = New System.Drawing.Size(38, 20)
        Me.txtPopStartAt.TabIndex = 61
        Me.txtPopStartAt.Tag = "POP.START"
        Me.txtPopStartAt.Visible = False
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(34, 30)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(54, 13)
        Me.Label130.TabIndex = 64
        Me.Label130.Text = "From hour"
        '
        'spnPopStopAtHour
        '
        Me.spnPopStopAtHour.DecimalPlaces = 1
        Me.spnPopStopAtHour.Enabled = False
        Me.spnPopStopAtHour.Location = New System.Drawing.Point(86, 60)
        Me.spnPopStopAtHour.Maximum = New Decimal(New Integer() {239, 0, 0, 65536})
        Me.spnPopStopAtHour.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnPopStopAtHour.Name = "spnPopStopAtHour"
        Me.spnPopStopAtHour.Size = New System.Drawing.Size(52, 20)
        Me.spnPopStopAtHour.TabIndex = 63
        Me.spnPopStopAtHour.Tag = ""
        Me.spnPopStopAtHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.spnPopStopAtHour, "Hour at which POP gathering ends")
        Me.spnPopStopAtHour.Value = New Decimal(New Integer() {238, 0, 0, 65536})
        '
        'spnPopStart
        '
        Me.spnPopStart.DecimalPlaces = 1
        Me.spnPopStart.Enabled = False
        Me.spnPopStart.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.spnPopStart.Location = New System.Drawing.Point(86, 28)
        Me.spnPopStart.Maximum = New Decimal(New Integer() {22, 0, 0, 0})
        Me.spnPopStart.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnPopStart.Name = "spnPopStart"
        Me.spnPopStart.Size = New System.Drawing.Size(54, 20)
        Me.spnPopStart.TabIndex = 62
        Me.spnPopStart.Tag = ""
        Me.spnPopStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.spnPopStart, "Hour at which POP processing starts")
        Me.spnPopStart.Value = New Decimal(New Integer() {41, 0, 0, 65536})
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(34, 95)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(52, 24)
        Me.Label31.TabIndex = 61
        Me.Label31.Tag = ""
        Me.Label31.Text = "Interval"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label31, "The interval, in minutes, between checks for inbound email")
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Location = New System.Drawing.Point(86, 99)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {960, 0, 0, 0})
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(54, 20)
        Me.NumericUpDown5.TabIndex = 60
        Me.NumericUpDown5.Tag = "ATCPOPINTVAL"
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown5, "Time interval for inbound mail check")
        Me.NumericUpDown5.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(164, 59)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(366, 25)
        Me.Label103.TabIndex = 55
        Me.Label103.Text = "NOTE: The user field is often in the form domain\uid"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboWhiteList
        '
        Me.cboWhiteList.FormattingEnabled = True
        Me.cboWhiteList.Items.AddRange(New Object() {"Accept all", "Reject all", "@Company Whitelist", "Individual Whitelist"})
        Me.cboWhiteList.Location = New System.Drawing.Point(164, 238)
        Me.cboWhiteList.Name = "cboWhiteList"
        Me.cboWhiteList.Size = New System.Drawing.Size(142, 21)
        Me.cboWhiteList.TabIndex = 54
        Me.cboWhiteList.Tag = "UnsolicitedInboundMode"
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(40, 238)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(112, 21)
        Me.Label94.TabIndex = 53
        Me.Label94.Tag = ""
        Me.Label94.Text = "Unsolicited Inbound"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label94, "Refers to emails that are received that are not replies to outbound routing messa" & _
                "ges and are not delivery status notifications (out of office, etc)")
        '
        'cboPOPSSLMode
        '
        Me.cboPOPSSLMode.DataSource = Me.ConfigControl
        Me.cboPOPSSLMode.DisplayMember = "POPSSLModes.Descript"
        Me.cboPOPSSLMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPOPSSLMode.Location = New System.Drawing.Point(592, 46)
        Me.cboPOPSSLMode.Name = "cboPOPSSLMode"
        Me.cboPOPSSLMode.Size = New System.Drawing.Size(77, 21)
        Me.cboPOPSSLMode.TabIndex = 52
        Me.cboPOPSSLMode.Tag = "ATCPopSSLMode"
        Me.cboPOPSSLMode.ValueMember = "POPSSLModes.Code"
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(550, 45)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(36, 21)
        Me.Label93.TabIndex = 51
        Me.Label93.Tag = ""
        Me.Label93.Text = "SSL"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label93, "The default of 110 is usually correct")
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(675, 10)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(134, 85)
        Me.Label91.TabIndex = 50
        Me.Label91.Text = "NOTE: POP client is SSL enabled; Port 110 supports TLS, Port 995 is the default f" & _
            "or POPS.  Custom combinations are possible."
        '
        'ctiDispositionNoticesTo
        '
        Me.ctiDispositionNoticesTo.Caption = "Disposition Notices To"
        Me.ctiDispositionNoticesTo.LabelWidth = 136
        Me.ctiDispositionNoticesTo.Location = New System.Drawing.Point(20, 211)
        Me.ctiDispositionNoticesTo.Name = "ctiDispositionNoticesTo"
        Me.ctiDispositionNoticesTo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiDispositionNoticesTo.Size = New System.Drawing.Size(448, 24)
        Me.ctiDispositionNoticesTo.StateMsg = Nothing
        Me.ctiDispositionNoticesTo.TabIndex = 49
        Me.ctiDispositionNoticesTo.Tag = "DispositionNoticesTo"
        Me.ctiDispositionNoticesTo.Tip = "Email address to receive information that can not be associated with a document"
        Me.ctiDispositionNoticesTo.Value = ""
        '
        'chkAllowReplyBodyLink
        '
        Me.chkAllowReplyBodyLink.Location = New System.Drawing.Point(164, 182)
        Me.chkAllowReplyBodyLink.Name = "chkAllowReplyBodyLink"
        Me.chkAllowReplyBodyLink.Size = New System.Drawing.Size(390, 24)
        Me.chkAllowReplyBodyLink.TabIndex = 48
        Me.chkAllowReplyBodyLink.Tag = "ATCReplyKeyBody"
        Me.chkAllowReplyBodyLink.Text = "Include keys for message reply processing in outbound text"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(398, 35)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.TextBox1.Size = New System.Drawing.Size(132, 20)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.Tag = "ATCPopPWD"
        Me.ToolTip1.SetToolTip(Me.TextBox1, "The password")
        '
        'chkReadMail
        '
        Me.chkReadMail.Location = New System.Drawing.Point(20, 6)
        Me.chkReadMail.Name = "chkReadMail"
        Me.chkReadMail.Size = New System.Drawing.Size(60, 24)
        Me.chkReadMail.TabIndex = 0
        Me.chkReadMail.Tag = "PRMAIL.Enabled"
        Me.chkReadMail.Text = "Read  "
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(550, 6)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(36, 24)
        Me.Label27.TabIndex = 45
        Me.Label27.Tag = ""
        Me.Label27.Text = "Port"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label27, "The default of 110 is usually correct")
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Location = New System.Drawing.Point(592, 10)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {64000, 0, 0, 0})
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(53, 20)
        Me.NumericUpDown4.TabIndex = 2
        Me.NumericUpDown4.Tag = "ATCPOPPort"
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown4, "IP Port for POP Services (default is 110)")
        Me.NumericUpDown4.Value = New Decimal(New Integer() {110, 0, 0, 0})
        '
        'CfgTextItem10
        '
        Me.CfgTextItem10.Caption = "EML Folder"
        Me.CfgTextItem10.LabelWidth = 136
        Me.CfgTextItem10.Location = New System.Drawing.Point(20, 158)
        Me.CfgTextItem10.Name = "CfgTextItem10"
        Me.CfgTextItem10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.CfgTextItem10.Size = New System.Drawing.Size(556, 24)
        Me.CfgTextItem10.StateMsg = Nothing
        Me.CfgTextItem10.TabIndex = 7
        Me.CfgTextItem10.Tag = "ATCCatalogEMLIntoFolder"
        Me.CfgTextItem10.Tip = "Path in Bradenex catalog where inbound EML files should be stored (empty to disabl" & _
            "e)"
        Me.CfgTextItem10.Value = "\InViaEmail\OriginalEML"
        '
        'CfgATCCatalogTo
        '
        Me.CfgATCCatalogTo.Caption = "Attachment Folder"
        Me.CfgATCCatalogTo.LabelWidth = 136
        Me.CfgATCCatalogTo.Location = New System.Drawing.Point(20, 128)
        Me.CfgATCCatalogTo.Name = "CfgATCCatalogTo"
        Me.CfgATCCatalogTo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.CfgATCCatalogTo.Size = New System.Drawing.Size(556, 24)
        Me.CfgATCCatalogTo.StateMsg = Nothing
        Me.CfgATCCatalogTo.TabIndex = 6
        Me.CfgATCCatalogTo.Tag = "ATCCatalogIntoFolder"
        Me.CfgATCCatalogTo.Tip = "Path in Bradenex catalog where inbound attachments should be stored"
        Me.CfgATCCatalogTo.Value = "\InViaEmail"
        '
        'cfgATCPopHelpURL
        '
        Me.cfgATCPopHelpURL.Caption = "Custom Help URL"
        Me.cfgATCPopHelpURL.LabelWidth = 136
        Me.cfgATCPopHelpURL.Location = New System.Drawing.Point(20, 98)
        Me.cfgATCPopHelpURL.Name = "cfgATCPopHelpURL"
        Me.cfgATCPopHelpURL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
    End Sub
End Class
