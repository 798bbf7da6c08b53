' Sets up the main form's construction and teardown: the constructor assigns default state before
' building the designer controls, and disposal releases the designer's component container before
' the base form cleans up.
Imports Utility = SharedUtilityToolkit.Utility
Imports Log = SharedUtilityToolkit.Log
Imports ICTool.CfgLogic
Imports System.Web

Imports System.DirectoryServices
Imports System.DirectoryServices.AccountManagement

Imports System.Text.RegularExpressions
Imports Bradenex.SWSClient
Imports Bradenex.ApplyPackageSupport
Imports Bradenex.DashboardRemoteInterface.Connectors
Imports Bradenex.DashboardRemoteInterface.Package
Imports System.Data.SqlClient
Imports Bradenex.SWSRestClient.DataContracts
Imports SharedUtilityToolkit.Desktop

Imports SWSPkg = Bradenex.Configuration.cfgSwsPkg
Imports ApiPkg = Bradenex.Configuration.cfgApiPkg

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    Implements IMainCFGForm

  ''' <summary>
  ''' Shared and compiled once for all instances; it accepts 4 to 32 characters drawn only from
  ''' letters, digits and the listed punctuation, with anchors requiring the whole string to match.
  ''' </summary>
  Private Shared sfPWTest As New Regex("^[-0-9a-zA-Z@#!=&/,`~%\$\?\^\*\(\)\+\.]{4,32}$", RegexOptions.Compiled)

  Public Sub New()
    ' Defaults are assigned before InitializeComponent, so they are already in place if code run
    ' during designer setup reads them.
    FormReady = False
    BypassLoadChecks = False
    SilentUI = False
    AutoPublish = False
    sfDatabaseNameCFGTag = "SQLDBN"
    LatestBuild = String.Empty
    LocalBuild = String.Empty
    OldLength = 0
    FileTypeFormatFixupCount = 3
    CatalogLogoImageURI = "sfimg.ashx/ck/c30fd1da-2581-41a1-a85f-c1721d406849/logo.gif"
    InitializeComponent()
  End Sub

  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing Then
      ' The components container may be Nothing, so it is checked before disposing.
      If components IsNot Nothing Then components.Dispose()
    End If
    MyBase.Dispose(disposing)
  End Sub

End Class
