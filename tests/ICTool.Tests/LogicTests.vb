Imports System.IO
Imports System.ServiceProcess

' cfgLogic's SQL, RS, service, farm and file members, run up to the hosts this machine lacks.
Public Class LogicTests

    Private Shared Function Capture(ByVal action As Action) As List(Of String)
        Dim msgs As New List(Of String)
        Dim onMsg As cfgLogic.LogMsgEventHandler = Sub(m) msgs.Add(m)
        Dim onStatus As cfgLogic.StatusEventHandler = Sub(m) msgs.Add(m)
        Dim onAssert As cfgLogic.AssertEventHandler = Sub(m) msgs.Add("ASSERT " & m)
        AddHandler cfgLogic.LogMsg, onMsg
        AddHandler cfgLogic.Status, onStatus
        AddHandler cfgLogic.Assert, onAssert
        Try
            action()
        Finally
            RemoveHandler cfgLogic.LogMsg, onMsg
            RemoveHandler cfgLogic.Status, onStatus
            RemoveHandler cfgLogic.Assert, onAssert
        End Try
        Return msgs
    End Function

    ' Test SQL: the connection to the configured server fails, is logged, and every state stays
    ' unknown (RS not yet prepared while RS is enabled).
    <Fact>
    Public Sub TestSqlReportsTheMissingServer()
        cfgLogic.SetCfgItemValue("SQLSERVER", "127.0.0.1,1")
        cfgLogic.SetCfgItemValue("DisableRS", "False")
        Dim needNew As Boolean, sf, solApp, solSys, rs, pds As cfgLogic.DBState
        Dim result As String = Nothing
        Dim msgs = Capture(Sub() result = cfgLogic.TestSql(needNew, sf, solApp, solSys, rs, pds))
        Assert.Equal("Could not connect", result)
        Assert.Equal(cfgLogic.DBState.Unknown, sf)
        Assert.Equal(cfgLogic.DBState.NotYetPrepared, rs)
        Assert.Contains(msgs, Function(m) m.StartsWith("Unable to connect to SQL Server [127.0.0.1,1]"))
        Assert.Equal(String.Empty, cfgLogic.StateToMsg(cfgLogic.DBState.Unknown))
        Assert.NotEqual(String.Empty, cfgLogic.StateToMsg(cfgLogic.DBState.DoesNotExist))
    End Sub

    ' xsfConfig keys: nothing is read or stored without the server, and the caller hears so.
    <Fact>
    Public Sub ConfigKeysNeedTheServer()
        cfgLogic.SetCfgItemValue("SQLSERVER", "127.0.0.1,1")
        Assert.Equal(String.Empty, cfgLogic.GetCfgKeyValFromDB("sfdocsys", "DSLDBVersion"))
        Assert.False(cfgLogic.SaveCfgKeyValToDB("sfdocsys", "LastPublishedVersion", "1.0"))
    End Sub

    ' RS buttons: configuring an unreachable report server fails through an assertion.
    <Fact>
    Public Sub RSConfigReportsTheMissingReportServer()
        cfgLogic.SetCfgItemValue("SQLRSSERVER", "127.0.0.1:1")
        cfgLogic.SetCfgItemValue("SSRSPROTOCOL", "http")
        cfgLogic.SetCfgItemValue("SQLRSAPP", "ReportServer")
        Assert.Equal("http://127.0.0.1:1/ReportServer/ReportService2005.asmx", cfgLogic.GetRSConnection().Url)
        Dim ok As Boolean = True
        Dim msgs = Capture(Sub() ok = cfgLogic.RSConfig())
        Assert.False(ok)
        Assert.Contains(msgs, Function(m) m.StartsWith("ASSERT Report server configuration failed"))
    End Sub

    ' Service buttons: with no service manager here the status is unknown and a stop fails,
    ' logged, without an exception; no leftover process means StopProcess succeeds.
    <Fact>
    Public Sub ServicesFailOnlyAtTheServiceManager()
        Dim stopped As Boolean = True
        Dim msgs = Capture(Sub()
                               Assert.Equal(CType(0, ServiceControllerStatus), cfgLogic.GetServiceStatus("sfATC", ""))
                               stopped = cfgLogic.StopService("sfATC", "")
                           End Sub)
        Assert.False(stopped)
        Assert.Contains(msgs, Function(m) m.StartsWith("Service sfATC on  could not be stopped"))
        Assert.True(cfgLogic.StopProcess("no-such-program-" & Guid.NewGuid().ToString("N"), Environment.MachineName, "/"))
    End Sub

    ' Running a task logs all its output, up to the last line, once it has ended (more output
    ' than a pipe holds, so the task is still running when the reading starts).
    <Fact>
    Public Sub RunTaskAndWaitLogsAllTheOutput()
        Dim msgs = Capture(Sub() cfgLogic.RunTaskAndWait("/bin/sh", "-c ""head -c 1200000 /dev/zero | tr '\0' x | fold -w 10000; echo done""", ""))
        Assert.Contains(msgs, Function(m) m.Length = 1200004 AndAlso m.EndsWith("done"))
        Assert.Contains("/bin/sh Task Ended, 0", msgs)
    End Sub

    ' Farm members: the first active member becomes the current site, and its host name picks the
    ' per-machine resource file.
    <Fact>
    Public Sub FirstActiveMemberPicksTheSiteResources()
        Dim cd As String = Path.Combine(Path.GetTempPath(), "ictool-cd-" & Guid.NewGuid().ToString("N"))
        Dim machineData = Path.Combine(cd, "cfgTool", "data", Environment.MachineName)
        Directory.CreateDirectory(machineData)
        File.WriteAllText(Path.Combine(machineData, "web1.example.com^8443-wrapup.sql"), "--")
        cfgLogic.SetCfgItemValue("INSTALLCDPATH", cd)
        Dim ctl As New ConfigControl
        ctl.FarmPoint.AddFarmPointRow("0", "00", "SHARED", "CFG", 443, "shared.example.com", True, "C:\sfPMS", "C:\logs\sf.log", "DF", 30, 90, "", "", "", "XX", "")
        ctl.FarmPoint.AddFarmPointRow("W", "30", "OLDWEB", "sfPMS", 443, "old.example.com", True, "", "", "FM", -1, -1, "", "", "", "XX", "")
        ctl.FarmPoint.AddFarmPointRow("W", "40", "WEB1", "", 8443, "web1.example.com:8443", True, "", "", "SS", -1, -1, "", "", "", "A", "")

        cfgLogic.ResolveGlobalSiteResources(ctl.FarmPoint)

        Assert.Equal("WEB1", cfgLogic.GetCfgItemValue("HostServerName"))
        Assert.Equal("web1.example.com^8443", cfgLogic.ATCConfigFileHostName("^"c))
        Assert.EndsWith("web1.example.com^8443-wrapup.sql", cfgLogic.GetInstallCDResource("wrapup.sql"))
        Assert.Equal(3, cfgLogic.controlData.FarmPoint.Count)
    End Sub

    ' Dynamics SL application files: copied from the install path's Solomon folder into the
    ' Solomon root only while the Dynamics SL integration is enabled.
    <Fact>
    Public Sub SolomonFilesAreCopiedOnlyWithDynamicsSLEnabled()
        Dim root As String = Path.Combine(Path.GetTempPath(), "ictool-sol-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(root, "cd", "Solomon"))
        File.WriteAllText(Path.Combine(root, "cd", "Solomon", "sfsl.dll"), "dll")
        Directory.CreateDirectory(Path.Combine(root, "sol"))
        cfgLogic.SetCfgItemValue("INSTALLCDPATH", Path.Combine(root, "cd"))
        cfgLogic.SetCfgItemValue("SOLBASEPATH", Path.Combine(root, "sol"))
        Try
            cfgLogic.SetCfgItemValue("EnableDynamicsSL", "False")
            Assert.False(cfgLogic.UpdateSolomonFiles())
            Assert.False(File.Exists(Path.Combine(root, "sol", "sfsl.dll")))
            cfgLogic.SetCfgItemValue("EnableDynamicsSL", "True")
            Assert.True(cfgLogic.UpdateSolomonFiles())
            Assert.Equal("dll", File.ReadAllText(Path.Combine(root, "sol", "sfsl.dll")))
            Assert.True(Directory.Exists(Path.Combine(root, "sol", "SF")))
        Finally
            cfgLogic.SetCfgItemValue("EnableDynamicsSL", "")
        End Try
    End Sub

End Class
