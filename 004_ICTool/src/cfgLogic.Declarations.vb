Imports Bradenex.Configuration

' The declarations of cfgLogic that its pieces and frmMain use: the states, the publish steps,
' the events the main form listens to, and the shared objects (configuration store, control
' data and package engine) created before the main form loads.
Partial Public Class cfgLogic

    Public Enum DBState
        Unknown
        DoesNotExist
        NotAppropriate
        NotYetPrepared
        Ready
        IncorrectTargetSchema
        NotCorrectServerVersion
        NoRecentBackup
        Exists
        FileNotFound
    End Enum

    ''' <summary>
    ''' One bit per publish step, shown by the Finish tab's check boxes. The second names are those
    ''' that PublishConfiguration raises; PublishDone marks no step.
    ''' </summary>
    <Flags()> Public Enum ConfigPublishSteps
        PublishDone = 0
        RunTakeOffline = 1
        RunUpdSolPMS = 2
        RunUpdSolEng = 4
        RunApplySFPackage = 8
        RunApplySolPackage = 16
        RunApplyXTSPackage = 32
        RunUpdATC = 64
        RunConfigureWebApp = 128
        RunWEBConfig = 256
        RunUpdRS = 512
        RunBringOnline = 1024
        OfflineScreen = RunTakeOffline
        sfPMSAppFiles = RunUpdSolPMS
        SolAppFiles = RunUpdSolEng
        sfPMSPackage = RunApplySFPackage
        SOLPackage = RunApplySolPackage
        XTSPackage = RunApplyXTSPackage
        ATCAppFiles = RunUpdATC
        IISConfig = RunConfigureWebApp
        sfPMSWebConfig = RunWEBConfig
        ReportFiles = RunUpdRS
        OnlineScreen = RunBringOnline
    End Enum

    Public Delegate Sub StatusEventHandler(ByVal msg As String)
    Public Delegate Sub AssertEventHandler(ByVal msg As String)
    Public Delegate Sub FatalEventHandler(ByVal msg As String)
    Public Delegate Sub LogMsgEventHandler(ByVal msg As String)
    Public Delegate Sub SetRangeMeterEventHandler(ByVal maxValue As Integer)
    Public Delegate Sub TakeOfflineDelegate(ByVal msg As String)
    Public Delegate Sub MakeOnlineDelegate(ByVal msg As String)

    Public Shared Event Increment()
    Public Shared Event UpdateConfigDs()
    Public Shared Event InnerThermometerPct(ByVal pct As Double)
    Public Shared Event SwitchConfigActive(ByVal publishStep As ConfigPublishSteps)
    Public Shared Event SwitchConfigParams(ByVal publishStep As ConfigPublishSteps)

    ''' <summary>The name of the farm member table saved in the configuration file.</summary>
    Public Const FarmMemberInfoTableName As String = "FarmPoint"

    ''' <summary>Separates the log entries of one loading of a configuration from the last.</summary>
    Public Shared ReadOnly LogBreaker As String = New String("-"c, 72)

    Public Shared ReadOnly oEngine As New SolUpdateEngine

    Shared Sub New()
        ConfigSupport = New cfgSupport
        controlData = New ConfigControl
    End Sub

    Public Shared ReadOnly Property dsConfig As ConfigStore
        Get
            Return ConfigSupport.dsConfig
        End Get
    End Property

    ''' <summary>
    ''' Reads the tool's control data (lists, defaults and mappings) from control.xml in the
    ''' install path's data folder. When the file is missing the control data stays empty.
    ''' </summary>
    Public Shared Sub LoadControlData()
        Dim fn As String = GetInstallCDResource("control.xml")
        Dim newData As New ConfigControl
        If System.IO.File.Exists(fn) Then
            newData.ReadXml(fn)
        Else
            RaiseEvent LogMsg("Control data not found: " & fn)
        End If
        controlData = newData
    End Sub

End Class

<Flags()> Public Enum BradenexPwdType
    Main = 1
    Reports = 2
    ICTOOL = 4
End Enum

''' <summary>
''' How a farm member's value is completed from the shared (default) member's: CopyDefault takes
''' the default for an empty value or puts it in place of a leading "~", CopyDefaultPath puts the
''' default's folder there, ServerName puts the member's server name in place of "$$".
''' </summary>
<Flags()> Public Enum CFGValueEnhancements
    CopyDefault = 1
    CopyDefaultPath = 2
    ServerName = 4
    RedirectPath = CopyDefault Or ServerName
    RedirectPathAddExt = CopyDefaultPath Or ServerName
    RedirectPathTrim = CopyDefault Or ServerName
End Enum
