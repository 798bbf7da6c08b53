Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.VisualBasic.CompilerServices

Partial Class frmMain
    Inherits System.Windows.Forms.Form
    Implements IMainCFGForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.cfgATCPopHelpURL.Size = New System.Drawing.Size(556, 24)
        Me.cfgATCPopHelpURL.StateMsg = Nothing
        Me.cfgATCPopHelpURL.TabIndex = 5
        Me.cfgATCPopHelpURL.Tag = "ATCPopHelpLink"
        Me.cfgATCPopHelpURL.Tip = "A full URL to a help page to be provided on outbound email"
        Me.cfgATCPopHelpURL.Value = ""
        '
        'cfgPopServer
        '
        Me.cfgPopServer.Caption = "POP Server"
        Me.cfgPopServer.LabelWidth = 136
        Me.cfgPopServer.Location = New System.Drawing.Point(20, 6)
        Me.cfgPopServer.Name = "cfgPopServer"
        Me.cfgPopServer.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.cfgPopServer.Size = New System.Drawing.Size(534, 24)
        Me.cfgPopServer.StateMsg = Nothing
        Me.cfgPopServer.TabIndex = 1
        Me.cfgPopServer.Tag = "ATCPopServer"
        Me.cfgPopServer.Tip = "This is the address of the pop server"
        Me.cfgPopServer.Value = "$$MAIL.SmtpServer$$"
        '
        'CfgTextItem8
        '
        Me.CfgTextItem8.Caption = "POP User/Password"
        Me.CfgTextItem8.LabelWidth = 136
        Me.CfgTextItem8.Location = New System.Drawing.Point(20, 35)
        Me.CfgTextItem8.Name = "CfgTextItem8"
        Me.CfgTextItem8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.CfgTextItem8.Size = New System.Drawing.Size(372, 20)
        Me.CfgTextItem8.StateMsg = Nothing
        Me.CfgTextItem8.TabIndex = 3
        Me.CfgTextItem8.Tag = "ATCPopAcct"
        Me.CfgTextItem8.Tip = "The login POP account to read mail"
        Me.CfgTextItem8.Value = ""
        '
        'tpTextFind
        '
        Me.tpTextFind.Controls.Add(Me.Label123)
        Me.tpTextFind.Controls.Add(Me.LinkLabel1)
        Me.tpTextFind.Controls.Add(Me.lblOCRTypeList)
        Me.tpTextFind.Controls.Add(Me.CfgTextItem9)
        Me.tpTextFind.Controls.Add(Me.CheckBox2)
        Me.tpTextFind.Location = New System.Drawing.Point(4, 22)
        Me.tpTextFind.Name = "tpTextFind"
        Me.tpTextFind.Size = New System.Drawing.Size(814, 316)
        Me.tpTextFind.TabIndex = 1
        Me.tpTextFind.Text = "Text Extract"
        Me.tpTextFind.UseVisualStyleBackColor = True
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(40, 42)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(480, 13)
        Me.Label123.TabIndex = 41
        Me.Label123.Text = "NOTE: this feature requires Microsoft Office Document Imaging - A legacy componen" &
    "t of Office 2007"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(729, 42)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(83, 13)
        Me.LinkLabel1.TabIndex = 40
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "See KBA-01522"
        '
        'lblOCRTypeList
        '
        Me.lblOCRTypeList.AutoSize = True
        Me.lblOCRTypeList.Location = New System.Drawing.Point(161, 124)
        Me.lblOCRTypeList.Name = "lblOCRTypeList"
        Me.lblOCRTypeList.Size = New System.Drawing.Size(308, 13)
        Me.lblOCRTypeList.TabIndex = 39
        Me.lblOCRTypeList.Text = "Supported types include: TIF MDI PDF DOC XLS JPG GIF BMP"
        '
        'CfgTextItem9
        '
        Me.CfgTextItem9.Caption = "File Types"
        Me.CfgTextItem9.LabelWidth = 136
        Me.CfgTextItem9.Location = New System.Drawing.Point(20, 101)
        Me.CfgTextItem9.Name = "CfgTextItem9"
        Me.CfgTextItem9.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.CfgTextItem9.Size = New System.Drawing.Size(466, 20)
        Me.CfgTextItem9.StateMsg = Nothing
        Me.CfgTextItem9.TabIndex = 38
        Me.CfgTextItem9.Tag = "OCR.FileTypeList"
        Me.CfgTextItem9.Tip = "List of file types upon which to attempt text extraction or recognition"
        Me.CfgTextItem9.Value = "TIF;MDI;PDF;DOC;XLS"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(20, 15)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(671, 24)
        Me.CheckBox2.TabIndex = 37
        Me.CheckBox2.Tag = "MODIOCR.Enabled"
        Me.CheckBox2.Text = "Text Recognition within Cataloged files  "
        '
        'tpATCAdvanced
        '
        Me.tpATCAdvanced.Controls.Add(Me.Label117)
        Me.tpATCAdvanced.Controls.Add(Me.CfgTextItem12)
        Me.tpATCAdvanced.Controls.Add(Me.Label29)
        Me.tpATCAdvanced.Controls.Add(Me.Label28)
        Me.tpATCAdvanced.Controls.Add(Me.txtATCIP)
        Me.tpATCAdvanced.Controls.Add(Me.CfgTextItem11)
        Me.tpATCAdvanced.Location = New System.Drawing.Point(4, 22)
        Me.tpATCAdvanced.Name = "tpATCAdvanced"
        Me.tpATCAdvanced.Padding = New System.Windows.Forms.Padding(3)
        Me.tpATCAdvanced.Size = New System.Drawing.Size(814, 316)
        Me.tpATCAdvanced.TabIndex = 4
        Me.tpATCAdvanced.Text = "Target IP"
        Me.tpATCAdvanced.UseVisualStyleBackColor = True
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(185, 146)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(484, 46)
        Me.Label117.TabIndex = 69
        Me.Label117.Text = "If specified, SFPMS will ignore requests using ATC credentials unless they come fr" &
    "om this address.  Use * to disable this feature (not recommended)"
        '
        'CfgTextItem12
        '
        Me.CfgTextItem12.Caption = "Authorized WS Xmit IP"
        Me.CfgTextItem12.LabelWidth = 136
        Me.CfgTextItem12.Location = New System.Drawing.Point(38, 119)
        Me.CfgTextItem12.Name = "CfgTextItem12"
        Me.CfgTextItem12.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.CfgTextItem12.Size = New System.Drawing.Size(457, 24)
        Me.CfgTextItem12.StateMsg = Nothing
        Me.CfgTextItem12.TabIndex = 44
        Me.CfgTextItem12.Tag = "ATCRXFromAddr"
        Me.CfgTextItem12.Tip = "Internal IP address from which sfPMS Web Services will receive ATC traffic"
        Me.CfgTextItem12.Value = ""
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(68, 227)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(100, 24)
        Me.Label29.TabIndex = 43
        Me.Label29.Tag = ""
        Me.Label29.Text = "Resolved IP"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(20, 12)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(801, 74)
        Me.Label28.TabIndex = 42
        Me.Label28.Text = resources.GetString("Label28.Text")
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtATCIP
        '
        Me.txtATCIP.Location = New System.Drawing.Point(188, 230)
        Me.txtATCIP.Name = "txtATCIP"
        Me.txtATCIP.ReadOnly = True
        Me.txtATCIP.Size = New System.Drawing.Size(288, 20)
        Me.txtATCIP.TabIndex = 32
        Me.txtATCIP.Tag = ""
        Me.txtATCIP.Text = "ATC IP"
        Me.ToolTip1.SetToolTip(Me.txtATCIP, "Resolved IP of ATC host")
        '
        'CfgTextItem11
        '
        Me.CfgTextItem11.Caption = "Listen On IP"
        Me.CfgTextItem11.LabelWidth = 136
        Me.CfgTextItem11.Location = New System.Drawing.Point(38, 89)
        Me.CfgTextItem11.Name = "CfgTextItem11"
        Me.CfgTextItem11.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.CfgTextItem11.Size = New System.Drawing.Size(457, 24)
        Me.CfgTextItem11.StateMsg = Nothing
        Me.CfgTextItem11.TabIndex = 41
        Me.CfgTextItem11.Tag = "ATCIPADDR"
        Me.CfgTextItem11.Tip = "Internal IP address on which ATC Service should listen  "
        Me.CfgTextItem11.Value = ""
        '
        'tpFax
        '
        Me.tpFax.Controls.Add(Me.Label34)
        Me.tpFax.Controls.Add(Me.chkSmtpCover)
        Me.tpFax.Controls.Add(Me.chkFaxAutoDelete)
        Me.tpFax.Controls.Add(Me.ctiFaxCoverKeyPh)
        Me.tpFax.Controls.Add(Me.ctiFaxCoverKeyCn)
        Me.tpFax.Controls.Add(Me.ctiFaxCoverKeyC)
        Me.tpFax.Controls.Add(Me.ctiFaxPrefix)
        Me.tpFax.Controls.Add(Me.ctiFaxCover)
        Me.tpFax.Location = New System.Drawing.Point(4, 22)
        Me.tpFax.Name = "tpFax"
        Me.tpFax.Padding = New System.Windows.Forms.Padding(3)
        Me.tpFax.Size = New System.Drawing.Size(814, 316)
        Me.tpFax.TabIndex = 5
        Me.tpFax.Text = "Fax Setup"
        Me.tpFax.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 15)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(417, 13)
        Me.Label34.TabIndex = 55
        Me.Label34.Text = "These configuration options apply to outbound faxing if enabled on the Send Route " &
    "tab"
        '
        'chkSmtpCover
        '
        Me.chkSmtpCover.Checked = True
        Me.chkSmtpCover.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSmtpCover.Location = New System.Drawing.Point(20, 93)
        Me.chkSmtpCover.Name = "chkSmtpCover"
        Me.chkSmtpCover.Size = New System.Drawing.Size(208, 23)
        Me.chkSmtpCover.TabIndex = 50
        Me.chkSmtpCover.Tag = "FAX.SMTPCoverInfo"
        Me.chkSmtpCover.Text = "Enable Smart SMTP Cover Sheets"
        Me.ToolTip1.SetToolTip(Me.chkSmtpCover, "SMTP Only: enables use of extended addressing ")
        '
        'chkFaxAutoDelete
        '
        Me.chkFaxAutoDelete.Location = New System.Drawing.Point(436, 41)
        Me.chkFaxAutoDelete.Name = "chkFaxAutoDelete"
        Me.chkFaxAutoDelete.Size = New System.Drawing.Size(100, 23)
        Me.chkFaxAutoDelete.TabIndex = 49
        Me.chkFaxAutoDelete.Tag = "FAX.AutoDelete"
        Me.chkFaxAutoDelete.Text = "Auto Delete"
        Me.ToolTip1.SetToolTip(Me.chkFaxAutoDelete, "Castelle only: Use this option to have Castelle delete the outbound fax data after" &
        " processing")
        Me.chkFaxAutoDelete.Visible = False
        '
        'ctiFaxCoverKeyPh
        '
        Me.ctiFaxCoverKeyPh.Caption = "Recipient Voice Ph"
        Me.ctiFaxCoverKeyPh.LabelWidth = 105
        Me.ctiFaxCoverKeyPh.Location = New System.Drawing.Point(4, 174)
        Me.ctiFaxCoverKeyPh.Name = "ctiFaxCoverKeyPh"
        Me.ctiFaxCoverKeyPh.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiFaxCoverKeyPh.Size = New System.Drawing.Size(422, 20)
        Me.ctiFaxCoverKeyPh.StateMsg = Nothing
        Me.ctiFaxCoverKeyPh.TabIndex = 54
        Me.ctiFaxCoverKeyPh.Tag = "FAX.KyPH"
        Me.ctiFaxCoverKeyPh.Tip = "Recipient Voice phone as it should be encoded in the SMTP address  "
        Me.ctiFaxCoverKeyPh.Value = "{ph={0}}"
        '
        'ctiFaxCoverKeyCn
        '
        Me.ctiFaxCoverKeyCn.Caption = "Recipient Company"
        Me.ctiFaxCoverKeyCn.LabelWidth = 105
        Me.ctiFaxCoverKeyCn.Location = New System.Drawing.Point(4, 148)
        Me.ctiFaxCoverKeyCn.Name = "ctiFaxCoverKeyCn"
        Me.ctiFaxCoverKeyCn.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiFaxCoverKeyCn.Size = New System.Drawing.Size(422, 20)
        Me.ctiFaxCoverKeyCn.StateMsg = Nothing
        Me.ctiFaxCoverKeyCn.TabIndex = 53
        Me.ctiFaxCoverKeyCn.Tag = "FAX.KyCN"
        Me.ctiFaxCoverKeyCn.Tip = "Recipient Company Name as it should be encoded in the SMTP address  "
        Me.ctiFaxCoverKeyCn.Value = "{cn={0}}"
        '
        'ctiFaxCoverKeyC
        '
        Me.ctiFaxCoverKeyC.Caption = "Recipient Name"
        Me.ctiFaxCoverKeyC.LabelWidth = 105
        Me.ctiFaxCoverKeyC.Location = New System.Drawing.Point(4, 122)
        Me.ctiFaxCoverKeyC.Name = "ctiFaxCoverKeyC"
        Me.ctiFaxCoverKeyC.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiFaxCoverKeyC.Size = New System.Drawing.Size(422, 20)
        Me.ctiFaxCoverKeyC.StateMsg = Nothing
        Me.ctiFaxCoverKeyC.TabIndex = 52
        Me.ctiFaxCoverKeyC.Tag = "FAX.KyC"
        Me.ctiFaxCoverKeyC.Tip = "Recipient Name as it should be encoded in the SMTP address  "
        Me.ctiFaxCoverKeyC.Value = "{n={0}}"
        '
        'ctiFaxPrefix
        '
        Me.ctiFaxPrefix.Caption = "Dialing Prefix"
        Me.ctiFaxPrefix.LabelWidth = 105
        Me.ctiFaxPrefix.Location = New System.Drawing.Point(6, 67)
        Me.ctiFaxPrefix.Name = "ctiFaxPrefix"
        Me.ctiFaxPrefix.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiFaxPrefix.Size = New System.Drawing.Size(425, 20)
        Me.ctiFaxPrefix.StateMsg = Nothing
        Me.ctiFaxPrefix.TabIndex = 51
        Me.ctiFaxPrefix.Tag = "FAX.Prefix"
        Me.ctiFaxPrefix.Tip = "Prepended to dialing string transmitted to fax server"
        Me.ctiFaxPrefix.Value = "+1"
        '
        'ctiFaxCover
        '
        Me.ctiFaxCover.Caption = "Cover Sheet"
        Me.ctiFaxCover.LabelWidth = 105
        Me.ctiFaxCover.Location = New System.Drawing.Point(6, 41)
        Me.ctiFaxCover.Name = "ctiFaxCover"
        Me.ctiFaxCover.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiFaxCover.Size = New System.Drawing.Size(425, 20)
        Me.ctiFaxCover.StateMsg = Nothing
        Me.ctiFaxCover.TabIndex = 48
        Me.ctiFaxCover.Tag = "FAX.Cover"
        Me.ctiFaxCover.Tip = "Path to file on the FAX Server; Default path added if just a file name is specifi" &
    "ed)"
        Me.ctiFaxCover.Value = "generic.cov"
        '
        'cmdATCService
        '
        Me.cmdATCService.Location = New System.Drawing.Point(716, 58)
        Me.cmdATCService.Name = "cmdATCService"
        Me.cmdATCService.Size = New System.Drawing.Size(108, 24)
        Me.cmdATCService.TabIndex = 33
        Me.cmdATCService.Text = " Service"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(64, 55)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 24)
        Me.Label21.TabIndex = 31
        Me.Label21.Tag = ""
        Me.Label21.Text = "Service Port"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(176, 58)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {64000, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDown1.TabIndex = 30
        Me.NumericUpDown1.Tag = "ATCPORT"
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown1, "IP Port for ATC Services (default is 14991)")
        Me.NumericUpDown1.Value = New Decimal(New Integer() {14491, 0, 0, 0})
        '
        'cmdATCMSI
        '
        Me.cmdATCMSI.Location = New System.Drawing.Point(716, 29)
        Me.cmdATCMSI.Name = "cmdATCMSI"
        Me.cmdATCMSI.Size = New System.Drawing.Size(108, 23)
        Me.cmdATCMSI.TabIndex = 25
        Me.cmdATCMSI.Text = "Install sfATC"
        '
        'chkDisableATC
        '
        Me.chkDisableATC.Location = New System.Drawing.Point(501, 10)
        Me.chkDisableATC.Name = "chkDisableATC"
        Me.chkDisableATC.Size = New System.Drawing.Size(155, 18)
        Me.chkDisableATC.TabIndex = 43
        Me.chkDisableATC.Tag = "DisableATC"
        Me.chkDisableATC.Text = "Disable sfATC for this site"
        '
        'ctiATC2SiteHostPath
        '
        Me.ctiATC2SiteHostPath.Caption = "Local sfPMS http://  "
        Me.ctiATC2SiteHostPath.LabelWidth = 136
        Me.ctiATC2SiteHostPath.Location = New System.Drawing.Point(32, 84)
        Me.ctiATC2SiteHostPath.Name = "ctiATC2SiteHostPath"
        Me.ctiATC2SiteHostPath.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiATC2SiteHostPath.Size = New System.Drawing.Size(448, 23)
        Me.ctiATC2SiteHostPath.StateMsg = Nothing
        Me.ctiATC2SiteHostPath.TabIndex = 40
        Me.ctiATC2SiteHostPath.Tag = "INTRAHOSTNAME"
        Me.ctiATC2SiteHostPath.Tip = "Internal address by which sfATC should communicate with sfPMS (defaults to standa" &
    "rd host name)"
        Me.ctiATC2SiteHostPath.Value = "$$HOSTNAME$$"
        '
        'chkATCAutoStart
        '
        Me.chkATCAutoStart.Caption = "Auto Start Service "
        Me.chkATCAutoStart.checked = False
        Me.chkATCAutoStart.Location = New System.Drawing.Point(312, 58)
        Me.chkATCAutoStart.Name = "chkATCAutoStart"
        Me.chkATCAutoStart.ServiceName = "sfATC"
        Me.chkATCAutoStart.Size = New System.Drawing.Size(144, 24)
        Me.chkATCAutoStart.TabIndex = 35
        Me.chkATCAutoStart.Tip = ""
        '
        'ctiATCConfigPath
        '
        Me.ctiATCConfigPath.Caption = "Path to TaskConfig.XML"
        Me.ctiATCConfigPath.LabelWidth = 136
        Me.ctiATCConfigPath.Location = New System.Drawing.Point(32, 32)
        Me.ctiATCConfigPath.Name = "ctiATCConfigPath"
        Me.ctiATCConfigPath.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiATCConfigPath.Size = New System.Drawing.Size(448, 20)
        Me.ctiATCConfigPath.StateMsg = Nothing
        Me.ctiATCConfigPath.TabIndex = 24
        Me.ctiATCConfigPath.Tag = "ATCCONFIGPATH"
        Me.ctiATCConfigPath.Tip = "Path to TaskConfig.XML"
        Me.ctiATCConfigPath.Value = ""
        '
        'tpjVue
        '
        Me.tpjVue.Controls.Add(Me.chkDisableJVue)
        Me.tpjVue.Controls.Add(Me.ctijVueHost)
        Me.tpjVue.Controls.Add(Me.ctijVue)
        Me.tpjVue.Controls.Add(Me.chkJVueRequiresSSL)
        Me.tpjVue.Controls.Add(Me.cmdInstallJVUE)
        Me.tpjVue.Controls.Add(Me.cmdToSMTP)
        Me.tpjVue.Controls.Add(Me.Label19)
        Me.tpjVue.Controls.Add(Me.CfgTextItem3)
        Me.tpjVue.Controls.Add(Me.chkJVueAutoStart)
        Me.tpjVue.Location = New System.Drawing.Point(4, 22)
        Me.tpjVue.Name = "tpjVue"
        Me.tpjVue.Size = New System.Drawing.Size(1102, 538)
        Me.tpjVue.TabIndex = 3
        Me.tpjVue.Text = "jVue"
        Me.tpjVue.UseVisualStyleBackColor = True
        '
        'chkDisableJVue
        '
        Me.chkDisableJVue.Checked = True
        Me.chkDisableJVue.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDisableJVue.Location = New System.Drawing.Point(515, 55)
        Me.chkDisableJVue.Name = "chkDisableJVue"
        Me.chkDisableJVue.Size = New System.Drawing.Size(156, 18)
        Me.chkDisableJVue.TabIndex = 67
        Me.chkDisableJVue.Tag = "DisableJVUE"
        Me.chkDisableJVue.Text = "Disable jVue for this site"
        '
        'ctijVueHost
        '
        Me.ctijVueHost.Caption = "http://  "
        Me.ctijVueHost.LabelWidth = 64
        Me.ctijVueHost.Location = New System.Drawing.Point(80, 79)
        Me.ctijVueHost.Name = "ctijVueHost"
        Me.ctijVueHost.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctijVueHost.Size = New System.Drawing.Size(366, 20)
        Me.ctijVueHost.StateMsg = Nothing
        Me.ctijVueHost.TabIndex = 66
        Me.ctijVueHost.Tag = "JVUEHOST"
        Me.ctijVueHost.Tip = "Name of the server on which jVue will run"
        Me.ctijVueHost.Value = "jVueServerName"
        '
        'ctijVue
        '
        Me.ctijVue.Caption = "jVue Server:"
        Me.ctijVue.LabelWidth = 136
        Me.ctijVue.Location = New System.Drawing.Point(8, 53)
        Me.ctijVue.Name = "ctijVue"
        Me.ctijVue.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctijVue.Size = New System.Drawing.Size(438, 20)
        Me.ctijVue.StateMsg = Nothing
        Me.ctijVue.TabIndex = 65
        Me.ctijVue.Tag = "JVUEHostServerName"
        Me.ctijVue.Tip = "Name of the server on which jVue will run"
        Me.ctijVue.Value = "JVUEHostServerName"
        '
        'chkJVueRequiresSSL
        '
        Me.chkJVueRequiresSSL.Location = New System.Drawing.Point(150, 135)
        Me.chkJVueRequiresSSL.Name = "chkJVueRequiresSSL"
        Me.chkJVueRequiresSSL.Size = New System.Drawing.Size(304, 22)
        Me.chkJVueRequiresSSL.TabIndex = 64
        Me.chkJVueRequiresSSL.Tag = "jVueUsesSSL"
        Me.chkJVueRequiresSSL.Text = "Site Requires SSL (https://)"
        Me.ToolTip1.SetToolTip(Me.chkJVueRequiresSSL, "When checked, the site requires SSL (unchecked allows either)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'cmdInstallJVUE
        '
        Me.cmdInstallJVUE.Location = New System.Drawing.Point(31, 244)
        Me.cmdInstallJVUE.Name = "cmdInstallJVUE"
        Me.cmdInstallJVUE.Size = New System.Drawing.Size(75, 23)
        Me.cmdInstallJVUE.TabIndex = 26
        Me.cmdInstallJVUE.Text = "Install Now"
        Me.cmdInstallJVUE.Visible = False
        '
        'cmdToSMTP
        '
        Me.cmdToSMTP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdToSMTP.Location = New System.Drawing.Point(1045, 537)
        Me.cmdToSMTP.Name = "cmdToSMTP"
        Me.cmdToSMTP.Size = New System.Drawing.Size(74, 21)
        Me.cmdToSMTP.TabIndex = 24
        Me.cmdToSMTP.Text = "Next >>"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(24, 24)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(516, 13)
        Me.Label19.TabIndex = 23
        Me.Label19.Text = "Bradenex can integrate with Oracle AutoVue (jVue) up to version 20.1.1.  AutoVue " &
    "must be installed separately."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CfgTextItem3
        '
        Me.CfgTextItem3.Caption = "Link"
        Me.CfgTextItem3.LabelWidth = 100
        Me.CfgTextItem3.Location = New System.Drawing.Point(44, 174)
        Me.CfgTextItem3.Name = "CfgTextItem3"
        Me.CfgTextItem3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.CfgTextItem3.Size = New System.Drawing.Size(568, 20)
        Me.CfgTextItem3.StateMsg = Nothing
        Me.CfgTextItem3.TabIndex = 37
        Me.CfgTextItem3.Tag = "JVUELINK"
        Me.CfgTextItem3.Tip = "URI List for connecting to jVue Service"
        Me.CfgTextItem3.Value = "socket://$$JVUEHOST$$:5099;http://$$JVUEHOST$$/servlet/VueServletIsapi.dll"
        '
        'chkJVueAutoStart
        '
        Me.chkJVueAutoStart.Caption = "Auto Start Service "
        Me.chkJVueAutoStart.checked = False
        Me.chkJVueAutoStart.Location = New System.Drawing.Point(141, 105)
        Me.chkJVueAutoStart.Name = "chkJVueAutoStart"
        Me.chkJVueAutoStart.ServiceName = "jVue"
        Me.chkJVueAutoStart.Size = New System.Drawing.Size(160, 24)
        Me.chkJVueAutoStart.TabIndex = 36
        Me.chkJVueAutoStart.Tip = ""
        '
        'tpSMTP
        '
        Me.tpSMTP.Controls.Add(Me.Label102)
        Me.tpSMTP.Controls.Add(Me.Label97)
        Me.tpSMTP.Controls.Add(Me.Label92)
        Me.tpSMTP.Controls.Add(Me.Label90)
        Me.tpSMTP.Controls.Add(Me.txtSMTPPWD)
        Me.tpSMTP.Controls.Add(Me.ctsSMTPUI)
        Me.tpSMTP.Controls.Add(Me.Label89)
        Me.tpSMTP.Controls.Add(Me.Label88)
        Me.tpSMTP.Controls.Add(Me.chkSMTPTLS)
        Me.tpSMTP.Controls.Add(Me.Label87)
        Me.tpSMTP.Controls.Add(Me.spnSMTPPort)
        Me.tpSMTP.Controls.Add(Me.ctiSMPT)
        Me.tpSMTP.Controls.Add(Me.Label57)
        Me.tpSMTP.Controls.Add(Me.NumericUpDown15)
        Me.tpSMTP.Controls.Add(Me.cmdTestMail)
        Me.tpSMTP.Controls.Add(Me.Label2)
        Me.tpSMTP.Controls.Add(Me.cmdToFinish)
        Me.tpSMTP.Controls.Add(Me.spnMaxMailKB)
        Me.tpSMTP.Controls.Add(Me.ctiMailAttach)
        Me.tpSMTP.Controls.Add(Me.ctiMailErrors)
        Me.tpSMTP.Controls.Add(Me.ctiMailFrom)
        Me.tpSMTP.Location = New System.Drawing.Point(4, 22)
        Me.tpSMTP.Name = "tpSMTP"
        Me.tpSMTP.Size = New System.Drawing.Size(1102, 538)
        Me.tpSMTP.TabIndex = 6
        Me.tpSMTP.Text = "SMTP"
        Me.tpSMTP.UseVisualStyleBackColor = True
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(171, 144)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(558, 15)
        Me.Label102.TabIndex = 49
        Me.Label102.Text = "NOTE: For Exchange servers, domain\ is usually omitted here"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(296, 318)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(273, 23)
        Me.Label97.TabIndex = 48
        Me.Label97.Text = "<-- In v4.2 and later, see RouteConfig | MaxSendKB"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(410, 101)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(61, 23)
        Me.Label92.TabIndex = 47
        Me.Label92.Text = "Password"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(171, 125)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(673, 23)
        Me.Label90.TabIndex = 46
        Me.Label90.Text = "NOTE: Use DEFAULT for integrated domain credentials - additional configuration of" &
    " the IIS application pool identity is then required"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSMTPPWD
        '
        Me.txtSMTPPWD.Location = New System.Drawing.Point(476, 103)
        Me.txtSMTPPWD.Name = "txtSMTPPWD"
        Me.txtSMTPPWD.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtSMTPPWD.Size = New System.Drawing.Size(112, 20)
        Me.txtSMTPPWD.TabIndex = 45
        Me.txtSMTPPWD.Tag = "MAIL.SmtpPWD"
        Me.ToolTip1.SetToolTip(Me.txtSMTPPWD, "The password")
        '
        'ctsSMTPUI
        '
        Me.ctsSMTPUI.Caption = "SMTP User"
        Me.ctsSMTPUI.LabelWidth = 136
        Me.ctsSMTPUI.Location = New System.Drawing.Point(8, 103)
        Me.ctsSMTPUI.Name = "ctsSMTPUI"
        Me.ctsSMTPUI.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctsSMTPUI.Size = New System.Drawing.Size(398, 20)
        Me.ctsSMTPUI.StateMsg = Nothing
        Me.ctsSMTPUI.TabIndex = 44
        Me.ctsSMTPUI.Tag = "MAIL.SmtpUID"
        Me.ctsSMTPUI.Tip = "The login account to send mail (must agree with server email address)"
        Me.ctsSMTPUI.Value = ""
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(171, 77)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(465, 23)
        Me.Label89.TabIndex = 43
        Me.Label89.Text = "NOTE: The Microsoft.NET SMTP client does not currently support SMTPS (default Port" &
    " 465)"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(16, 269)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(272, 23)
        Me.Label88.TabIndex = 42
        Me.Label88.Text = "In v4.2 and later, these values are set using RULES"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSMTPTLS
        '
        Me.chkSMTPTLS.Location = New System.Drawing.Point(152, 61)
        Me.chkSMTPTLS.Name = "chkSMTPTLS"
        Me.chkSMTPTLS.Size = New System.Drawing.Size(394, 24)
        Me.chkSMTPTLS.TabIndex = 41
        Me.chkSMTPTLS.Tag = "MAIL.SmtpTLS"
        Me.chkSMTPTLS.Text = "Use SMTP with TLS ( IETF RFC 3207 ) - Common Ports: 25 and 587"
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(434, 32)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(36, 23)
        Me.Label87.TabIndex = 40
        Me.Label87.Text = "Port"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'spnSMTPPort
        '
        Me.spnSMTPPort.Location = New System.Drawing.Point(476, 35)
        Me.spnSMTPPort.Maximum = New Decimal(New Integer() {64000, 0, 0, 0})
        Me.spnSMTPPort.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnSMTPPort.Name = "spnSMTPPort"
        Me.spnSMTPPort.Size = New System.Drawing.Size(53, 20)
        Me.spnSMTPPort.TabIndex = 39
        Me.spnSMTPPort.Tag = "MAIL.SmtpServerPort"
        Me.spnSMTPPort.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.spnSMTPPort, "IP Port for POP Services (default is 110)")
        Me.spnSMTPPort.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'ctiSMPT
        '
        Me.ctiSMPT.Caption = "SMTP Server"
        Me.ctiSMPT.LabelWidth = 136
        Me.ctiSMPT.Location = New System.Drawing.Point(8, 35)
        Me.ctiSMPT.Name = "ctiSMPT"
        Me.ctiSMPT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiSMPT.Size = New System.Drawing.Size(398, 20)
        Me.ctiSMPT.StateMsg = Nothing
        Me.ctiSMPT.TabIndex = 38
        Me.ctiSMPT.Tag = "MAIL.SmtpServer"
        Me.ctiSMPT.Tip = "Name (or IP) of the server on which SMTP is available"
        Me.ctiSMPT.Value = "smtpServerName"
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(16, 235)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(136, 23)
        Me.Label57.TabIndex = 37
        Me.Label57.Text = "Max attachments per "
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.Location = New System.Drawing.Point(152, 238)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown15.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(53, 20)
        Me.NumericUpDown15.TabIndex = 36
        Me.NumericUpDown15.Tag = "MAIL.MaxAttachFileCount"
        Me.NumericUpDown15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown15, "Maximum number of attachments in a single message (before chunking)")
        Me.NumericUpDown15.Value = New Decimal(New Integer() {9, 0, 0, 0})
        '
        'cmdTestMail
        '
        Me.cmdTestMail.Location = New System.Drawing.Point(756, 151)
        Me.cmdTestMail.Name = "cmdTestMail"
        Me.cmdTestMail.Size = New System.Drawing.Size(75, 23)
        Me.cmdTestMail.TabIndex = 35
        Me.cmdTestMail.Text = "Test Email"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 318)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 23)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Max Attachable File (KB)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdToFinish
        '
        Me.cmdToFinish.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdToFinish.Location = New System.Drawing.Point(1031, 542)
        Me.cmdToFinish.Name = "cmdToFinish"
        Me.cmdToFinish.Size = New System.Drawing.Size(74, 22)
        Me.cmdToFinish.TabIndex = 30
        Me.cmdToFinish.Text = "Next >>"
        '
        'spnMaxMailKB
        '
        Me.spnMaxMailKB.Increment = New Decimal(New Integer() {64, 0, 0, 0})
        Me.spnMaxMailKB.Location = New System.Drawing.Point(152, 321)
        Me.spnMaxMailKB.Maximum = New Decimal(New Integer() {819200, 0, 0, 0})
        Me.spnMaxMailKB.Name = "spnMaxMailKB"
        Me.spnMaxMailKB.ReadOnly = True
        Me.spnMaxMailKB.Size = New System.Drawing.Size(120, 20)
        Me.spnMaxMailKB.TabIndex = 29
        Me.spnMaxMailKB.Tag = "MAIL.MaxAttachFileSizeKB"
        Me.spnMaxMailKB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.spnMaxMailKB.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.spnMaxMailKB, "Maximum attachment file size in KB")
        Me.spnMaxMailKB.Value = New Decimal(New Integer() {8192, 0, 0, 0})
        '
        'ctiMailAttach
        '
        Me.ctiMailAttach.Caption = "Default Attachable"
        Me.ctiMailAttach.LabelWidth = 136
        Me.ctiMailAttach.Location = New System.Drawing.Point(8, 295)
        Me.ctiMailAttach.Name = "ctiMailAttach"
        Me.ctiMailAttach.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiMailAttach.Size = New System.Drawing.Size(466, 20)
        Me.ctiMailAttach.StateMsg = Nothing
        Me.ctiMailAttach.TabIndex = 33
        Me.ctiMailAttach.Tag = "MAIL.AttachFileTypes"
        Me.ctiMailAttach.Tip = "List of file types separated by ; which defaul to includable in outbound email"
        Me.ctiMailAttach.Value = "doc;docx;xls;xlsx;xlsm;jpg;pdf;ppt;pptx;tif;txt"
        '
        'ctiMailErrors
        '
        Me.ctiMailErrors.Caption = "Errors To"
        Me.ctiMailErrors.LabelWidth = 136
        Me.ctiMailErrors.Location = New System.Drawing.Point(8, 212)
        Me.ctiMailErrors.Name = "ctiMailErrors"
        Me.ctiMailErrors.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiMailErrors.Size = New System.Drawing.Size(466, 20)
        Me.ctiMailErrors.StateMsg = Nothing
        Me.ctiMailErrors.TabIndex = 32
        Me.ctiMailErrors.Tag = "MAIL.ErrorsTo"
        Me.ctiMailErrors.Tip = "Errors detected by sfPMS will be reported to this address"
        Me.ctiMailErrors.Value = "assertion@vendor.example"
        '
        'ctiMailFrom
        '
        Me.ctiMailFrom.Caption = "Mail From"
        Me.ctiMailFrom.LabelWidth = 136
        Me.ctiMailFrom.Location = New System.Drawing.Point(8, 180)
        Me.ctiMailFrom.Name = "ctiMailFrom"
        Me.ctiMailFrom.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiMailFrom.Size = New System.Drawing.Size(466, 20)
        Me.ctiMailFrom.StateMsg = Nothing
        Me.ctiMailFrom.TabIndex = 31
        Me.ctiMailFrom.Tag = "MAIL.From"
        Me.ctiMailFrom.Tip = "Mail sent by sfPMS will be from this address"
        Me.ctiMailFrom.Value = "sfPMS@YourDomain.com"
        '
        'tpFinish
        '
        Me.tpFinish.Controls.Add(Me.cmdCheckUsers)
        Me.tpFinish.Controls.Add(Me.chkApplyXTSPackage)
        Me.tpFinish.Controls.Add(Me.cmdTakeOffline)
        Me.tpFinish.Controls.Add(Me.lblCurrentSite)
        Me.tpFinish.Controls.Add(Me.chkWarmup)
        Me.tpFinish.Controls.Add(Me.cmdWarmup)
        Me.tpFinish.Controls.Add(Me.chkDiscardAllStateData)
        Me.tpFinish.Controls.Add(Me.chkTakeOffline)
        Me.tpFinish.Controls.Add(Me.chkBringSiteOnline)
        Me.tpFinish.Controls.Add(Me.chkRedefineFTX)
        Me.tpFinish.Controls.Add(Me.cmdOpen)
        Me.tpFinish.Controls.Add(Me.chkUpdRS)
        Me.tpFinish.Controls.Add(Me.chkWEBConfig)
        Me.tpFinish.Controls.Add(Me.chkConfigureWebApp)
        Me.tpFinish.Controls.Add(Me.chkUpdsfATC)
        Me.tpFinish.Controls.Add(Me.chkApplySolomonPackage)
        Me.tpFinish.Controls.Add(Me.chkApplySFPackage)
        Me.tpFinish.Controls.Add(Me.chkUpdSolomon)
        Me.tpFinish.Controls.Add(Me.chkUpdsfPMS)
        Me.tpFinish.Controls.Add(Me.cmdUpdate)
        Me.tpFinish.Controls.Add(Me.Label3)
        Me.tpFinish.Location = New System.Drawing.Point(4, 22)
        Me.tpFinish.Name = "tpFinish"
        Me.tpFinish.Size = New System.Drawing.Size(1102, 538)
        Me.tpFinish.TabIndex = 7
        Me.tpFinish.Text = "Finish"
        Me.tpFinish.UseVisualStyleBackColor = True
        '
        'cmdCheckUsers
        '
        Me.cmdCheckUsers.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCheckUsers.Location = New System.Drawing.Point(963, 285)
        Me.cmdCheckUsers.Name = "cmdCheckUsers"
        Me.cmdCheckUsers.Size = New System.Drawing.Size(125, 23)
        Me.cmdCheckUsers.TabIndex = 21
        Me.cmdCheckUsers.Text = "Check Users"
        '
        'chkApplyXTSPackage
        '
        Me.chkApplyXTSPackage.Enabled = False
        Me.chkApplyXTSPackage.Location = New System.Drawing.Point(64, 108)
        Me.chkApplyXTSPackage.Name = "chkApplyXTSPackage"
        Me.chkApplyXTSPackage.Size = New System.Drawing.Size(222, 24)
        Me.chkApplyXTSPackage.TabIndex = 20
        Me.chkApplyXTSPackage.Text = "Apply XTS Integration Package"
        '
        'cmdTakeOffline
        '
        Me.cmdTakeOffline.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdTakeOffline.Enabled = False
        Me.cmdTakeOffline.Location = New System.Drawing.Point(963, 51)
        Me.cmdTakeOffline.Name = "cmdTakeOffline"
        Me.cmdTakeOffline.Size = New System.Drawing.Size(125, 23)
        Me.cmdTakeOffline.TabIndex = 19
        Me.cmdTakeOffline.Text = "Take Offline Now"
        '
        'lblCurrentSite
        '
        Me.lblCurrentSite.Location = New System.Drawing.Point(61, 320)
        Me.lblCurrentSite.Name = "lblCurrentSite"
        Me.lblCurrentSite.Size = New System.Drawing.Size(556, 70)
        Me.lblCurrentSite.TabIndex = 18
        '
        'chkWarmup
        '
        Me.chkWarmup.Checked = True
        Me.chkWarmup.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkWarmup.Location = New System.Drawing.Point(304, 258)
        Me.chkWarmup.Name = "chkWarmup"
        Me.chkWarmup.Size = New System.Drawing.Size(200, 24)
        Me.chkWarmup.TabIndex = 17
        Me.chkWarmup.Text = "Warmup"
        '
        'cmdWarmup
        '
        Me.cmdWarmup.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdWarmup.Location = New System.Drawing.Point(963, 258)
        Me.cmdWarmup.Name = "cmdWarmup"
        Me.cmdWarmup.Size = New System.Drawing.Size(125, 23)
        Me.cmdWarmup.TabIndex = 16
        Me.cmdWarmup.Text = "Warmup / Test"
        '
        'chkDiscardAllStateData
        '
        Me.chkDiscardAllStateData.Checked = True
        Me.chkDiscardAllStateData.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDiscardAllStateData.Enabled = False
        Me.chkDiscardAllStateData.Location = New System.Drawing.Point(304, 51)
        Me.chkDiscardAllStateData.Name = "chkDiscardAllStateData"
        Me.chkDiscardAllStateData.Size = New System.Drawing.Size(290, 24)
        Me.chkDiscardAllStateData.TabIndex = 15
        Me.chkDiscardAllStateData.Text = "Discard user sessions and stop application pool"
        '
        'chkTakeOffline
        '
        Me.chkTakeOffline.Location = New System.Drawing.Point(64, 51)
        Me.chkTakeOffline.Name = "chkTakeOffline"
        Me.chkTakeOffline.Size = New System.Drawing.Size(200, 24)
        Me.chkTakeOffline.TabIndex = 14
        Me.chkTakeOffline.Text = "Take site offline"
        '
        'chkBringSiteOnline
        '
        Me.chkBringSiteOnline.Checked = True
        Me.chkBringSiteOnline.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBringSiteOnline.Location = New System.Drawing.Point(64, 258)
        Me.chkBringSiteOnline.Name = "chkBringSiteOnline"
        Me.chkBringSiteOnline.Size = New System.Drawing.Size(200, 24)
        Me.chkBringSiteOnline.TabIndex = 13
        Me.chkBringSiteOnline.Text = "Bring site online"
        '
        'chkRedefineFTX
        '
        Me.chkRedefineFTX.Enabled = False
        Me.chkRedefineFTX.Location = New System.Drawing.Point(304, 87)
        Me.chkRedefineFTX.Name = "chkRedefineFTX"
        Me.chkRedefineFTX.Size = New System.Drawing.Size(200, 24)
        Me.chkRedefineFTX.TabIndex = 12
        Me.chkRedefineFTX.Text = "Redefine Full Text Indexes"
        Me.ToolTip1.SetToolTip(Me.chkRedefineFTX, "This option forces the Package to redefine the full text indexes.  This is normal" &
        "ly done automatically, but can be necessary manually after a restore")
        '
        'cmdOpen
        '
        Me.cmdOpen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOpen.Location = New System.Drawing.Point(963, 315)
        Me.cmdOpen.Name = "cmdOpen"
        Me.cmdOpen.Size = New System.Drawing.Size(125, 24)
        Me.cmdOpen.TabIndex = 11
        Me.cmdOpen.Text = "Open Site"
        Me.cmdOpen.Visible = False
        '
        'chkUpdRS
        '
        Me.chkUpdRS.Checked = True
        Me.chkUpdRS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUpdRS.Location = New System.Drawing.Point(64, 279)
        Me.chkUpdRS.Name = "chkUpdRS"
        Me.chkUpdRS.Size = New System.Drawing.Size(200, 24)
        Me.chkUpdRS.TabIndex = 10
        Me.chkUpdRS.Text = "Upload Reports to Report Server"
        '
        'chkWEBConfig
        '
        Me.chkWEBConfig.Checked = True
        Me.chkWEBConfig.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkWEBConfig.Location = New System.Drawing.Point(64, 237)
        Me.chkWEBConfig.Name = "chkWEBConfig"
        Me.chkWEBConfig.Size = New System.Drawing.Size(200, 24)
        Me.chkWEBConfig.TabIndex = 9
        Me.chkWEBConfig.Text = "Configure sfPMS"
        '
        'chkConfigureWebApp
        '
        Me.chkConfigureWebApp.Checked = True
        Me.chkConfigureWebApp.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkConfigureWebApp.Location = New System.Drawing.Point(64, 216)
        Me.chkConfigureWebApp.Name = "chkConfigureWebApp"
        Me.chkConfigureWebApp.Size = New System.Drawing.Size(240, 24)
        Me.chkConfigureWebApp.TabIndex = 8
        Me.chkConfigureWebApp.Text = "Configure IIS Web Application for sfPMS"
        '
        'chkUpdsfATC
        '
        Me.chkUpdsfATC.Checked = True
        Me.chkUpdsfATC.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUpdsfATC.Location = New System.Drawing.Point(64, 161)
        Me.chkUpdsfATC.Name = "chkUpdsfATC"
        Me.chkUpdsfATC.Size = New System.Drawing.Size(200, 24)
        Me.chkUpdsfATC.TabIndex = 7
        Me.chkUpdsfATC.Text = "Update sfATC Application Files"
        '
        'chkApplySolomonPackage
        '
        Me.chkApplySolomonPackage.Enabled = False
        Me.chkApplySolomonPackage.Location = New System.Drawing.Point(304, 108)
        Me.chkApplySolomonPackage.Name = "chkApplySolomonPackage"
        Me.chkApplySolomonPackage.Size = New System.Drawing.Size(224, 24)
        Me.chkApplySolomonPackage.TabIndex = 6
        Me.chkApplySolomonPackage.Text = "Apply Microsoft Dynamics SL Package"
        '
        'chkApplySFPackage
        '
        Me.chkApplySFPackage.Enabled = False
        Me.chkApplySFPackage.Location = New System.Drawing.Point(64, 87)
        Me.chkApplySFPackage.Name = "chkApplySFPackage"
        Me.chkApplySFPackage.Size = New System.Drawing.Size(200, 24)
        Me.chkApplySFPackage.TabIndex = 5
        Me.chkApplySFPackage.Text = "Apply sfPMS Package"
        '
        'chkUpdSolomon
        '
        Me.chkUpdSolomon.Checked = True
        Me.chkUpdSolomon.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUpdSolomon.Location = New System.Drawing.Point(64, 138)
        Me.chkUpdSolomon.Name = "chkUpdSolomon"
        Me.chkUpdSolomon.Size = New System.Drawing.Size(264, 24)
        Me.chkUpdSolomon.TabIndex = 4
        Me.chkUpdSolomon.Text = "Update Microsoft Dynamics SL Application Files"
        '
        'chkUpdsfPMS
        '
        Me.chkUpdsfPMS.Checked = True
        Me.chkUpdsfPMS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUpdsfPMS.Location = New System.Drawing.Point(64, 186)
        Me.chkUpdsfPMS.Name = "chkUpdsfPMS"
        Me.chkUpdsfPMS.Size = New System.Drawing.Size(200, 24)
        Me.chkUpdsfPMS.TabIndex = 3
        Me.chkUpdsfPMS.Text = "Update sfPMS Application Files"
        '
        'cmdUpdate
        '
        Me.cmdUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdate.Enabled = False
        Me.cmdUpdate.Location = New System.Drawing.Point(963, 16)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(125, 22)
        Me.cmdUpdate.TabIndex = 2
        Me.cmdUpdate.Text = "Publish Configuration"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(25, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(607, 32)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Review the actions to be taken and click the Publish Configuration button to publi" &
    "sh your changes"
        '
        'lblArchiveDatabase
        '
        Me.lblArchiveDatabase.ContextMenu = Me.cmArchive
        Me.lblArchiveDatabase.Location = New System.Drawing.Point(480, 25)
        Me.lblArchiveDatabase.Name = "lblArchiveDatabase"
        Me.lblArchiveDatabase.Size = New System.Drawing.Size(120, 95)
        Me.lblArchiveDatabase.TabIndex = 13
        '
        'BrowserAgentTagBindingSource
        '
        Me.BrowserAgentTagBindingSource.DataMember = "BrowserAgentTag"
        Me.BrowserAgentTagBindingSource.DataSource = Me.ConfigControl
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Location = New System.Drawing.Point(406, 79)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown8.TabIndex = 33
        Me.NumericUpDown8.Tag = ""
        Me.NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown8, "Hours between readings  ")
        Me.NumericUpDown8.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Location = New System.Drawing.Point(297, 79)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown9.TabIndex = 32
        Me.NumericUpDown9.Tag = ""
        Me.NumericUpDown9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown9, "Hour at which weather gathering ends")
        Me.NumericUpDown9.Value = New Decimal(New Integer() {19, 0, 0, 0})
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Location = New System.Drawing.Point(175, 79)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {22, 0, 0, 0})
        Me.NumericUpDown10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown10.TabIndex = 31
        Me.NumericUpDown10.Tag = ""
        Me.NumericUpDown10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown10, "Hour at which weather gathering starts")
        Me.NumericUpDown10.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'fdOpenSettings
        '
        Me.fdOpenSettings.DefaultExt = "XML"
        Me.fdOpenSettings.FileName = "BradenexConfig"
        Me.fdOpenSettings.Filter = "XML Files|*.xml"
        Me.fdOpenSettings.Title = "Open Saved Configuration Values"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.mnuView, Me.MenuItem7, Me.MenuItem11})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuOpen, Me.MenuItem6, Me.mnuCreateShortcut, Me.mnuSave, Me.mnuSaveAs, Me.MenuItem3, Me.mnuExit})
        Me.MenuItem1.Text = "File"
        '
        'mnuOpen
        '
        Me.mnuOpen.Index = 0
        Me.mnuOpen.Text = "Open..."
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 1
        Me.MenuItem6.Text = "-"
        '
        'mnuCreateShortcut
        '
        Me.mnuCreateShortcut.Index = 2
        Me.mnuCreateShortcut.Text = "Create Desktop Shortcut"
        '
        'mnuSave
        '
        Me.mnuSave.Index = 3
        Me.mnuSave.Text = "Save"
        '
        'mnuSaveAs
        '
        Me.mnuSaveAs.Index = 4
        Me.mnuSaveAs.Text = "Save As..."
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 5
        Me.MenuItem3.Text = "-"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 6
        Me.mnuExit.Text = "Exit"
        '
        'mnuView
        '
        Me.mnuView.Index = 1
        Me.mnuView.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuViewLog, Me.MenuItem5, Me.mnuViewTrace, Me.mnuViewAppLog, Me.mnuViewInstallBase, Me.MenuItem8, Me.mnuViewReleaseNotes, Me.MenuItem12})
        Me.mnuView.Text = "View"
        '
        'mnuViewLog
        '
        Me.mnuViewLog.Index = 0
        Me.mnuViewLog.Text = "ICTool Log"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 1
        Me.MenuItem5.Text = "-"
        '
        'mnuViewTrace
        '
        Me.mnuViewTrace.Index = 2
        Me.mnuViewTrace.Text = "ASPNET Page Trace"
        '
        'mnuViewAppLog
        '
        Me.mnuViewAppLog.Index = 3
        Me.mnuViewAppLog.Text = "Application Trace"
        '
        'mnuViewInstallBase
        '
        Me.mnuViewInstallBase.Index = 4
        Me.mnuViewInstallBase.Text = "Install Base Folder"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 5
        Me.MenuItem8.Text = "-"
        '
        'mnuViewReleaseNotes
        '
        Me.mnuViewReleaseNotes.Index = 6
        Me.mnuViewReleaseNotes.Text = "Release Notes"
        '
        'MenuItem12
        '
        Me.MenuItem12.Index = 7
        Me.MenuItem12.Text = "BradenexICTool SQL PW..."
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 2
        Me.MenuItem7.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuINETMGR, Me.MenuItem2, Me.mnuDocDoctor, Me.mnuSiteConfigXML, Me.mnuEditSpellCheckDict, Me.mnuEditSiteWrapup, Me.mnuTemplateTool, Me.MenuItem10, Me.mnuApply, Me.mnuUpdateNow, Me.MenuItem14, Me.mnuCleanUpInstallBase, Me.MenuItem13})
        Me.MenuItem7.Text = "Tools"
        '
        'mnuINETMGR
        '
        Me.mnuINETMGR.Index = 0
        Me.mnuINETMGR.Text = "INETMGR..."
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.Text = "-"
        '
        'mnuDocDoctor
        '
        Me.mnuDocDoctor.Index = 2
        Me.mnuDocDoctor.Text = "Document Inspector..."
        '
        'mnuSiteConfigXML
        '
        Me.mnuSiteConfigXML.Index = 3
        Me.mnuSiteConfigXML.Text = "Edit SiteConfig.xml"
        '
        'mnuEditSpellCheckDict
        '
        Me.mnuEditSpellCheckDict.Index = 4
        Me.mnuEditSpellCheckDict.Text = "Edit Site Spell Check Dictionary..."
        '
        'mnuEditSiteWrapup
        '
        Me.mnuEditSiteWrapup.Index = 5
        Me.mnuEditSiteWrapup.Text = "Edit Site Wrapup Script..."
        '
        'mnuTemplateTool
        '
        Me.mnuTemplateTool.Index = 6
        Me.mnuTemplateTool.Text = "Template Upload Tool..."
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 7
        Me.MenuItem10.Text = "-"
        '
        'mnuApply
        '
        Me.mnuApply.Index = 8
        Me.mnuApply.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuApplySolomonPackage, Me.mnuApplysfPMSPackage, Me.mnuPackageErrorsAsWarnings})
        Me.mnuApply.Text = "Apply"
        '
        'mnuApplySolomonPackage
        '
        Me.mnuApplySolomonPackage.Index = 0
        Me.mnuApplySolomonPackage.Text = "Microsoft Dynamics SL Package..."
        '
        'mnuApplysfPMSPackage
        '
        Me.mnuApplysfPMSPackage.Index = 1
        Me.mnuApplysfPMSPackage.Text = "sfPMS Package..."
        '
        'mnuPackageErrorsAsWarnings
        '
        Me.mnuPackageErrorsAsWarnings.Index = 2
        Me.mnuPackageErrorsAsWarnings.Text = "Treat Errors as Warnings"
        Me.mnuPackageErrorsAsWarnings.Visible = False
        '
        'mnuUpdateNow
        '
        Me.mnuUpdateNow.Index = 9
        Me.mnuUpdateNow.Text = "Update Now"
        '
        'MenuItem14
        '
        Me.MenuItem14.Index = 10
        Me.MenuItem14.Text = "Request License Now.."
    End Sub

End Class
