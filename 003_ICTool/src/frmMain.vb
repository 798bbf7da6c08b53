' Declares, for a Windows Forms window derived from Form and implementing IMainCFGForm, the
' controls of a tabbed layout and a set of state fields. The controls include tab pages, two
' TabControl fields, group boxes, labels, text boxes, numeric spinners, check boxes, combo and
' list boxes, a grid, file dialogs and two ContextMenu objects with their MenuItem entries. Each
' control is held in a Friend WithEvents field, so handlers declared with a Handles clause on
' these fields follow whatever object the field currently holds. The Protected, Private and Dim
' fields at the end hold flags, a registry key, a worker thread, counters and strings, and all
' start at their type defaults (False, 0 or Nothing) until assigned.
Imports System.Threading
Imports System.Web.Services.Protocols
Imports System.Net.Sockets
Imports ICTool.CfgLogic
Imports System.Net.Mail
Imports System.Net.Mime

Imports System.Security.Cryptography.X509Certificates
Imports Bradenex.DashboardRemoteInterface.DataTypes
Imports System.IO.Compression
Imports Bradenex.DashboardRemoteInterface
Imports ICTool.clsConnector
Imports System.Data.SqlClient
Imports System.Diagnostics.Eventing
Imports Microsoft.Win32
Imports Bradenex.Configuration.TypeDefinitions
Imports ICTool.CfgLogic.XTSLogic
Imports System.Data.Common


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    Implements IMainCFGForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any code in the same assembly reach each control directly; because of
    ''' WithEvents, setting the field detaches Handles-wired handlers from the previous object and
    ''' attaches them to the new one, and setting it to Nothing leaves those handlers attached to
    ''' nothing.
    ''' </summary>
    Friend WithEvents tcMain As System.Windows.Forms.TabControl
    Friend WithEvents tpWelcome As System.Windows.Forms.TabPage
    Friend WithEvents tpStart As System.Windows.Forms.TabPage
    Friend WithEvents tpSQL As System.Windows.Forms.TabPage
    Friend WithEvents tpjVue As System.Windows.Forms.TabPage
    Friend WithEvents tpATC As System.Windows.Forms.TabPage
    Friend WithEvents tpSMTP As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' OpenFileDialog here and SaveFileDialog below are modal when shown with ShowDialog, which
    ''' blocks until the user closes the dialog and returns a DialogResult; a chosen path is only
    ''' meaningful after an OK result.
    ''' </summary>
    Friend WithEvents fdOpenSettings As System.Windows.Forms.OpenFileDialog
    Friend WithEvents txtConfigFN As System.Windows.Forms.TextBox
    Friend WithEvents cmdCreate As Button
    Friend WithEvents cmdTestSql As Button
    Friend WithEvents txtSqlInfo As TextBox
    Friend WithEvents tpFinish As TabPage
    Friend WithEvents Label3 As Label
    Friend WithEvents cmdUpdate As Button
    Friend WithEvents chkAutoSave As CheckBox
    Friend WithEvents CmdToStart As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents txtServerNow As TextBox
    Friend WithEvents tpSFPMS As TabPage
    ''' <summary>
    ''' NumericUpDown holds a Decimal Value that must stay between Minimum and Maximum, which
    ''' default to 0 and 100; assigning a Value outside that range throws
    ''' ArgumentOutOfRangeException rather than clamping.
    ''' </summary>
    Friend WithEvents spnMaxMailKB As NumericUpDown
    Friend WithEvents Label19 As Label
    Friend WithEvents cmdToSMTP As Button
    Friend WithEvents cmdToFinish As Button
    Friend WithEvents cmdATCMSI As Button
    Friend WithEvents ctiWebConfigPath As CfgTextItem
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents Label21 As Label
    Friend WithEvents txtATCIP As TextBox
    Friend WithEvents cmdInstallJVUE As Button
    Friend WithEvents cmdATCService As Button
    Friend WithEvents ctiSQL As CfgTextItem
    Friend WithEvents ctiATC As CfgTextItem
    Friend WithEvents ctiDBN As CfgTextItem
    Friend WithEvents ctiRSDBN As CfgTextItem
    Friend WithEvents ctiAppRoot As CfgTextItem
    Friend WithEvents ctiSolDBN As CfgTextItem
    Friend WithEvents ctiMailFrom As CfgTextItem
    Friend WithEvents ctiMailErrors As CfgTextItem
    Friend WithEvents ctiMailAttach As CfgTextItem
    Friend WithEvents Label2 As Label
    Friend WithEvents ctiDashboardName As CfgTextItem
    Friend WithEvents ctiSolSysDBN As CfgTextItem
    Friend WithEvents ctiATCConfigPath As CfgTextItem
    ''' <summary>
    ''' These two fields are typed as AutoService rather than CheckBox, so only the members of that
    ''' type are available through them.
    ''' </summary>
    Friend WithEvents chkATCAutoStart As AutoService
    Friend WithEvents chkJVueAutoStart As AutoService
    Friend WithEvents tpSol As TabPage
    Friend WithEvents cmdToSol As Button
    Friend WithEvents cmdToSQL2 As Button
    Friend WithEvents ctiCDPath As CfgTextItem
    Friend WithEvents ctiDeltaMNU As CfgTextItem
    Friend WithEvents CtiStarterPW As CfgTextItem
    Friend WithEvents cmdTestRSCredentials As Button
    Friend WithEvents ctiSQLRSServer As CfgTextItem
    Friend WithEvents ctiSQLHost As CfgTextItem
    Friend WithEvents chkDisableRS As CheckBox
    Friend WithEvents chkUpdRS As CheckBox
    Friend WithEvents lblTraceLogNoOfDays As Label
    Friend WithEvents nudTraceLogNoOfDays As NumericUpDown
    Friend WithEvents btnCleanupTraceLogs As Button
    Friend WithEvents mnuPackageErrorsAsWarnings As MenuItem
    Friend WithEvents ctiATC2SiteHostPath As CfgTextItem
    Friend WithEvents cmdTestMail As Button
    Friend WithEvents lblJobInfo As Label
    Friend WithEvents lbSqlJob As ListBox
    ''' <summary>
    ''' ContextMenu and MenuItem are the older Windows Forms menu classes, not ContextMenuStrip and
    ''' ToolStripMenuItem; each MenuItem raises its own Click event, which is what a Handles clause
    ''' on these fields would receive.
    ''' </summary>
    Friend WithEvents cmSQLJobs As ContextMenu
    Friend WithEvents mnuCreateJob As MenuItem
    Friend WithEvents MenuItem9 As MenuItem
    Friend WithEvents mnuRunJob As MenuItem
    Friend WithEvents lblDatabaseInfo As Label
    Friend WithEvents txtNewArchiveDBN As TextBox
    Friend WithEvents lblArchiveDatabase As ListBox
    ''' <summary>
    ''' DataGridView shows whatever is bound to its DataSource or added to its Rows; with nothing
    ''' bound it displays an empty grid.
    ''' </summary>
    Friend WithEvents griddata As DataGridView
    Friend WithEvents cmdCreateArchiveDB As Button
    Friend WithEvents cmArchive As ContextMenu
    Friend WithEvents mnuArchive As MenuItem
    Friend WithEvents MenuItemA9 As MenuItem
    Friend WithEvents mnuCreateDatabase As MenuItem
    Friend WithEvents fdSaveAs As SaveFileDialog
    Friend WithEvents MenuItem6 As MenuItem
    Friend WithEvents mnuSave As MenuItem
    Friend WithEvents chkAppLogEnabled As CheckBox
    Friend WithEvents cfgSQLROPW As CfgTextItem
    Friend WithEvents cboDALTrace As ComboBox
    Friend WithEvents lblDALTrace As Label
    Friend WithEvents NumericUpDown3 As NumericUpDown
    Friend WithEvents lblSQLTimeOut As Label
    Friend WithEvents cmdOpen As Button
    Friend WithEvents lbxVersions As ListBox
    Friend WithEvents lblPort2 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents spnMaxReqLen As NumericUpDown
    Friend WithEvents lblMaxMB As Label
    Friend WithEvents chkRedefineFTX As CheckBox
    Friend WithEvents chkEnableDynamics As CheckBox
    Friend WithEvents mnuViewInstallBase As MenuItem
    ''' <summary>
    ''' A second TabControl field alongside tcMain; a TabPage appears only in the TabControl whose
    ''' TabPages collection contains it.
    ''' </summary>
    Friend WithEvents tcsfPMS As TabControl
    Friend WithEvents tpCache As TabPage
    Friend WithEvents Label4 As Label
    Friend WithEvents spnLookupResults As NumericUpDown
    Friend WithEvents Label10 As Label
    Friend WithEvents spnPageData As NumericUpDown
    Friend WithEvents Label11 As Label
    Friend WithEvents tpSession As TabPage
    Friend WithEvents Label12 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents CfgTextItem6 As CfgTextItem
    Friend WithEvents CfgTextItem7 As CfgTextItem
    Friend WithEvents Label13 As Label
    Friend WithEvents NumericUpDown2 As NumericUpDown
    Friend WithEvents Label15 As Label
    Friend WithEvents cboREncoding As ComboBox
    Friend WithEvents cbofEncoding As ComboBox
    Friend WithEvents chkValidateRequests As CheckBox
    Friend WithEvents Label16 As Label
    Friend WithEvents txtWeatherStartAt As TextBox
    Friend WithEvents chkPJEmployeeSynch As CheckBox
    Friend WithEvents ctiDeploymentBranding As CfgTextItem
    Friend WithEvents Label42 As Label
    Friend WithEvents lbATCSites As ListBox
    Friend WithEvents Label43 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label44 As Label
    Friend WithEvents NumericUpDown7 As NumericUpDown
    Friend WithEvents chkDisableATC As CheckBox
    Friend WithEvents mnuTemplateTool As MenuItem
    Friend WithEvents chkJVueRequiresSSL As CheckBox
    Friend WithEvents chkATC2SiteViaSSL As CheckBox
    Friend WithEvents tpCatalog As TabPage
    Friend WithEvents ctiDisabledForGZ As CfgTextItem
    Friend WithEvents Label18 As Label
    Friend WithEvents cboSSRSProtocol As ComboBox
    Friend WithEvents Label51 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents NumericUpDown11 As NumericUpDown
    Friend WithEvents spnATCWorkStopAt As NumericUpDown
    Friend WithEvents spnATCWorkStartAt As NumericUpDown
    Friend WithEvents Label45 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents NumericUpDown8 As NumericUpDown
    Friend WithEvents NumericUpDown9 As NumericUpDown
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Label47 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents Label49 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents NumericUpDown10 As NumericUpDown
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents CheckBox7 As CheckBox
    Friend WithEvents Label55 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents NumericUpDown14 As NumericUpDown
    Friend WithEvents ctiDispositionNoticesTo As CfgTextItem
    Friend WithEvents cmdMakePFXCert As Button
    Friend WithEvents Label57 As Label
    Friend WithEvents NumericUpDown15 As NumericUpDown
    Friend WithEvents chkYuleTide As CheckBox
    Friend WithEvents Label58 As Label
    Friend WithEvents NumericUpDown16 As NumericUpDown
    Friend WithEvents Label59 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents chkDiscardAllStateData As CheckBox
    Friend WithEvents chkTakeOffline As CheckBox
    Friend WithEvents chkBringSiteOnline As CheckBox
    Friend WithEvents lblMaxCatFz As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents spnMaxCatFZ As NumericUpDown
    Friend WithEvents lblSQLDirect As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents spnSQLDirectKB As NumericUpDown
    Friend WithEvents Label66 As Label
    Friend WithEvents tpAgents As TabPage
    Friend WithEvents ctiAcceptedAgents As CfgTextItem
    Friend WithEvents chkUsePowerUX As CheckBox
    Friend WithEvents chkTinyMCE As CheckBox
    Friend WithEvents cfgATCSvcName As CfgTextItem
    Friend WithEvents chkDisableIISCfg As CheckBox
    Friend WithEvents lblATCLogDays As Label
    Friend WithEvents NumericUpDown13 As NumericUpDown
    Friend WithEvents cboHideErrors As ComboBox
    Friend WithEvents Label144 As Label
    Friend WithEvents toEntra As TabPage
    Friend WithEvents Label145 As Label
    Friend WithEvents GroupBox12 As GroupBox
    Friend WithEvents CfgTextItem1 As CfgTextItem
    Friend WithEvents CfgTextItem16 As CfgTextItem
    Friend WithEvents CheckBox9 As CheckBox
    Friend WithEvents CheckBox10 As CheckBox
    Friend WithEvents GroupBox13 As GroupBox
    Friend WithEvents Label146 As Label
    Friend WithEvents NumericUpDown24 As NumericUpDown
    Friend WithEvents Label149 As Label
    Friend WithEvents Label150 As Label
    Friend WithEvents Label151 As Label
    Friend WithEvents NumericUpDown26 As NumericUpDown
    Friend WithEvents Label106 As Label
    Friend WithEvents Label107 As Label

    ''' <summary>
    ''' Protected Friend makes the flag visible both to derived classes and to the rest of the
    ''' assembly; as a Boolean it reads False until some code sets it.
    ''' </summary>
    Protected Friend FormReady As Boolean
    ''' <summary>
    ''' Holds Nothing until an instance is assigned, so any member access through it before that
    ''' raises a NullReferenceException.
    ''' </summary>
    Protected swsCl As Bradenex.SWSClient.SWSClient
    Protected strOrigTitle As String
    ''' <summary>
    ''' These three Protected flags start False, so any behaviour gated on them stays off unless
    ''' code sets them.
    ''' </summary>
    Protected BypassLoadChecks As Boolean
    Protected SilentUI As Boolean
    Protected AutoPublish As Boolean
    ''' <summary>
    ''' ReadOnly allows assignment only in this declaration or in a constructor of this class; with
    ''' no initializer it stays Nothing unless a constructor assigns it.
    ''' </summary>
    Private ReadOnly sfDatabaseNameCFGTag As String
    ''' <summary>
    ''' RegistryKey wraps an operating system handle and implements IDisposable, so a key opened
    ''' into this field should be closed or disposed once it is no longer needed.
    ''' </summary>
    Friend oReg As RegistryKey
    ''' <summary>
    ''' Dim at class level makes the field Private; a Thread object can be started only once, so
    ''' running work again needs a new Thread assigned here.
    ''' </summary>
    Dim WorkThread As Thread

    ''' <summary>
    ''' Private string fields that read Nothing until assigned; comparing them before assignment
    ''' compares against Nothing.
    ''' </summary>
    Dim LatestBuild As String
    Dim LocalBuild As String
    ''' <summary>
    ''' Private integer fields that start at 0 and keep their values for the lifetime of the form
    ''' instance.
    ''' </summary>
    Dim OldLength As Integer
    Dim FileTypeFormatFixupCount As Integer
    ''' <summary>
    ''' Like the other ReadOnly string, it can be set only in its declaration or a constructor and
    ''' otherwise remains Nothing.
    ''' </summary>
    Private ReadOnly CatalogLogoImageURI As String
End Class
