Imports ICTool.CfgLogic

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents tcSQL As System.Windows.Forms.TabControl
    Friend WithEvents tpCheckSQL As System.Windows.Forms.TabPage
    Friend WithEvents tpSQLJobs As System.Windows.Forms.TabPage
    Friend WithEvents tpArchive As System.Windows.Forms.TabPage
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents tpRS1 As System.Windows.Forms.TabPage
    Friend WithEvents tpPDS As System.Windows.Forms.TabPage
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ctiSQLPDS As CfgTextItem
    Friend WithEvents ctiSQLPDSDBN As CfgTextItem
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents chkVendorSynch As System.Windows.Forms.CheckBox
    Friend WithEvents chkEmployeeSynch As System.Windows.Forms.CheckBox
    Friend WithEvents chkCustomerSynch As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents mnuCleanUpInstallBase As System.Windows.Forms.MenuItem
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents ctiSolomonFS As CfgTextItem
    Friend WithEvents mnuDocDoctor As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents chkATCInbox As System.Windows.Forms.CheckBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents tpPOP As System.Windows.Forms.TabPage
    Friend WithEvents chkReadMail As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CfgTextItem8 As CfgTextItem
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cfgPopServer As CfgTextItem
    Friend WithEvents cfgATCPopHelpURL As CfgTextItem
    Friend WithEvents chkAlertNoti As System.Windows.Forms.CheckBox
    Friend WithEvents ctiReportManagerAppName As CfgTextItem
    Friend WithEvents CfgATCCatalogTo As CfgTextItem
    Friend WithEvents CfgTextItem10 As CfgTextItem
    Friend WithEvents CtiRSCompHdr As CfgTextItem
End Class
