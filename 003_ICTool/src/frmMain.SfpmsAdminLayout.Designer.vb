Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    Implements IMainCFGForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.spnErrorRate.Location = New System.Drawing.Point(192, 242)
        Me.spnErrorRate.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.spnErrorRate.Minimum = New Decimal(New Integer() {19, 0, 0, 0})
        Me.spnErrorRate.Name = "spnErrorRate"
        Me.spnErrorRate.Size = New System.Drawing.Size(48, 20)
        Me.spnErrorRate.TabIndex = 65
        Me.spnErrorRate.Tag = "FatalErrorCountPer100"
        Me.spnErrorRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.spnErrorRate, "How many errors in 100 requests will be considered as node down (sfSiteHealth.ash" & _
        "x)")
        Me.spnErrorRate.Value = New Decimal(New Integer() {98, 0, 0, 0})
        '
        'MsgSuppBox
        '
        Me.MsgSuppBox.AutoSize = True
        Me.MsgSuppBox.Checked = True
        Me.MsgSuppBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MsgSuppBox.Location = New System.Drawing.Point(192, 158)
        Me.MsgSuppBox.Name = "MsgSuppBox"
        Me.MsgSuppBox.Size = New System.Drawing.Size(249, 17)
        Me.MsgSuppBox.TabIndex = 64
        Me.MsgSuppBox.Tag = "AllowDocMsgSuppression"
        Me.MsgSuppBox.Text = "Allow Document Pop-Up Message Suppression"
        Me.ToolTip1.SetToolTip(Me.MsgSuppBox, "When checked, allows users to suppress Document pop-up messages after the first t" & _
        "ime")
        Me.MsgSuppBox.UseVisualStyleBackColor = True
        '
        'txtMaxReqLenBytes
        '
        Me.txtMaxReqLenBytes.Location = New System.Drawing.Point(430, 35)
        Me.txtMaxReqLenBytes.Name = "txtMaxReqLenBytes"
        Me.txtMaxReqLenBytes.Size = New System.Drawing.Size(66, 20)
        Me.txtMaxReqLenBytes.TabIndex = 63
        Me.txtMaxReqLenBytes.Tag = "MaxReqLenBytes"
        Me.txtMaxReqLenBytes.Visible = False
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(16, 5)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(160, 20)
        Me.Label37.TabIndex = 62
        Me.Label37.Text = "Map Provider URL"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label37, "Leave this value zero unless you are troubleshooting")
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"http://maps.google.com/maps?ie=UTF-8&amp;q=$$ADDR1$$+$$CITY$$,$$ZIP$$", "http://maps.yahoo.com/map?q1=$$ADDR1$$+$$CITY$$,$$ZIP$$"})
        Me.ComboBox2.Location = New System.Drawing.Point(192, 4)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(359, 21)
        Me.ComboBox2.TabIndex = 61
        Me.ComboBox2.Tag = "MapProviderURL"
        Me.ComboBox2.Text = "http://maps.google.com/maps?ie=UTF-8&amp;q=$$ADDR1$$%3B$$ZIP$$"
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(192, 129)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(373, 23)
        Me.CheckBox6.TabIndex = 60
        Me.CheckBox6.Tag = "UseProxyForSWS"
        Me.CheckBox6.Text = "Use Proxy Server for communicating with Bradenex Web Service"
        Me.ToolTip1.SetToolTip(Me.CheckBox6, "When checked, the Proxy server will be used for communicating with the Bradenex W" & _
        "eb Service (SWS) for weather and updates ")
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(296, 61)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 23)
        Me.Label16.TabIndex = 59
        Me.Label16.Text = "Static Site Files"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label16.Visible = False
        '
        'chkValidateRequests
        '
        Me.chkValidateRequests.Checked = True
        Me.chkValidateRequests.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkValidateRequests.Location = New System.Drawing.Point(192, 99)
        Me.chkValidateRequests.Name = "chkValidateRequests"
        Me.chkValidateRequests.Size = New System.Drawing.Size(304, 24)
        Me.chkValidateRequests.TabIndex = 57
        Me.chkValidateRequests.Tag = "ValidateRequest"
        Me.chkValidateRequests.Text = "Validate requests for ""Safety"""
        Me.ToolTip1.SetToolTip(Me.chkValidateRequests, "When checked, the ASP.NET mechanism to guard against injection attacks are enable" & _
        "d")
        '
        'cbofEncoding
        '
        Me.cbofEncoding.Items.AddRange(New Object() {"ascii", "utf-8"})
        Me.cbofEncoding.Location = New System.Drawing.Point(392, 61)
        Me.cbofEncoding.Name = "cbofEncoding"
        Me.cbofEncoding.Size = New System.Drawing.Size(104, 21)
        Me.cbofEncoding.TabIndex = 56
        Me.cbofEncoding.Tag = "FEncoding"
        Me.cbofEncoding.Text = "utf-8"
        Me.ToolTip1.SetToolTip(Me.cbofEncoding, "Site File encoding (not normally changed)")
        Me.cbofEncoding.Visible = False
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(120, 61)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 23)
        Me.Label15.TabIndex = 55
        Me.Label15.Text = "Encoding"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label15.Visible = False
        '
        'cboREncoding
        '
        Me.cboREncoding.Enabled = False
        Me.cboREncoding.Items.AddRange(New Object() {"ascii", "utf-8"})
        Me.cboREncoding.Location = New System.Drawing.Point(192, 61)
        Me.cboREncoding.Name = "cboREncoding"
        Me.cboREncoding.Size = New System.Drawing.Size(104, 21)
        Me.cboREncoding.TabIndex = 54
        Me.cboREncoding.Tag = "REncoding"
        Me.cboREncoding.Text = "utf-8"
        Me.ToolTip1.SetToolTip(Me.cboREncoding, "Default Request/Response Encoding")
        Me.cboREncoding.Visible = False
        '
        'lblMaxMB
        '
        Me.lblMaxMB.Location = New System.Drawing.Point(272, 34)
        Me.lblMaxMB.Name = "lblMaxMB"
        Me.lblMaxMB.Size = New System.Drawing.Size(104, 20)
        Me.lblMaxMB.TabIndex = 42
        Me.lblMaxMB.Text = "== xMB"
        Me.lblMaxMB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(16, 34)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(160, 20)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "Maximum Request Size"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label8, "Leave this value zero unless you are troubleshooting")
        '
        'spnMaxReqLen
        '
        Me.spnMaxReqLen.Increment = New Decimal(New Integer() {512, 0, 0, 0})
        Me.spnMaxReqLen.Location = New System.Drawing.Point(192, 34)
        Me.spnMaxReqLen.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.spnMaxReqLen.Minimum = New Decimal(New Integer() {8192, 0, 0, 0})
        Me.spnMaxReqLen.Name = "spnMaxReqLen"
        Me.spnMaxReqLen.Size = New System.Drawing.Size(72, 20)
        Me.spnMaxReqLen.TabIndex = 40
        Me.spnMaxReqLen.Tag = "MaxReqLen"
        Me.spnMaxReqLen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.spnMaxReqLen, "Max KB")
        Me.spnMaxReqLen.Value = New Decimal(New Integer() {81920, 0, 0, 0})
        '
        'lblSQLTimeOut
        '
        Me.lblSQLTimeOut.Location = New System.Drawing.Point(26, 266)
        Me.lblSQLTimeOut.Name = "lblSQLTimeOut"
        Me.lblSQLTimeOut.Size = New System.Drawing.Size(160, 23)
        Me.lblSQLTimeOut.TabIndex = 39
        Me.lblSQLTimeOut.Text = "SQL Command Timeout"
        Me.lblSQLTimeOut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.lblSQLTimeOut, "Leave this value zero unless you are troubleshooting")
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown3.Location = New System.Drawing.Point(192, 269)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown3.TabIndex = 38
        Me.NumericUpDown3.Tag = "SQLTimeOut"
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown3.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NumericUpDown3, "Number of seconds to allow SQL commands to run, default is 30")
        '
        'tpPWRx
        '
        Me.tpPWRx.Controls.Add(Me.tcPassword)
        Me.tpPWRx.Location = New System.Drawing.Point(4, 22)
        Me.tpPWRx.Name = "tpPWRx"
        Me.tpPWRx.Padding = New System.Windows.Forms.Padding(3)
        Me.tpPWRx.Size = New System.Drawing.Size(1074, 465)
        Me.tpPWRx.TabIndex = 6
        Me.tpPWRx.Text = "Authentication"
        Me.tpPWRx.UseVisualStyleBackColor = True
        '
        'tcPassword
        '
        Me.tcPassword.Controls.Add(Me.tpPWComplexity)
        Me.tcPassword.Controls.Add(Me.tpPWRetries)
        Me.tcPassword.Controls.Add(Me.toPWGoogle)
        Me.tcPassword.Controls.Add(Me.toEntra)
        Me.tcPassword.Controls.Add(Me.tpPWLDAP)
        Me.tcPassword.Location = New System.Drawing.Point(6, 3)
        Me.tcPassword.Name = "tcPassword"
        Me.tcPassword.SelectedIndex = 0
        Me.tcPassword.Size = New System.Drawing.Size(821, 388)
        Me.tcPassword.TabIndex = 70
        '
        'tpPWComplexity
        '
        Me.tpPWComplexity.Controls.Add(Me.GroupBox13)
        Me.tpPWComplexity.Controls.Add(Me.CheckBox10)
        Me.tpPWComplexity.Controls.Add(Me.Label104)
        Me.tpPWComplexity.Controls.Add(Me.Label99)
        Me.tpPWComplexity.Controls.Add(Me.Label100)
        Me.tpPWComplexity.Controls.Add(Me.NumericUpDown20)
        Me.tpPWComplexity.Controls.Add(Me.Label6)
        Me.tpPWComplexity.Controls.Add(Me.ctiPWRX)
        Me.tpPWComplexity.Controls.Add(Me.ctiPWTester)
        Me.tpPWComplexity.Controls.Add(Me.ctiPWRuleTip)
        Me.tpPWComplexity.Location = New System.Drawing.Point(4, 22)
        Me.tpPWComplexity.Name = "tpPWComplexity"
        Me.tpPWComplexity.Padding = New System.Windows.Forms.Padding(3)
        Me.tpPWComplexity.Size = New System.Drawing.Size(813, 362)
        Me.tpPWComplexity.TabIndex = 0
        Me.tpPWComplexity.Text = "Bradenex"
        Me.tpPWComplexity.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label146)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown24)
        Me.GroupBox13.Controls.Add(Me.Label149)
        Me.GroupBox13.Controls.Add(Me.Label150)
        Me.GroupBox13.Controls.Add(Me.Label151)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown26)
        Me.GroupBox13.Location = New System.Drawing.Point(38, 262)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(446, 90)
        Me.GroupBox13.TabIndex = 70
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Account Locking"
        '
        'Label146
        '
        Me.Label146.Location = New System.Drawing.Point(258, 17)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(168, 20)
        Me.Label146.TabIndex = 60
        Me.Label146.Text = "Attempts (range: 3-20)"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown24
        '
        Me.NumericUpDown24.Location = New System.Drawing.Point(180, 17)
        Me.NumericUpDown24.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown24.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.Size = New System.Drawing.Size(72, 20)
        Me.NumericUpDown24.TabIndex = 58
        Me.NumericUpDown24.Tag = "PW.RetriesAllowed"
        Me.NumericUpDown24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown24, "Failed Login attempts before lockout")
        Me.NumericUpDown24.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'Label149
        '
        Me.Label149.Location = New System.Drawing.Point(15, 17)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(160, 20)
        Me.Label149.TabIndex = 59
        Me.Label149.Text = "Retry Limit"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label149, "Requires Windows Authenticated connection from client workstation to SQL with pro" & _
        "per permission.  See KBA")
        '
        'Label150
        '
        Me.Label150.Location = New System.Drawing.Point(258, 37)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(168, 20)
        Me.Label150.TabIndex = 63
        Me.Label150.Text = "Hours (range: 1-999)"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label151
        '
        Me.Label151.Location = New System.Drawing.Point(15, 37)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(160, 20)
        Me.Label151.TabIndex = 61
        Me.Label151.Text = "Lockout for"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label151, "Requires Windows Authenticated connection from client workstation to SQL with pro" & _
        "per permission.  See KBA")
        '
        'NumericUpDown26
        '
        Me.NumericUpDown26.Location = New System.Drawing.Point(180, 37)
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDown26.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Size = New System.Drawing.Size(72, 20)
        Me.NumericUpDown26.TabIndex = 62
        Me.NumericUpDown26.Tag = "PW.LockoutHours"
        Me.NumericUpDown26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown26, "Duration of account lockout in hours")
        Me.NumericUpDown26.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(12, 12)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(745, 26)
        Me.CheckBox10.TabIndex = 68
        Me.CheckBox10.Tag = "LimitSFAuthentication"
        Me.CheckBox10.Text = "When checked, Bradenex Authentication is denied; Federated Login is required (see" & _
    " Google and/or Microsoft tabs)"
        Me.ToolTip1.SetToolTip(Me.CheckBox10, "Disables Bradenex authentication for accounts that do not have an Identiy record " & _
        "with Provider=Bradenex")
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(40, 203)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(717, 20)
        Me.Label104.TabIndex = 64
        Me.Label104.Text = "Password expiration"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(256, 227)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(298, 20)
        Me.Label99.TabIndex = 63
        Me.Label99.Text = "Days (zero means no expiration)"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(14, 227)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(160, 14)
        Me.Label100.TabIndex = 62
        Me.Label100.Text = "Expire PW after"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label100, "Requires Windows Authenticated connection from client workstation to SQL with pro" & _
        "per permission.  See KBA")
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.Increment = New Decimal(New Integer() {32, 0, 0, 0})
        Me.NumericUpDown20.Location = New System.Drawing.Point(179, 227)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(72, 20)
        Me.NumericUpDown20.TabIndex = 61
        Me.NumericUpDown20.Tag = "PW.ExpireInDays"
        Me.NumericUpDown20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown20, "Password lifetime in days")
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(14, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(637, 53)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = resources.GetString("Label6.Text")
        '
        'ctiPWRX
        '
        Me.ctiPWRX.Caption = "User Password Regex"
        Me.ctiPWRX.LabelWidth = 136
        Me.ctiPWRX.Location = New System.Drawing.Point(52, 112)
        Me.ctiPWRX.Name = "ctiPWRX"
        Me.ctiPWRX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiPWRX.Size = New System.Drawing.Size(614, 20)
        Me.ctiPWRX.StateMsg = Nothing
        Me.ctiPWRX.TabIndex = 40
        Me.ctiPWRX.Tag = "StrongPWRx"
        Me.ctiPWRX.Tip = "Regular Expression for testing user passwords"
        Me.ctiPWRX.Value = ""
        '
        'ctiPWTester
        '
        Me.ctiPWTester.Caption = "Password Test"
        Me.ctiPWTester.LabelWidth = 136
        Me.ctiPWTester.Location = New System.Drawing.Point(52, 138)
        Me.ctiPWTester.Name = "ctiPWTester"
        Me.ctiPWTester.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiPWTester.Size = New System.Drawing.Size(614, 20)
        Me.ctiPWTester.StateMsg = Nothing
        Me.ctiPWTester.TabIndex = 42
        Me.ctiPWTester.Tag = "PWStrngthTest"
        Me.ctiPWTester.Tip = "Use this field to test your validation"
        Me.ctiPWTester.Value = ""
        '
        'ctiPWRuleTip
        '
        Me.ctiPWRuleTip.Caption = "Requirement Tip"
        Me.ctiPWRuleTip.LabelWidth = 136
        Me.ctiPWRuleTip.Location = New System.Drawing.Point(52, 164)
        Me.ctiPWRuleTip.Name = "ctiPWRuleTip"
        Me.ctiPWRuleTip.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiPWRuleTip.Size = New System.Drawing.Size(614, 20)
        Me.ctiPWRuleTip.StateMsg = Nothing
        Me.ctiPWRuleTip.TabIndex = 43
        Me.ctiPWRuleTip.Tag = "StrongPWHint"
        Me.ctiPWRuleTip.Tip = "Hint for users on PW requirements"
        Me.ctiPWRuleTip.Value = ""
        '
        'tpPWRetries
        '
        Me.tpPWRetries.Controls.Add(Me.Label106)
        Me.tpPWRetries.Controls.Add(Me.GroupBox8)
        Me.tpPWRetries.Location = New System.Drawing.Point(4, 22)
        Me.tpPWRetries.Name = "tpPWRetries"
        Me.tpPWRetries.Size = New System.Drawing.Size(813, 362)
        Me.tpPWRetries.TabIndex = 2
        Me.tpPWRetries.Text = "Locking"
        Me.tpPWRetries.UseVisualStyleBackColor = True
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(14, 15)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(710, 78)
        Me.Label106.TabIndex = 70
        Me.Label106.Text = resources.GetString("Label106.Text")
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label111)
        Me.GroupBox8.Controls.Add(Me.Label110)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown23)
        Me.GroupBox8.Location = New System.Drawing.Point(14, 108)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(446, 94)
        Me.GroupBox8.TabIndex = 69
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Account Locking"
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(258, 57)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(168, 20)
        Me.Label111.TabIndex = 66
        Me.Label111.Text = "Days (range: 30-500)"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(14, 57)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(160, 20)
        Me.Label110.TabIndex = 65
        Me.Label110.Text = "Expire Unused Accounts after"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label110, "Requires Windows Authenticated connection from client workstation to SQL with pro" & _
        "per permission.  See KBA")
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.Location = New System.Drawing.Point(180, 57)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown23.Minimum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(72, 20)
        Me.NumericUpDown23.TabIndex = 64
        Me.NumericUpDown23.Tag = "DaysUnusedAllowed"
        Me.NumericUpDown23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown23, "Time before unused accounts automatically expire, in days")
        Me.NumericUpDown23.Value = New Decimal(New Integer() {45, 0, 0, 0})
        '
        'toPWGoogle
        '
        Me.toPWGoogle.Controls.Add(Me.Label127)
        Me.toPWGoogle.Controls.Add(Me.GroupBox9)
        Me.toPWGoogle.Location = New System.Drawing.Point(4, 22)
        Me.toPWGoogle.Name = "toPWGoogle"
        Me.toPWGoogle.Size = New System.Drawing.Size(813, 362)
        Me.toPWGoogle.TabIndex = 3
        Me.toPWGoogle.Text = "Google Account"
        Me.toPWGoogle.UseVisualStyleBackColor = True
        '
        'Label127
        '
        Me.Label127.Location = New System.Drawing.Point(26, 162)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(639, 103)
        Me.Label127.TabIndex = 71
        Me.Label127.Text = resources.GetString("Label127.Text")
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.cfgGoogleAPISecret)
        Me.GroupBox9.Controls.Add(Me.Label105)
        Me.GroupBox9.Controls.Add(Me.ComboBox3)
        Me.GroupBox9.Controls.Add(Me.CfgTextItem17)
        Me.GroupBox9.Controls.Add(Me.chkGoogleLogin)
        Me.GroupBox9.Location = New System.Drawing.Point(30, 24)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(634, 121)
        Me.GroupBox9.TabIndex = 70
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Google Account Integration"
        '
        'cfgGoogleAPISecret
        '
        Me.cfgGoogleAPISecret.Caption = "Google Secret"
        Me.cfgGoogleAPISecret.LabelWidth = 96
        Me.cfgGoogleAPISecret.Location = New System.Drawing.Point(6, 67)
        Me.cfgGoogleAPISecret.Name = "cfgGoogleAPISecret"
        Me.cfgGoogleAPISecret.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.cfgGoogleAPISecret.Size = New System.Drawing.Size(609, 20)
        Me.cfgGoogleAPISecret.StateMsg = Nothing
        Me.cfgGoogleAPISecret.TabIndex = 71
        Me.cfgGoogleAPISecret.Tag = "GoogleAPIClientSecret"
        Me.cfgGoogleAPISecret.Tip = "Supplied by Google API Dashboard for this client id"
        Me.cfgGoogleAPISecret.Value = "YOUR_GOOGLE_CLIENT_SECRET"
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(324, 21)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(122, 20)
        Me.Label105.TabIndex = 67
        Me.Label105.Text = "Signin Cookie Policy: "
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox3
        '
        Me.ComboBox3.Items.AddRange(New Object() {"* Automatic", "single_host_origin"})
        Me.ComboBox3.Location = New System.Drawing.Point(454, 22)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(136, 21)
        Me.ComboBox3.TabIndex = 70
        Me.ComboBox3.Tag = "GoogleCookiePolicy"
        Me.ComboBox3.Text = "single_host_origin"
        Me.ToolTip1.SetToolTip(Me.ComboBox3, "Specifies how ASPNET maintains session state")
        '
        'CfgTextItem17
        '
        Me.CfgTextItem17.Caption = "Google Client ID"
        Me.CfgTextItem17.LabelWidth = 96
        Me.CfgTextItem17.Location = New System.Drawing.Point(6, 45)
        Me.CfgTextItem17.Name = "CfgTextItem17"
        Me.CfgTextItem17.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.CfgTextItem17.Size = New System.Drawing.Size(609, 20)
        Me.CfgTextItem17.StateMsg = Nothing
        Me.CfgTextItem17.TabIndex = 69
        Me.CfgTextItem17.Tag = "GoogleAPIClientID"
        Me.CfgTextItem17.Tip = "Typically supplied by Bradenex - or you can set up your own Google Application"
        Me.CfgTextItem17.Value = "YOUR_GOOGLE_CLIENT_ID.apps.googleusercontent.com"
        '
        'chkGoogleLogin
        '
        Me.chkGoogleLogin.Checked = True
        Me.chkGoogleLogin.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGoogleLogin.Location = New System.Drawing.Point(16, 19)
        Me.chkGoogleLogin.Name = "chkGoogleLogin"
        Me.chkGoogleLogin.Size = New System.Drawing.Size(236, 24)
        Me.chkGoogleLogin.TabIndex = 67
        Me.chkGoogleLogin.Tag = "GoogleLoginEnabled"
        Me.chkGoogleLogin.Text = "Enable login using Google Account "
        Me.ToolTip1.SetToolTip(Me.chkGoogleLogin, "Login Page offers 'Signin with Google' button")
        '
        'toEntra
        '
        Me.toEntra.Controls.Add(Me.Label145)
        Me.toEntra.Controls.Add(Me.GroupBox12)
        Me.toEntra.Location = New System.Drawing.Point(4, 22)
        Me.toEntra.Name = "toEntra"
        Me.toEntra.Padding = New System.Windows.Forms.Padding(3)
        Me.toEntra.Size = New System.Drawing.Size(813, 362)
        Me.toEntra.TabIndex = 5
        Me.toEntra.Text = "Microsoft Entra"
        Me.toEntra.UseVisualStyleBackColor = True
        '
        'Label145
        '
        Me.Label145.Location = New System.Drawing.Point(86, 199)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(640, 103)
        Me.Label145.TabIndex = 73
        Me.Label145.Text = resources.GetString("Label145.Text")
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.CfgTextItem1)
        Me.GroupBox12.Controls.Add(Me.CfgTextItem16)
        Me.GroupBox12.Controls.Add(Me.CheckBox9)
        Me.GroupBox12.Location = New System.Drawing.Point(31, 20)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(634, 121)
        Me.GroupBox12.TabIndex = 72
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Microsoft Account Integration"
        '
        'CfgTextItem1
        '
        Me.CfgTextItem1.Caption = "Entra Secret"
        Me.CfgTextItem1.LabelWidth = 96
        Me.CfgTextItem1.Location = New System.Drawing.Point(6, 67)
        Me.CfgTextItem1.Name = "CfgTextItem1"
        Me.CfgTextItem1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.CfgTextItem1.Size = New System.Drawing.Size(609, 20)
        Me.CfgTextItem1.StateMsg = Nothing
        Me.CfgTextItem1.TabIndex = 71
        Me.CfgTextItem1.Tag = "MSALAPIClientSecret"
        Me.CfgTextItem1.Tip = "Not Currently used"
        Me.CfgTextItem1.Value = ""
        Me.CfgTextItem1.Visible = False
        '
        'CfgTextItem16
        '
        Me.CfgTextItem16.Caption = "Entra Client ID"
        Me.CfgTextItem16.LabelWidth = 96
        Me.CfgTextItem16.Location = New System.Drawing.Point(6, 45)
        Me.CfgTextItem16.Name = "CfgTextItem16"
        Me.CfgTextItem16.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.CfgTextItem16.Size = New System.Drawing.Size(609, 20)
        Me.CfgTextItem16.StateMsg = Nothing
        Me.CfgTextItem16.TabIndex = 69
        Me.CfgTextItem16.Tag = "MSALAPIClientID"
        Me.CfgTextItem16.Tip = "Typically supplied by Bradenex - or you can set up your own Azure App"
        Me.CfgTextItem16.Value = "YOUR_ENTRA_CLIENT_ID"
        '
        'CheckBox9
        '
        Me.CheckBox9.Checked = True
        Me.CheckBox9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox9.Location = New System.Drawing.Point(16, 19)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(332, 24)
        Me.CheckBox9.TabIndex = 67
        Me.CheckBox9.Tag = "MSALLoginEnabled"
        Me.CheckBox9.Text = "Enable login using Microsoft Authentication"
        Me.ToolTip1.SetToolTip(Me.CheckBox9, "Login Page enables MSAL")
        '
        'tpPWLDAP
        '
        Me.tpPWLDAP.Controls.Add(Me.Label128)
        Me.tpPWLDAP.Controls.Add(Me.cmdDefaultAD)
        Me.tpPWLDAP.Controls.Add(Me.GroupBox10)
        Me.tpPWLDAP.Location = New System.Drawing.Point(4, 22)
        Me.tpPWLDAP.Name = "tpPWLDAP"
        Me.tpPWLDAP.Size = New System.Drawing.Size(813, 362)
        Me.tpPWLDAP.TabIndex = 4
        Me.tpPWLDAP.Text = "LDAP"
        Me.tpPWLDAP.UseVisualStyleBackColor = True
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(26, 266)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(639, 69)
        Me.Label128.TabIndex = 73
        Me.Label128.Text = resources.GetString("Label128.Text")
        '
        'cmdDefaultAD
        '
        Me.cmdDefaultAD.Location = New System.Drawing.Point(669, 61)
        Me.cmdDefaultAD.Name = "cmdDefaultAD"
        Me.cmdDefaultAD.Size = New System.Drawing.Size(75, 23)
        Me.cmdDefaultAD.TabIndex = 72
        Me.cmdDefaultAD.Text = "<- Default"
        Me.cmdDefaultAD.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label134)
        Me.GroupBox10.Controls.Add(Me.CfgTextItem15)
        Me.GroupBox10.Controls.Add(Me.Label131)
        Me.GroupBox10.Controls.Add(Me.Label133)
        Me.GroupBox10.Controls.Add(Me.Label132)
        Me.GroupBox10.Controls.Add(Me.cboLDAPSSLMode)
        Me.GroupBox10.Controls.Add(Me.chkExpiredOK)
        Me.GroupBox10.Controls.Add(Me.cfgADDomainContext)
        Me.GroupBox10.Controls.Add(Me.NumericUpDown12)
        Me.GroupBox10.Controls.Add(Me.CfgTextItem13)
        Me.GroupBox10.Controls.Add(Me.cfgLDAPServerName)
        Me.GroupBox10.Controls.Add(Me.chkLDAP)
        Me.GroupBox10.Location = New System.Drawing.Point(30, 20)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(621, 228)
        Me.GroupBox10.TabIndex = 71
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "LDAP Account Integration"
        '
        'Label134
        '
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(146, 202)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(446, 20)
        Me.Label134.TabIndex = 79
        Me.Label134.Text = "Rarely used LDAP client settings in P=V form; separated by ^"
        '
        'CfgTextItem15
        '
        Me.CfgTextItem15.Caption = "LDAP Client Config"
        Me.CfgTextItem15.LabelWidth = 128
        Me.CfgTextItem15.Location = New System.Drawing.Point(6, 179)
        Me.CfgTextItem15.Name = "CfgTextItem15"
        Me.CfgTextItem15.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.CfgTextItem15.Size = New System.Drawing.Size(609, 20)
        Me.CfgTextItem15.StateMsg = Nothing
        Me.CfgTextItem15.TabIndex = 78
        Me.CfgTextItem15.Tag = "LDAPClientConfig"
        Me.CfgTextItem15.Tip = "Advanced use only"
        Me.CfgTextItem15.Value = ""
        '
        'Label131
        '
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(348, 120)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(267, 33)
        Me.Label131.TabIndex = 75
        Me.Label131.Text = "NOTE: Port 636 and 389 are common.  389 uses explicit mode.  Custom combinations " & _
    "are possible."
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(221, 125)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(27, 13)
        Me.Label133.TabIndex = 77
        Me.Label133.Text = "SSL"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(106, 125)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(26, 13)
        Me.Label132.TabIndex = 45
        Me.Label132.Text = "Port"
        '
        'cboLDAPSSLMode
        '
        Me.cboLDAPSSLMode.DataSource = Me.bsLDAPSSLMode
        Me.cboLDAPSSLMode.DisplayMember = "Descript"
        Me.cboLDAPSSLMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLDAPSSLMode.Location = New System.Drawing.Point(254, 122)
        Me.cboLDAPSSLMode.Name = "cboLDAPSSLMode"
        Me.cboLDAPSSLMode.Size = New System.Drawing.Size(76, 21)
        Me.cboLDAPSSLMode.TabIndex = 76
        Me.cboLDAPSSLMode.Tag = "LDAPSSLMode"
        Me.cboLDAPSSLMode.ValueMember = "Code"
        '
        'bsLDAPSSLMode
        '
        Me.bsLDAPSSLMode.DataMember = "POPSSLModes"
        Me.bsLDAPSSLMode.DataSource = Me.ConfigControl
        Me.bsLDAPSSLMode.Filter = ""
        '
        'chkExpiredOK
        '
        Me.chkExpiredOK.Location = New System.Drawing.Point(144, 149)
        Me.chkExpiredOK.Name = "chkExpiredOK"
        Me.chkExpiredOK.Size = New System.Drawing.Size(298, 24)
        Me.chkExpiredOK.TabIndex = 73
        Me.chkExpiredOK.Tag = "LDAPAcceptExpiredCert"
        Me.chkExpiredOK.Text = "Accept Expired DC Certificates"
        Me.ToolTip1.SetToolTip(Me.chkExpiredOK, "Automatically accepts expired certificates from domain controller")
        '
        'cfgADDomainContext
        '
        Me.cfgADDomainContext.Caption = "AD Domain Context"
        Me.cfgADDomainContext.LabelWidth = 128
        Me.cfgADDomainContext.Location = New System.Drawing.Point(6, 71)
        Me.cfgADDomainContext.Name = "cfgADDomainContext"
        Me.cfgADDomainContext.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.cfgADDomainContext.Size = New System.Drawing.Size(609, 20)
        Me.cfgADDomainContext.StateMsg = Nothing
        Me.cfgADDomainContext.TabIndex = 72
        Me.cfgADDomainContext.Tag = "ADDomainContext"
        Me.cfgADDomainContext.Tip = "for example: dc=yourdomain,dc=Local"
        Me.cfgADDomainContext.Value = ""
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Location = New System.Drawing.Point(148, 123)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {64000, 0, 0, 0})
        Me.NumericUpDown12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(53, 20)
        Me.NumericUpDown12.TabIndex = 74
        Me.NumericUpDown12.Tag = "LDAPPort"
        Me.NumericUpDown12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDown12, "IP Port for POP Services (default is 110)")
        Me.NumericUpDown12.Value = New Decimal(New Integer() {636, 0, 0, 0})
        '
        'CfgTextItem13
        '
        Me.CfgTextItem13.Caption = "AD Group Name"
        Me.CfgTextItem13.LabelWidth = 128
        Me.CfgTextItem13.Location = New System.Drawing.Point(6, 97)
        Me.CfgTextItem13.Name = "CfgTextItem13"
        Me.CfgTextItem13.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.CfgTextItem13.Size = New System.Drawing.Size(609, 20)
        Me.CfgTextItem13.StateMsg = Nothing
        Me.CfgTextItem13.TabIndex = 71
        Me.CfgTextItem13.Tag = "ADGroupName"
        Me.CfgTextItem13.Tip = "An active directory user is authortized to use sfPMS by this group"
        Me.CfgTextItem13.Value = "Domain Users"
        '
        'cfgLDAPServerName
        '
        Me.cfgLDAPServerName.Caption = "AD LDAP Server"
        Me.cfgLDAPServerName.LabelWidth = 128
        Me.cfgLDAPServerName.Location = New System.Drawing.Point(6, 45)
        Me.cfgLDAPServerName.Name = "cfgLDAPServerName"
        Me.cfgLDAPServerName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.cfgLDAPServerName.Size = New System.Drawing.Size(609, 20)
        Me.cfgLDAPServerName.StateMsg = Nothing
        Me.cfgLDAPServerName.TabIndex = 69
        Me.cfgLDAPServerName.Tag = "LDAPServerName"
        Me.cfgLDAPServerName.Tip = "Your active directory controller name"
        Me.cfgLDAPServerName.Value = ""
        '
        'chkLDAP
        '
        Me.chkLDAP.Location = New System.Drawing.Point(16, 19)
        Me.chkLDAP.Name = "chkLDAP"
        Me.chkLDAP.Size = New System.Drawing.Size(300, 24)
        Me.chkLDAP.TabIndex = 67
        Me.chkLDAP.Tag = "LDAPLoginEnabled"
        Me.chkLDAP.Text = "Enable login using Active Directory account and PW"
        Me.ToolTip1.SetToolTip(Me.chkLDAP, "Login Page passes domain\user credentials to LDAP for authentication")
        '
        'tpAgents
        '
        Me.tpAgents.Controls.Add(Me.cmdFinishDashDeploy)
        Me.tpAgents.Controls.Add(Me.ctisfDashTarget)
        Me.tpAgents.Controls.Add(Me.Label112)
        Me.tpAgents.Controls.Add(Me.Label84)
        Me.tpAgents.Controls.Add(Me.Label82)
        Me.tpAgents.Controls.Add(Me.Label83)
        Me.tpAgents.Controls.Add(Me.lblAgentInfo)
        Me.tpAgents.Controls.Add(Me.Label65)
        Me.tpAgents.Controls.Add(Me.lbAgent)
        Me.tpAgents.Controls.Add(Me.Label64)
        Me.tpAgents.Controls.Add(Me.Label61)
        Me.tpAgents.Controls.Add(Me.ctiAcceptedAgents)
        Me.tpAgents.Location = New System.Drawing.Point(4, 22)
        Me.tpAgents.Name = "tpAgents"
        Me.tpAgents.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAgents.Size = New System.Drawing.Size(1074, 465)
        Me.tpAgents.TabIndex = 8
        Me.tpAgents.Text = "Agents"
        Me.tpAgents.UseVisualStyleBackColor = True
        '
        'cmdFinishDashDeploy
        '
        Me.cmdFinishDashDeploy.Location = New System.Drawing.Point(566, 107)
        Me.cmdFinishDashDeploy.Name = "cmdFinishDashDeploy"
        Me.cmdFinishDashDeploy.Size = New System.Drawing.Size(95, 23)
        Me.cmdFinishDashDeploy.TabIndex = 50
        Me.cmdFinishDashDeploy.Text = "Finish Deploy"
        Me.cmdFinishDashDeploy.UseVisualStyleBackColor = True
        '
        'ctisfDashTarget
        '
        Me.ctisfDashTarget.Caption = "sfDash Folder"
        Me.ctisfDashTarget.LabelWidth = 136
        Me.ctisfDashTarget.Location = New System.Drawing.Point(9, 110)
        Me.ctisfDashTarget.Name = "ctisfDashTarget"
        Me.ctisfDashTarget.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctisfDashTarget.Size = New System.Drawing.Size(536, 20)
        Me.ctisfDashTarget.StateMsg = Nothing
        Me.ctisfDashTarget.TabIndex = 49
        Me.ctisfDashTarget.Tag = "LocalDashboardAgentFolder"
        Me.ctisfDashTarget.Tip = "Local folder where sfDash files should be copied"
        Me.ctisfDashTarget.Value = ""
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(6, 80)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(560, 16)
        Me.Label112.TabIndex = 48
        Me.Label112.Text = "Some sites use a locally 'installed' copy of the sfDash agent, particularly on te" & _
    "rminal servers. "
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(8, 350)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(653, 20)
        Me.Label84.TabIndex = 47
        Me.Label84.Text = "Every browser sends a UserAgent header; the agent is allowed if the specified val" & _
    "ue is included."
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(56, 250)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(75, 16)
        Me.Label82.TabIndex = 46
        Me.Label82.Text = "(multi-select)"
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(45, 234)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(74, 16)
        Me.Label83.TabIndex = 45
        Me.Label83.Text = "Examples:"
        '
        'lblAgentInfo
        '
        Me.lblAgentInfo.Location = New System.Drawing.Point(366, 234)
        Me.lblAgentInfo.Name = "lblAgentInfo"
        Me.lblAgentInfo.Size = New System.Drawing.Size(290, 80)
        Me.lblAgentInfo.TabIndex = 44
        Me.lblAgentInfo.Text = "<-- Select for additional information:"
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(4, 162)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(561, 16)
        Me.Label65.TabIndex = 43
        Me.Label65.Text = "In addition to the Bradenex Dashboard, other UI Agents can be allowed to access t" & _
    "he system. "
        '
        'lbAgent
        '
        Me.lbAgent.DisplayMember = "IDTag"
        Me.lbAgent.FormattingEnabled = True
        Me.lbAgent.Location = New System.Drawing.Point(151, 234)
        Me.lbAgent.Name = "lbAgent"
        Me.lbAgent.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lbAgent.Size = New System.Drawing.Size(209, 56)
        Me.lbAgent.TabIndex = 42
        Me.lbAgent.Tag = "Double click to add a common agent tag"
        Me.lbAgent.ValueMember = "IDTag"
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(4, 178)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(561, 19)
        Me.Label64.TabIndex = 40
        Me.Label64.Text = "Note that these alternate agents are fully supported and provide reduced function" & _
    "ality. "
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(6, 14)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(685, 66)
        Me.Label61.TabIndex = 39
        Me.Label61.Text = resources.GetString("Label61.Text")
        '
        'ctiAcceptedAgents
        '
        Me.ctiAcceptedAgents.Caption = "Accept Agents with"
        Me.ctiAcceptedAgents.LabelWidth = 136
        Me.ctiAcceptedAgents.Location = New System.Drawing.Point(6, 208)
        Me.ctiAcceptedAgents.Name = "ctiAcceptedAgents"
        Me.ctiAcceptedAgents.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctiAcceptedAgents.Size = New System.Drawing.Size(378, 20)
        Me.ctiAcceptedAgents.StateMsg = Nothing
        Me.ctiAcceptedAgents.TabIndex = 38
        Me.ctiAcceptedAgents.Tag = "BrowserAgentTags"
        Me.ctiAcceptedAgents.Tip = "Separate by ^"
        Me.ctiAcceptedAgents.Value = ""
        '
        'tpAdmin
        '
        Me.tpAdmin.Controls.Add(Me.Label107)
        Me.tpAdmin.Controls.Add(Me.Label144)
        Me.tpAdmin.Controls.Add(Me.cboHideErrors)
        Me.tpAdmin.Controls.Add(Me.cmdStoreEncrypted)
        Me.tpAdmin.Controls.Add(Me.Label136)
        Me.tpAdmin.Controls.Add(Me.txtEncryptWhat)
        Me.tpAdmin.Controls.Add(Me.txtEncryptID)
        Me.tpAdmin.Controls.Add(Me.Label126)
        Me.tpAdmin.Controls.Add(Me.chkContentSnapshots)
        Me.tpAdmin.Controls.Add(Me.Label71)
        Me.tpAdmin.Controls.Add(Me.chkYuleTide)
        Me.tpAdmin.Controls.Add(Me.chkPDB)
        Me.tpAdmin.Controls.Add(Me.lblDALTrace)
        Me.tpAdmin.Controls.Add(Me.cboDALTrace)
        Me.tpAdmin.Controls.Add(Me.chkAppLogEnabled)
        Me.tpAdmin.Controls.Add(Me.btnCleanupTraceLogs)
        Me.tpAdmin.Controls.Add(Me.nudTraceLogNoOfDays)
        Me.tpAdmin.Controls.Add(Me.lblTraceLogNoOfDays)
        Me.tpAdmin.Controls.Add(Me.chkTraceLocal)
        Me.tpAdmin.Controls.Add(Me.chkPageTrace)
        Me.tpAdmin.Controls.Add(Me.chkASPXDbg)
        Me.tpAdmin.Controls.Add(Me.ctisfPMSLogFN)
        Me.tpAdmin.Controls.Add(Me.CtiStarterPW)
        Me.tpAdmin.Controls.Add(Me.CfgTextItem2)
        Me.tpAdmin.Location = New System.Drawing.Point(4, 22)
        Me.tpAdmin.Name = "tpAdmin"
        Me.tpAdmin.Size = New System.Drawing.Size(1074, 465)
        Me.tpAdmin.TabIndex = 2
        Me.tpAdmin.Text = "Admin"
        Me.ToolTip1.SetToolTip(Me.tpAdmin, "Administrative and Troubleshooting items")
        Me.tpAdmin.UseVisualStyleBackColor = True
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(316, 193)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(600, 17)
        Me.Label107.TabIndex = 64
        Me.Label107.Text = "<-- Slows down updates"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label144
        '
        Me.Label144.Location = New System.Drawing.Point(26, 103)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(92, 23)
        Me.Label144.TabIndex = 63
        Me.Label144.Text = "Hide Error Stack"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboHideErrors
        '
        Me.cboHideErrors.Items.AddRange(New Object() {"Off", "RemoteOnly"})
        Me.cboHideErrors.Location = New System.Drawing.Point(124, 105)
        Me.cboHideErrors.Name = "cboHideErrors"
        Me.cboHideErrors.Size = New System.Drawing.Size(95, 21)
        Me.cboHideErrors.TabIndex = 62
        Me.cboHideErrors.Tag = "CEMODE"
        Me.cboHideErrors.Text = "Off"
        Me.ToolTip1.SetToolTip(Me.cboHideErrors, "Logging level for Data Layer")
        '
        'cmdStoreEncrypted
        '
        Me.cmdStoreEncrypted.Location = New System.Drawing.Point(562, 350)
        Me.cmdStoreEncrypted.Name = "cmdStoreEncrypted"
        Me.cmdStoreEncrypted.Size = New System.Drawing.Size(112, 23)
        Me.cmdStoreEncrypted.TabIndex = 61
        Me.cmdStoreEncrypted.Text = "Store"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(26, 352)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(113, 13)
        Me.Label136.TabIndex = 60
        Me.Label136.Text = "Store Encrypted Value"
        '
        'txtEncryptWhat
        '
        Me.txtEncryptWhat.Location = New System.Drawing.Point(312, 350)
        Me.txtEncryptWhat.Name = "txtEncryptWhat"
        Me.txtEncryptWhat.Size = New System.Drawing.Size(190, 20)
        Me.txtEncryptWhat.TabIndex = 59
        '
        'txtEncryptID
        '
        Me.txtEncryptID.Location = New System.Drawing.Point(156, 350)
        Me.txtEncryptID.Name = "txtEncryptID"
        Me.txtEncryptID.Size = New System.Drawing.Size(63, 20)
        Me.txtEncryptID.TabIndex = 57
        Me.txtEncryptID.Text = "8"
        '
        'Label126
        '
        Me.Label126.Location = New System.Drawing.Point(316, 13)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(600, 23)
        Me.Label126.TabIndex = 56
        Me.Label126.Text = "<-- auto-expires 20 minutes after site is published;  remove password to disable " & _
    "this account; use LC to login!"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkContentSnapshots
        '
        Me.chkContentSnapshots.Checked = True
        Me.chkContentSnapshots.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkContentSnapshots.Location = New System.Drawing.Point(28, 192)
        Me.chkContentSnapshots.Name = "chkContentSnapshots"
        Me.chkContentSnapshots.Size = New System.Drawing.Size(401, 24)
        Me.chkContentSnapshots.TabIndex = 55
        Me.chkContentSnapshots.Tag = "TakeContentSnapshots"
        Me.chkContentSnapshots.Text = "Take Content Snapshots when publishing"
        Me.ToolTip1.SetToolTip(Me.chkContentSnapshots, resources.GetString("chkContentSnapshots.ToolTip"))
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(26, 269)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(418, 23)
        Me.Label71.TabIndex = 54
        Me.Label71.Text = "Application log path is specified on the Members tab"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkYuleTide
        '
        Me.chkYuleTide.Checked = True
        Me.chkYuleTide.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkYuleTide.Location = New System.Drawing.Point(29, 222)
        Me.chkYuleTide.Name = "chkYuleTide"
        Me.chkYuleTide.Size = New System.Drawing.Size(150, 24)
        Me.chkYuleTide.TabIndex = 53
        Me.chkYuleTide.Tag = "YULETIDE"
        Me.chkYuleTide.Text = "Daily Heartbeat"
        Me.ToolTip1.SetToolTip(Me.chkYuleTide, "Enables daily aggregate pulse report to SWS")
        '
        'chkPDB
        '
        Me.chkPDB.Location = New System.Drawing.Point(295, 162)
        Me.chkPDB.Name = "chkPDB"
        Me.chkPDB.Size = New System.Drawing.Size(94, 24)
        Me.chkPDB.TabIndex = 52
        Me.chkPDB.Tag = "CopyPDBFiles"
        Me.chkPDB.Text = "Deploy PDBs"
        Me.ToolTip1.SetToolTip(Me.chkPDB, "Deploy PDB files (errors include additional details for troubleshooting)")
        '
        'lblDALTrace
        '
        Me.lblDALTrace.Location = New System.Drawing.Point(117, 132)
        Me.lblDALTrace.Name = "lblDALTrace"
        Me.lblDALTrace.Size = New System.Drawing.Size(61, 23)
        Me.lblDALTrace.TabIndex = 51
        Me.lblDALTrace.Text = "DAL Trace"
        Me.lblDALTrace.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboDALTrace
        '
        Me.cboDALTrace.Items.AddRange(New Object() {"None", "Normal", "Verbose"})
        Me.cboDALTrace.Location = New System.Drawing.Point(182, 134)
        Me.cboDALTrace.Name = "cboDALTrace"
        Me.cboDALTrace.Size = New System.Drawing.Size(95, 21)
        Me.cboDALTrace.TabIndex = 50
        Me.cboDALTrace.Tag = "DALTraceLevel"
        Me.cboDALTrace.Text = "None"
        Me.ToolTip1.SetToolTip(Me.cboDALTrace, "Logging level for Data Layer")
        '
        'chkAppLogEnabled
        '
        Me.chkAppLogEnabled.Checked = True
        Me.chkAppLogEnabled.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAppLogEnabled.Location = New System.Drawing.Point(28, 132)
        Me.chkAppLogEnabled.Name = "chkAppLogEnabled"
        Me.chkAppLogEnabled.Size = New System.Drawing.Size(96, 24)
        Me.chkAppLogEnabled.TabIndex = 49
        Me.chkAppLogEnabled.Tag = "sfPMSTraceEnabled"
        Me.chkAppLogEnabled.Text = "Log Enabled"
        Me.ToolTip1.SetToolTip(Me.chkAppLogEnabled, "Page Trace accessible from IIS server Only")
        '
        'btnCleanupTraceLogs
        '
        Me.btnCleanupTraceLogs.Location = New System.Drawing.Point(553, 132)
        Me.btnCleanupTraceLogs.Name = "btnCleanupTraceLogs"
        Me.btnCleanupTraceLogs.Size = New System.Drawing.Size(112, 23)
        Me.btnCleanupTraceLogs.TabIndex = 48
        Me.btnCleanupTraceLogs.Text = "Cleanup Logs Now"
        '
        'nudTraceLogNoOfDays
        '
        Me.nudTraceLogNoOfDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTraceLogNoOfDays.Location = New System.Drawing.Point(507, 133)
        Me.nudTraceLogNoOfDays.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.nudTraceLogNoOfDays.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudTraceLogNoOfDays.Name = "nudTraceLogNoOfDays"
        Me.nudTraceLogNoOfDays.Size = New System.Drawing.Size(40, 22)
        Me.nudTraceLogNoOfDays.TabIndex = 47
        Me.nudTraceLogNoOfDays.Tag = "TraceLogNoOfDays"
        Me.nudTraceLogNoOfDays.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'lblTraceLogNoOfDays
        '
        Me.lblTraceLogNoOfDays.Location = New System.Drawing.Point(292, 132)
        Me.lblTraceLogNoOfDays.Name = "lblTraceLogNoOfDays"
        Me.lblTraceLogNoOfDays.Size = New System.Drawing.Size(210, 23)
        Me.lblTraceLogNoOfDays.TabIndex = 46
        Me.lblTraceLogNoOfDays.Text = "No of days to maintain application Logs:"
        Me.lblTraceLogNoOfDays.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkTraceLocal
        '
        Me.chkTraceLocal.Checked = True
        Me.chkTraceLocal.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTraceLocal.Location = New System.Drawing.Point(205, 163)
        Me.chkTraceLocal.Name = "chkTraceLocal"
        Me.chkTraceLocal.Size = New System.Drawing.Size(84, 23)
        Me.chkTraceLocal.TabIndex = 45
        Me.chkTraceLocal.Tag = "TraceLocal"
        Me.chkTraceLocal.Text = "Local Only"
        Me.ToolTip1.SetToolTip(Me.chkTraceLocal, "Page Trace accessible from IIS server Only")
        '
        'chkPageTrace
        '
        Me.chkPageTrace.Location = New System.Drawing.Point(119, 162)
        Me.chkPageTrace.Name = "chkPageTrace"
        Me.chkPageTrace.Size = New System.Drawing.Size(88, 24)
        Me.chkPageTrace.TabIndex = 44
        Me.chkPageTrace.Tag = "TraceEnabled"
        Me.chkPageTrace.Text = "Page Trace"
        Me.ToolTip1.SetToolTip(Me.chkPageTrace, "Enable Page Trace")
        '
        'chkASPXDbg
        '
        Me.chkASPXDbg.Location = New System.Drawing.Point(28, 162)
        Me.chkASPXDbg.Name = "chkASPXDbg"
        Me.chkASPXDbg.Size = New System.Drawing.Size(94, 24)
        Me.chkASPXDbg.TabIndex = 43
        Me.chkASPXDbg.Tag = "ASPDBG"
        Me.chkASPXDbg.Text = "ASPX Debug"
        Me.ToolTip1.SetToolTip(Me.chkASPXDbg, "Dynamic Debug Enabled")
        '
        'ctisfPMSLogFN
        '
        Me.ctisfPMSLogFN.Caption = "Web Application Log File"
        Me.ctisfPMSLogFN.Enabled = False
        Me.ctisfPMSLogFN.LabelWidth = 136
        Me.ctisfPMSLogFN.Location = New System.Drawing.Point(29, 295)
        Me.ctisfPMSLogFN.Name = "ctisfPMSLogFN"
        Me.ctisfPMSLogFN.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ctisfPMSLogFN.Size = New System.Drawing.Size(426, 20)
        Me.ctisfPMSLogFN.StateMsg = Nothing
        Me.ctisfPMSLogFN.TabIndex = 42
        Me.ctisfPMSLogFN.Tag = "sfPMSTraceFn"
        Me.ctisfPMSLogFN.Tip = "Web Application Log File"
        Me.ctisfPMSLogFN.Value = ""
        '
        'CtiStarterPW
        '
        Me.CtiStarterPW.Caption = """BradenexSetup"" Password"
        Me.CtiStarterPW.LabelWidth = 136
        Me.CtiStarterPW.Location = New System.Drawing.Point(16, 16)
        Me.CtiStarterPW.Name = "CtiStarterPW"
        Me.CtiStarterPW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.CtiStarterPW.Size = New System.Drawing.Size(296, 20)
        Me.CtiStarterPW.StateMsg = Nothing
        Me.CtiStarterPW.TabIndex = 38
        Me.CtiStarterPW.Tag = "StarterUserPW"
        Me.CtiStarterPW.Tip = "The password for the sfPMS ""BradenexSetup"" login -- set blank to disable"
        Me.CtiStarterPW.Value = "$$SQLSERVER$$123"
        '
        'CfgTextItem2
        '
        Me.CfgTextItem2.Caption = "SQL ""Bradenex"" Password"
        Me.CfgTextItem2.LabelWidth = 136
        Me.CfgTextItem2.Location = New System.Drawing.Point(16, 42)
        Me.CfgTextItem2.Name = "CfgTextItem2"
        Me.CfgTextItem2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.CfgTextItem2.Size = New System.Drawing.Size(296, 20)
        Me.CfgTextItem2.StateMsg = Nothing
        Me.CfgTextItem2.TabIndex = 40
        Me.CfgTextItem2.Tag = "BradenexSQLPW"
        Me.CfgTextItem2.Tip = "The password for the SQL ""Bradenex"" login -- set blank for automatic random passw" & _
    "ords"
        Me.CfgTextItem2.Value = ""
        '
        'tpIIS
        '
        Me.tpIIS.Controls.Add(Me.chkDisableIISCfg)
        Me.tpIIS.Controls.Add(Me.cmdCleanIISTempFiles)
        Me.tpIIS.Controls.Add(Me.CheckBox8)
        Me.tpIIS.Controls.Add(Me.Label135)
        Me.tpIIS.Controls.Add(Me.CfgiisSiteName)
        Me.tpIIS.Controls.Add(Me.lblAppPoolState)
        Me.tpIIS.Controls.Add(Me.lblAppPoolManagedInfo)
        Me.tpIIS.Controls.Add(Me.chk32BitMode)
        Me.tpIIS.Controls.Add(Me.lblAppPoolInfo)
        Me.tpIIS.Controls.Add(Me.ctiAppPoolName)
        Me.tpIIS.Controls.Add(Me.Label95)
        Me.tpIIS.Controls.Add(Me.Label23)
        Me.tpIIS.Controls.Add(Me.cboVSPDMode)
        Me.tpIIS.Controls.Add(Me.ctiMainIIS)
        Me.tpIIS.Controls.Add(Me.Label25)
        Me.tpIIS.Controls.Add(Me.ctiAppRoot)
        Me.tpIIS.Controls.Add(Me.btnSelectIISApplication)
        Me.tpIIS.Controls.Add(Me.ctiWebConfigPath)
        Me.tpIIS.Location = New System.Drawing.Point(4, 22)
        Me.tpIIS.Name = "tpIIS"
        Me.tpIIS.Padding = New System.Windows.Forms.Padding(3)
        Me.tpIIS.Size = New System.Drawing.Size(1074, 465)
        Me.tpIIS.TabIndex = 10
        Me.tpIIS.Text = "IIS"
        Me.tpIIS.UseVisualStyleBackColor = True
        '
        'chkDisableIISCfg
        '
        Me.chkDisableIISCfg.Location = New System.Drawing.Point(192, 350)
        Me.chkDisableIISCfg.Name = "chkDisableIISCfg"
        Me.chkDisableIISCfg.Size = New System.Drawing.Size(432, 25)
        Me.chkDisableIISCfg.TabIndex = 83
        Me.chkDisableIISCfg.Tag = "DisableIISCfg"
        Me.chkDisableIISCfg.Text = "Disable IIS Configuration (handled manually)"
        '
        'cmdCleanIISTempFiles
        '
        Me.cmdCleanIISTempFiles.Location = New System.Drawing.Point(609, 317)
    End Sub

End Class
