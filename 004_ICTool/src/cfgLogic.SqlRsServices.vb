Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.ServiceProcess
Imports System.Management

' cfgLogic's members that the other pieces and frmMain call: SQL connection and database state,
' xsfConfig keys, Reporting Services, Windows services and processes, farm members and the files
' named per site.
Partial Public Class cfgLogic

    Public Shared PrePublishContentSnapshotTakenAt As Date = Date.MinValue

    ' Oldest full backup that still counts as recent, and the oldest SQL Server major version.
    Private Const RecentBackupDays As Integer = 7
    Private Const MinSqlServerMajorVersion As Integer = 10

#Region " SQL "

    ''' <summary>
    ''' An open connection to the server named by the config item (SQLSERVER, SQLRSSERVER,
    ''' SQLPDSERVER ...), or Nothing when it cannot be opened (the reason is logged).
    ''' </summary>
    Public Shared Function ConnectToSql(ByVal cfgItem As String) As SqlConnection
        ' The builder escapes the server name and password into the connection string. Every
        ' connection starts in master, so it opens even before the sfPMS database exists; callers
        ' such as TestSql and AssureBradenexLogin switch databases with ChangeDatabase.
        Dim csb As New SqlConnectionStringBuilder
        Dim serverName As String = GetCfgItemValue(cfgItem)
        Try
            csb.DataSource = serverName
            csb.InitialCatalog = "master"
            ' UseSQLBradenexICToolLogin selects SQL authentication as BradenexICTool with its
            ' stored password. Otherwise the Windows account running ICTool connects.
            If UseSQLBradenexICToolLogin Then
                csb.UserID = "BradenexICTool"
                csb.Password = GetBradenexPWD(BradenexPwdType.ICTOOL, True)
            Else
                csb.IntegratedSecurity = True
            End If
            ' Callers build further connections from ConnectionString (frmCloudStorage).
            csb.PersistSecurityInfo = True
            csb.ApplicationName = "ICTool"
            Dim cn As New SqlConnection(csb.ConnectionString)
            ' Open throws for an unreachable server or refused credentials, so a connection that
            ' is returned is always open. The caller owns it and must close it.
            cn.Open()
            Return cn
        Catch ex As Exception
            RaiseEvent LogMsg(String.Format("Unable to connect to SQL Server [{0}] ({1}): {2}", serverName, cfgItem, ex.Message))
            RaiseEvent Status("Unable to connect to SQL Server " & serverName)
            ' Failures are reported through LogMsg and Status, not thrown, so every caller tests
            ' the result for Nothing.
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' State of the sfPMS database (SQLDBN) on the command's server; also records its recovery
    ''' model, last full backup, snapshot isolation and the TEMPDB size.
    ''' </summary>
    Public Shared Function sfPMSDBState(ByVal cmd As SqlCommand) As DBState
        Dim dbn As String = GetCfgItemValue("SQLDBN")
        Try
            ' With a non-null command, DBExists uses that command's connection and leaves it open
            ' for the queries below.
            If Not DBExists(cmd, dbn) Then Return DBState.DoesNotExist
            ' Parameters left from an earlier user of the command would clash with @DBN, so they
            ' are cleared first. The one @DBN parameter then serves all the queries that name the
            ' database.
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@DBN", dbn)
            ' DATABASEPROPERTYEX returns sql_variant. CONVERT makes ExecuteScalar yield a plain
            ' string such as FULL or SIMPLE.
            cmd.CommandText = "SELECT CONVERT(varchar(60), DATABASEPROPERTYEX(@DBN, 'Recovery'))"
            LastRecoveryModel = CStr(NullToNothing(cmd.ExecuteScalar))
            ' Type 'D' picks full database backups from msdb's history. MAX gives NULL when there
            ' are none, and the next lines turn that into Date.MinValue.
            cmd.CommandText = "SELECT MAX(backup_finish_date) FROM msdb.dbo.backupset WHERE database_name = @DBN AND type = 'D'"
            Dim lastBackup As Object = cmd.ExecuteScalar
            LastFullDBBackup = If(lastBackup Is Nothing OrElse IsDBNull(lastBackup), Date.MinValue, CDate(lastBackup))
            cmd.CommandText = "SELECT snapshot_isolation_state_desc FROM sys.databases WHERE name = @DBN"
            LastTransactionSnapshotMode = CStr(NullToNothing(cmd.ExecuteScalar))
            ' Size is counted in 8 KB pages, so dividing by 128 gives MB. Type 0 selects data
            ' files only, so for example 25600 pages report 200.
            cmd.CommandText = "SELECT SUM(size) / 128 FROM tempdb.sys.database_files WHERE type = 0"
            LastTempDBDevMB = CStr(NullToNothing(cmd.ExecuteScalar))
            ' Clearing again keeps @DBN from reaching later texts that TestSql runs on this same
            ' command.
            cmd.Parameters.Clear()

            ' Val reads only the leading digits of the first dotted part. For example,
            ' "10.50.1600.1" gives 10, which passes, while "9.00.5000" gives 9 and
            ' NotCorrectServerVersion.
            Dim major As Integer = CInt(Val(cmd.Connection.ServerVersion.Split("."c)(0)))
            ' The checks run in a fixed order: server version, then preparation, then backup age.
            ' A server that is too old therefore reports that even when the database is also
            ' unprepared. The Last* values are recorded before any of these returns.
            If major < MinSqlServerMajorVersion Then Return DBState.NotCorrectServerVersion
            ' The three-part name looks for xsfConfig inside SQLDBN, whatever the connection's
            ' current database is.
            If Not DBObjectExists(cmd, dbn & ".dbo.xsfConfig") Then Return DBState.NotYetPrepared
            ' With no backup history, LastFullDBBackup is Date.MinValue and always fails this
            ' test. A backup finished 8 days ago gives NoRecentBackup, while one from 6 days ago
            ' passes.
            If LastFullDBBackup < Now.AddDays(-RecentBackupDays) Then Return DBState.NoRecentBackup
            Return DBState.Ready
        Catch ex As Exception
            ' Parameters are cleared on failure as well, so the shared command stays usable. Any
            ' error gives Unknown instead of throwing, but some Last* values may already have been
            ' updated.
            cmd.Parameters.Clear()
            RaiseEvent LogMsg("sfPMS database state: " & ex.Message)
            Return DBState.Unknown
        End Try
    End Function

    Private Shared Function NullToNothing(ByVal o As Object) As Object
        ' Both Nothing and DBNull become String.Empty, so CStr on the result never yields Nothing.
        ' Any other value passes through unchanged.
        If o Is Nothing OrElse IsDBNull(o) Then Return String.Empty
        Return o
    End Function

    ''' <summary>The message shown beside a database name; empty when nothing is wrong.</summary>
    Public Shared Function StateToMsg(ByVal state As DBState) As String
        Select Case state
            Case DBState.DoesNotExist : Return "Database does not exist"
            Case DBState.NotAppropriate : Return "Not an application database"
            Case DBState.NotYetPrepared : Return "Database is not yet prepared"
            Case DBState.IncorrectTargetSchema : Return "Default schema must be dbo"
            Case DBState.NotCorrectServerVersion : Return "SQL Server requires an upgrade"
            Case DBState.NoRecentBackup : Return "No recent full backup"
            Case DBState.FileNotFound : Return "File not found"
            ' Ready, Unknown and every other state not listed fall here and give no message.
            Case Else : Return String.Empty
        End Select
    End Function

    ''' <summary>
    ''' Configures the sfPMS database once it exists: the BradenexRO reporting login and the
    ''' BradenexICTool login. True on success; msg receives the report.
    ''' </summary>
    Public Shared Function CfgSQL(ByRef msg As String) As Boolean
        Dim cn As SqlConnection = ConnectToSql("SQLSERVER")
        If cn Is Nothing Then
            msg &= vbCrLf & "Could not connect to configure SQL"
            Return False
        End If
        ' One command on one connection serves the existence check and both login steps.
        Dim cmd As New SqlCommand(String.Empty, cn)
        Try
            If Not DBExists(cmd, GetCfgItemValue("SQLDBN")) Then
                msg &= vbCrLf & "Database " & GetCfgItemValue("SQLDBN") & " does not exist"
                Return False
            End If
            RaiseEvent Status("Configuring SQL logins")
            ' The command's parameters are cleared after each login step, so values from one step
            ' cannot reach the next.
            PushReportPW(cmd)
            cmd.Parameters.Clear()
            SetupICToolCredentials(cmd)
            cmd.Parameters.Clear()
            msg &= vbCrLf & "SQL configured"
            Return True
        Catch ex As Exception
            msg &= vbCrLf & "SQL configuration failed: " & ex.Message
            ' The log gets the text of the statement that failed, while msg gets only the error
            ' message.
            RaiseEvent LogMsg(cmd.CommandText & vbCrLf & ex.Message)
            Return False
        Finally
            ' The Finally closes the connection on every path, including the early return when the
            ' database is missing.
            cn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Creates or refreshes the [Bradenex] login and its user in the sfPMS database with the
    ''' given password (a generated one when empty), through SetupBradenexLogin.sql.
    ''' </summary>
    Public Shared Sub AssureBradenexLogin(ByVal sqlCmd As SqlCommand, ByVal pw As String)
        ' An empty pw is replaced by a generated password. pw must not be Nothing, because its
        ' Length is read first.
        If pw.Length = 0 Then pw = GetBradenexPWD(BradenexPwdType.Main, True)
        ' The database is saved so the Finally can switch back. Callers such as TestSql keep using
        ' this command in their own database afterwards.
        Dim savedDB As String = sqlCmd.Connection.Database
        Dim batchText As String = UtilityToolkit.Strings.FileToStr(GetInstallCDResourcePath() & "SetupBradenexLogin.sql")
        ' The same SID on every server keeps the database user mapped after a restore elsewhere.
        batchText = batchText.Replace("$OBJNAME$", "Bradenex").Replace("$SID$", NameToSid("Bradenex"))
        sqlCmd.Parameters.Clear()
        sqlCmd.CommandText = batchText
        ' The script runs inside SQLDBN, so the database user it creates belongs to the sfPMS
        ' database.
        sqlCmd.Connection.ChangeDatabase(GetCfgItemValue("SQLDBN"))
        ' The password goes in as the @PW parameter, not into the script text, so quotes in it
        ' need no escaping.
        sqlCmd.Parameters.Add("@PW", SqlDbType.VarChar).Value = pw
        Try
            sqlCmd.ExecuteNonQuery()
            RaiseEvent LogMsg("[Bradenex] login assured")
        Finally
            sqlCmd.Parameters.Clear()
            sqlCmd.Connection.ChangeDatabase(savedDB)
        End Try
    End Sub

    Private Shared Function NameToSid(ByVal name As String) As String
        Using md5 As System.Security.Cryptography.MD5 = System.Security.Cryptography.MD5.Create()
            ' The name is upper-cased before hashing, so any casing of "Bradenex" gives the same
            ' value. The MD5 hash's 16 bytes are written as "0x" followed by 32 hex digits,
            ' without the dashes BitConverter inserts.
            Return "0x" & BitConverter.ToString(md5.ComputeHash(System.Text.Encoding.UTF8.GetBytes(name.ToUpperInvariant))).Replace("-", "")
        End Using
    End Function

    ''' <summary>The xsfConfig value of a key for all companies ([ALL]) in a database; empty when absent.</summary>
    Public Shared Function GetCfgKeyValFromDB(ByVal dbn As String, ByVal key As String) As String
        ' Each call opens its own connection, separate from any command the caller holds.
        Dim cn As SqlConnection = ConnectToSql("SQLSERVER")
        If cn Is Nothing Then Return String.Empty
        Try
            ' A missing database, a missing xsfConfig or a failed read all end in the Catch. An
            ' empty result therefore also covers those cases, not only an absent key.
            cn.ChangeDatabase(dbn)
            Using cmd As New SqlCommand("SELECT [Value] FROM dbo.xsfConfig WHERE [CompanyID] = '[ALL]' AND [Key] = @Key", cn)
                cmd.Parameters.AddWithValue("@Key", key)
                Return CStr(NullToNothing(cmd.ExecuteScalar))
            End Using
        Catch ex As Exception
            RaiseEvent LogMsg(String.Format("Reading {0} from {1}.dbo.xsfConfig failed: {2}", key, dbn, ex.Message))
            Return String.Empty
        Finally
            ' The Finally closes the connection even after the Return inside the Using block.
            cn.Close()
        End Try
    End Function

    ''' <summary>Stores an xsfConfig value for all companies ([ALL]); False when it could not be saved.</summary>
    Public Shared Function SaveCfgKeyValToDB(ByVal dbn As String, ByVal key As String, ByVal value As String) As Boolean
        Dim cn As SqlConnection = ConnectToSql("SQLSERVER")
        If cn Is Nothing Then Return False
        Try
            cn.ChangeDatabase(dbn)
            ' The UPDATE changes an existing [ALL] row for the key. When it matched none,
            ' @@ROWCOUNT is 0 and the row is inserted instead, so repeated saves of one key add no
            ' further rows.
            Using cmd As New SqlCommand("UPDATE dbo.xsfConfig SET [Value] = @Value WHERE [CompanyID] = '[ALL]' AND [Key] = @Key;" & vbCrLf &
                                        "IF @@ROWCOUNT = 0 INSERT INTO dbo.xsfConfig ([CompanyID], [Key], [Value]) VALUES ('[ALL]', @Key, @Value);", cn)
                cmd.Parameters.AddWithValue("@Key", key)
                ' A Nothing value is stored as an empty string, not as NULL.
                cmd.Parameters.AddWithValue("@Value", If(value, String.Empty))
                cmd.ExecuteNonQuery()
            End Using
            RaiseEvent LogMsg(String.Format("Stored {0} in {1}.dbo.xsfConfig", key, dbn))
            Return True
        Catch ex As Exception
            RaiseEvent LogMsg(String.Format("Storing {0} in {1}.dbo.xsfConfig failed: {2}", key, dbn, ex.Message))
            Return False
        Finally
            cn.Close()
        End Try
    End Function

#End Region

#Region " Reporting Services "

    ''' <summary>The report server's SOAP endpoint, with the configured report server account.</summary>
    Public Shared Function GetRSConnection() As WebRS.ReportingService2005
        Dim rs As New WebRS.ReportingService2005
        ' When SSRSPROTOCOL is absent, the endpoint uses http, and when SQLRSAPP is absent, the
        ' virtual directory is ReportServer.
        Dim protocol As String = ConfigSupport.GetCfgItemValue("SSRSPROTOCOL", "http")
        rs.Url = String.Format("{0}://{1}/{2}/ReportService2005.asmx", protocol, GetCfgItemValue("SQLRSSERVER"), ConfigSupport.GetCfgItemValue("SQLRSAPP", "ReportServer"))
        ' RSTimeoutWS is in seconds. For example, "120" sets 120000 ms, while an empty or
        ' non-numeric value gives 0 and leaves the proxy's default timeout.
        Dim timeout As Integer = CInt(Val(GetCfgItemValue("RSTimeoutWS")))
        If timeout > 0 Then rs.Timeout = timeout * 1000
        Dim sUser As String = GetCfgItemValue("ReportServerUser")
        ' An account such as "dom\acct" is split into user "acct" and domain "dom". A name with no
        ' backslash, or one starting with it, uses the credentials of the account running ICTool.
        If sUser.IndexOf("\") > 0 Then
            rs.Credentials = New NetworkCredential(sUser.Substring(sUser.IndexOf("\") + 1), GetCfgItemValue("ReportServerPWD"), sUser.Substring(0, sUser.IndexOf("\")))
        Else
            rs.Credentials = CredentialCache.DefaultCredentials
        End If
        Return rs
    End Function

    Private Shared Function RSBaseFolder() As String
        ' Surrounding slashes are trimmed, so "Reports", "/Reports/" and "Reports/" all give
        ' "/Reports". An empty setting gives "/".
        Return "/" & GetCfgItemValue("RSBaseFolder").Trim("/"c)
    End Function

    ''' <summary>
    ''' Prepares the report server: the base folder (RSBaseFolder) and the shared data source
    ''' "sfPMS" on the sfPMS database, read with the [BradenexRO] login.
    ''' </summary>
    Public Shared Function RSConfig() As Boolean
        Dim rs As WebRS.ReportingService2005 = GetRSConnection()
        RaiseEvent Status("Configuring report server " & rs.Url)
        Try
            ' The base folder is created first, because CreateDataSource needs its parent folder
            ' to exist.
            AssureRSFolder(rs, RSBaseFolder())
            Dim ds As New WebRS.DataSourceDefinition
            ds.Extension = "SQL"
            ds.ConnectString = String.Format("Data Source={0};Initial Catalog={1}", GetCfgItemValue("SQLSERVER"), GetCfgItemValue("SQLDBN"))
            ' Store keeps the BradenexRO name and password on the report server, so reports run
            ' without asking the viewer for credentials.
            ds.CredentialRetrieval = WebRS.CredentialRetrievalEnum.Store
            ds.UserName = "BradenexRO"
            ds.Password = GetBradenexPWD(BradenexPwdType.Reports, False)
            ds.Enabled = True
            ' The overwrite flag True replaces an existing sfPMS data source, so a changed
            ' password or server takes effect on rerun.
            rs.CreateDataSource("sfPMS", RSBaseFolder(), True, ds, Nothing)
            RaiseEvent LogMsg("Report server data source sfPMS stored in " & RSBaseFolder())
            Return True
        Catch ex As Exception
            ' The log receives the full exception, including its stack, while Assert shows only
            ' the message.
            RaiseEvent LogMsg(String.Format("RS configuration at {0} failed: {1}", rs.Url, ex))
            RaiseEvent Assert("Report server configuration failed: " & ex.Message)
            Return False
        End Try
    End Function

    Private Shared Sub AssureRSFolder(ByVal rs As WebRS.ReportingService2005, ByVal folderPath As String)
        Dim parent As String = "/"
        ' The path is walked one level at a time. For "/A/B", "A" is looked for under "/" and then
        ' "B" under "/A", and each missing level is created.
        For Each part As String In folderPath.Split(New Char() {"/"c}, StringSplitOptions.RemoveEmptyEntries)
            Dim exists As Boolean = False
            ' A Nothing result from ListChildren counts as an empty folder. Names are compared
            ' without regard to case.
            For Each ci As WebRS.CatalogItem In If(rs.ListChildren(parent, False), New WebRS.CatalogItem() {})
                If String.Compare(ci.Name, part, True) = 0 Then exists = True
            Next
            If Not exists Then rs.CreateFolder(part, parent, Nothing)
            ' The root is handled separately so that paths never start with "//".
            parent = If(parent = "/", "/" & part, parent & "/" & part)
        Next
    End Sub

    ''' <summary>
    ''' Uploads the report definitions (*.rdl) under INSTALLCDPATH\Reports to the base folder,
    ''' each subfolder to the folder of the same name. False when any upload failed.
    ''' </summary>
    Public Shared Function UploadRSFiles() As Boolean
        Dim srcPath As String = GetInstallCDPath() & "Reports\"
        If Not Directory.Exists(srcPath) Then
            RaiseEvent Status("Report files not found at " & srcPath)
            Return False
        End If
        Dim rs As WebRS.ReportingService2005 = GetRSConnection()
        Dim files() As String = Directory.GetFiles(srcPath, "*.rdl", SearchOption.AllDirectories)
        Dim failures As Integer = 0
        RaiseEvent SetRangeMeter(files.Length)
        For Each fn As String In files
            ' The file's directory relative to srcPath becomes a report folder path. For example,
            ' with srcPath "X\Reports\", the file "X\Reports\Fin\a.rdl" gives "\Fin", then "/Fin".
            ' A file directly in Reports gives an empty string, so it goes to the base folder.
            Dim subFolder As String = Path.GetDirectoryName(fn).Substring(Path.GetDirectoryName(srcPath).Length).Replace("\", "/").Replace(Path.DirectorySeparatorChar, "/"c)
            Dim target As String = RSBaseFolder() & subFolder.TrimEnd("/"c)
            Try
                AssureRSFolder(rs, target)
                ' The report takes the file name without ".rdl", and the flag True overwrites an
                ' existing report of that name.
                Dim warnings() As WebRS.Warning = rs.CreateReport(Path.GetFileNameWithoutExtension(fn), target, True, File.ReadAllBytes(fn), Nothing)
                RaiseEvent LogMsg(String.Format("Uploaded {0} to {1}{2}", fn, target, If(warnings Is Nothing, String.Empty, String.Format(" ({0} warnings)", warnings.Length))))
            Catch ex As Exception
                ' One failed report does not stop the others. Only the first failure reaches
                ' Status; each failure is logged.
                failures += 1
                RaiseEvent LogMsg(String.Format("Upload of {0} to {1} failed: {2}", fn, rs.Url, ex.Message))
                If failures = 1 Then RaiseEvent Status("Report upload failed: " & ex.Message)
            End Try
            ' The meter advances once per file, whether or not the upload succeeded, to match the
            ' range set from files.Length.
            RaiseEvent Increment()
        Next
        If failures > 0 Then
            RaiseEvent Assert(String.Format("{0} of {1} reports failed to upload, see log", failures, files.Length))
            Return False
        End If
        RaiseEvent Status(String.Format("{0} reports uploaded", files.Length))
        Return True
    End Function

#End Region

#Region " Services and processes "

    ''' <summary>The service's status on the host; 0 (no status) when it cannot be queried.</summary>
    Public Shared Function GetServiceStatus(ByVal serviceName As String, ByVal hostName As String) As ServiceControllerStatus
        Try
            Using sc As New ServiceController(serviceName, ServiceHost(hostName))
                Return sc.Status
            End Using
        Catch ex As Exception
            RaiseEvent LogMsg(String.Format("Service {0} on {1}: status not available - {2}", serviceName, hostName, ex.Message))
            ' ServiceControllerStatus has no member with value 0, so callers can tell an
            ' unreadable status from every real one.
            Return CType(0, ServiceControllerStatus)
        End Try
    End Function

    Private Shared Function ServiceHost(ByVal hostName As String) As String
        ' "." is the local machine for ServiceController, so an empty host means this computer.
        If String.IsNullOrEmpty(hostName) Then Return "."
        Return hostName
    End Function

    Public Shared Function StopService(ByVal serviceName As String, ByVal hostName As String) As Boolean
        Return ChangeServiceState(serviceName, hostName, False)
    End Function

    Public Shared Function StartService(ByVal serviceName As String, ByVal hostName As String) As Boolean
        Return ChangeServiceState(serviceName, hostName, True)
    End Function

    Public Shared Function RestartService(ByVal serviceName As String, ByVal hostName As String) As Boolean
        ' AndAlso starts the service only if stopping it succeeded.
        Return StopService(serviceName, hostName) AndAlso StartService(serviceName, hostName)
    End Function

    Private Shared Function ChangeServiceState(ByVal serviceName As String, ByVal hostName As String, ByVal running As Boolean) As Boolean
        Dim wanted As ServiceControllerStatus = If(running, ServiceControllerStatus.Running, ServiceControllerStatus.Stopped)
        RaiseEvent Status(String.Format("{0} service {1} on {2}", If(running, "Starting", "Stopping"), serviceName, hostName))
        Try
            Using sc As New ServiceController(serviceName, ServiceHost(hostName))
                ' A service already in the wanted state is left alone and still reports True.
                If sc.Status <> wanted Then
                    If running Then sc.Start() Else sc.Stop()
                    ' WaitForStatus throws when the state is not reached within 60 seconds. The
                    ' Catch then reports False, even though the Start or Stop request was already
                    ' sent.
                    sc.WaitForStatus(wanted, TimeSpan.FromSeconds(60))
                End If
            End Using
            RaiseEvent LogMsg(String.Format("Service {0} on {1} is {2}", serviceName, hostName, wanted))
            Return True
        Catch ex As Exception
            RaiseEvent LogMsg(String.Format("Service {0} on {1} could not be {2}: {3}", serviceName, hostName, If(running, "started", "stopped"), ex.Message))
            RaiseEvent Status("Unable to control service " & serviceName)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Ends what is left of the service's program (processName.exe) running from the target
    ''' folder on the host, so its files can be replaced. True when none is left.
    ''' </summary>
    Public Shared Function StopProcess(ByVal processName As String, ByVal hostName As String, ByVal targetPath As String) As Boolean
        Try
            ' An empty host, this machine's name, "." or "localhost" use the local process API.
            ' Any other host is reached through WMI.
            If String.IsNullOrEmpty(hostName) OrElse String.Compare(hostName, Environment.MachineName, True) = 0 OrElse hostName = "." OrElse String.Compare(hostName, "localhost", True) = 0 Then
                For Each p As Process In Process.GetProcessesByName(processName)
                    Dim exePath As String = String.Empty
                    Try
                        ' MainModule can throw, for example for another user's process or a
                        ' process of different bitness. The path then stays empty.
                        exePath = p.MainModule.FileName
                    Catch
                    End Try
                    ' A process whose path cannot be read is ended too, as well as one running
                    ' from under targetPath. The prefix test ignores case.
                    If exePath.Length = 0 OrElse exePath.StartsWith(targetPath, StringComparison.CurrentCultureIgnoreCase) Then
                        RaiseEvent LogMsg("Ending process " & p.Id & " " & exePath)
                        p.Kill()
                        ' Waits up to 30 seconds for each ended process to exit, so its files are
                        ' released before the caller replaces them.
                        p.WaitForExit(30000)
                    End If
                Next
            Else
                Dim scope As New ManagementScope(String.Format("\\{0}\root\cimv2", hostName))
                scope.Connect()
                ' WMI's Name includes the extension, hence the appended ".exe". Single quotes are
                ' doubled to keep the name inside the WQL literal.
                Dim query As New ObjectQuery(String.Format("SELECT * FROM Win32_Process WHERE Name = '{0}.exe'", processName.Replace("'", "''")))
                Using searcher As New ManagementObjectSearcher(scope, query)
                    For Each mo As ManagementObject In searcher.Get()
                        ' ExecutablePath can be null for processes WMI cannot read. Those are
                        ' treated like the local case, as an empty path.
                        Dim exePath As String = CStr(If(mo("ExecutablePath"), String.Empty))
                        If exePath.Length = 0 OrElse exePath.StartsWith(targetPath, StringComparison.CurrentCultureIgnoreCase) Then
                            RaiseEvent LogMsg(String.Format("Ending process {0} {1} on {2}", mo("ProcessId"), exePath, hostName))
                            ' Terminate is requested without waiting for the remote process to
                            ' exit.
                            mo.InvokeMethod("Terminate", Nothing)
                        End If
                    Next
                End Using
            End If
            Return True
        Catch ex As Exception
            RaiseEvent LogMsg(String.Format("Unable to end process {0} on {1}: {2}", processName, hostName, ex.Message))
            RaiseEvent Status("Unable to end process " & processName & " on " & hostName)
            Return False
        End Try
    End Function

#End Region

#Region " Farm members and per-site files "

    ''' <summary>The shared site entry (server SHARED, application CFG) of the farm member table.</summary>
    Public Shared Function GetDefaultSiteMemberRow(Optional ByVal farmPoint As ConfigControl.FarmPointDataTable = Nothing) As ConfigControl.FarmPointRow
        ' Without an argument, the table in controlData is searched.
        If farmPoint Is Nothing Then farmPoint = controlData.FarmPoint
        ' The lookup uses the table's key of server name and application name, and gives Nothing
        ' when there is no such row.
        Return farmPoint.FindByServerNameAppName("SHARED", "CFG")
    End Function

    ''' <summary>
    ''' Takes the form's farm member rows as the ones to publish to, and makes the first active
    ''' member (state other than XX) the current site, whose host name picks per-site resources.
    ''' </summary>
    Public Shared Sub ResolveGlobalSiteResources(ByVal farmPoint As ConfigControl.FarmPointDataTable)
        ' The form's rows replace controlData's only when the form passed a different table.
        ' Clearing first drops rows the form no longer has.
        If farmPoint IsNot controlData.FarmPoint Then
            controlData.FarmPoint.Clear()
            controlData.FarmPoint.Merge(farmPoint)
        End If
        Dim sharedRow As ConfigControl.FarmPointRow = GetDefaultSiteMemberRow(farmPoint)
        If sharedRow Is Nothing Then
            RaiseEvent LogMsg("Shared Site configuration entry could not be found")
            Return
        End If
        For Each member As ConfigControl.FarmPointRow In farmPoint
            ' Deleted rows are skipped, because reading the columns of a deleted DataRow throws.
            ' NodeState "XX" marks a member as inactive.
            If member.RowState <> DataRowState.Deleted AndAlso member.NodeState <> "XX" Then
                ' Only the first active member becomes the current site. With none, the current
                ' site configuration is left as it was.
                SetCurrentSiteCFG(sharedRow, member)
                Exit For
            End If
        Next
        ' This runs after SetCurrentSiteCFG, so the host name used for file names is the chosen
        ' site's HOSTNAME.
        b_PrimarySiteHostNameForFileSpecs = ATCConfigFileHostName("^"c)
    End Sub

    ''' <summary>
    ''' The current site's host name (HOSTNAME) usable in a file name: characters a file name
    ''' cannot hold become sepChar, e.g. "web1:8443" gives "web1^8443".
    ''' </summary>
    Public Shared Function ATCConfigFileHostName(ByVal sepChar As Char) As String
        Dim host As String = If(GetCfgItemValue("HOSTNAME"), String.Empty).Trim
        ' Besides the platform's invalid file name characters, colon, slashes, asterisk and
        ' question mark are always replaced. Other characters, spaces included, are kept.
        For Each c As Char In Path.GetInvalidFileNameChars().Concat({":"c, "/"c, "\"c, "*"c, "?"c})
            host = host.Replace(c, sepChar)
        Next
        Return host
    End Function

    ''' <summary>The site's deployment-signing certificate: data\MACHINE\host-DeployKey.pfx.</summary>
    Public Shared Function CertFileSpec(ByVal farmPoint As ConfigControl.FarmPointDataTable) As String
        Dim host As String = ATCConfigFileHostName("^"c)
        Dim sharedRow As ConfigControl.FarmPointRow = GetDefaultSiteMemberRow(farmPoint)
        ' Without a HOSTNAME, the shared entry's ClientHttp stands in, with colons and slashes
        ' turned into "^".
        If host.Length = 0 AndAlso sharedRow IsNot Nothing Then host = sharedRow.ClientHttp.Replace(":"c, "^"c).Replace("/"c, "^"c)
        ' The file sits in a folder named for this machine, so several machines can share one
        ' install resource path.
        Return String.Format("{0}{1}\{2}-DeployKey.pfx", GetInstallCDResourcePath(), Environment.MachineName, host)
    End Function

    Public Shared Sub SetManifestCertificateFN(ByVal fn As String)
        ManifestCertificateFN = fn
    End Sub

    ''' <summary>Where the signed deployment manifest of an application is kept for reuse.</summary>
    Public Shared Function SignedDeploymentApplicationCacheFN(ByVal appName As String) As String
        ' For example, host "web1^8443" and application "sfDash" give
        ' "<resources>\<machine>\web1^8443-sfDash.application.signed".
        Return String.Format("{0}{1}\{2}-{3}.application.signed", GetInstallCDResourcePath(), Environment.MachineName, ATCConfigFileHostName("^"c), appName)
    End Function

    ''' <summary>Removes the cached signed manifests, so the next publish signs them again.</summary>
    Public Shared Sub SignedDeploymentApplicationCacheFlush()
        ' Only the sfDash and sfLink caches are flushed.
        For Each appName As String In {"sfDash", "sfLink"}
            Dim fn As String = SignedDeploymentApplicationCacheFN(appName)
            Try
                If File.Exists(fn) Then
                    File.Delete(fn)
                    RaiseEvent LogMsg("Removed " & fn)
                End If
            Catch ex As Exception
                ' A file that cannot be removed is logged, and the other application's cache is
                ' still tried.
                RaiseEvent LogMsg(String.Format("Could not remove {0}: {1}", fn, ex.Message))
            End Try
        Next
    End Sub

    ''' <summary>Starts or stops the application pool of every active member's web application.</summary>
    Public Shared Sub WebAppPoolsOnline(ByVal newState As Boolean, ByVal ctl As ConfigControl)
        Dim sharedRow As ConfigControl.FarmPointRow = GetDefaultSiteMemberRow(ctl.FarmPoint)
        If sharedRow Is Nothing Then Return
        ' SetCurrentSiteCFG switches the current site for each member. The site is pushed here and
        ' restored in the Finally, so the caller's site is back in place afterwards, even after an
        ' error.
        PushCurrentSite()
        ' IISAdmin's messages are forwarded to this class's LogMsg. The handler is removed in the
        ' Finally, so repeated calls do not stack duplicate handlers.
        AddHandler IISAdmin.LogMsg, AddressOf HandleLogMsg
        Try
            For Each member As ConfigControl.FarmPointRow In ctl.FarmPoint
                If member.RowState = DataRowState.Deleted OrElse member.NodeState = "XX" Then Continue For
                SetCurrentSiteCFG(sharedRow, member)
                Dim adsiPath As String = String.Empty
                Try
                    adsiPath = IISAdmin.GetADSIPath(GetCfgItemValue("HostServerName"), GetCfgItemValue("iisSiteName"), GetCfgItemValue("sfPMSAppRoot"))
                    ' An empty path means no application pool was found for this member. It is
                    ' skipped, and the other members are still handled.
                    If adsiPath.Length = 0 Then
                        RaiseEvent LogMsg(String.Format("Application pool of {0} on {1} not found", GetCfgItemValue("sfPMSAppRoot"), GetCfgItemValue("HostServerName")))
                        Continue For
                    End If
                    IISAdmin.ApplicationPoolRunsNow(adsiPath, newState)
                    RaiseEvent LogMsg(String.Format("Application pool of {0} {1}", adsiPath, If(newState, "started", "stopped")))
                Catch ex As Exception
                    ' A failure on one member is logged and shown, and the loop goes on to the
                    ' next member.
                    RaiseEvent LogMsg(String.Format("Application pool of {0} on {1}: {2}", GetCfgItemValue("sfPMSAppRoot"), GetCfgItemValue("HostServerName"), ex.Message))
                    RaiseEvent Status("Unable to change the application pool on " & GetCfgItemValue("HostServerName"))
                End Try
            Next
        Finally
            RemoveHandler IISAdmin.LogMsg, AddressOf HandleLogMsg
            RestoreCurrentSite()
        End Try
    End Sub

    ''' <summary>The memory limit for the application pool: this machine's physical memory, in KB.</summary>
    Public Shared Function GetVMLimit() As ULong
        ' Integer division drops any remainder. For example, 8589934592 bytes give 8388608 KB.
        Return New Microsoft.VisualBasic.Devices.ComputerInfo().TotalPhysicalMemory \ 1024UL
    End Function

    ''' <summary>
    ''' The dashboard set-up preferences (BFACONFIGPATH) come from the install resources: a
    ''' machine's own copy replaces an older one, the shared one is only added when missing.
    ''' </summary>
    Public Shared Sub CheckBFASitePreferences()
        Dim target As String = GetTargetFilePath("BFACONFIGPATH")
        Dim src As String = GetInstallCDResource(Path.GetFileName(target.Replace("\", "/")))
        Try
            If Not File.Exists(src) Then
                RaiseEvent LogMsg("FYI: no dashboard preferences at " & src)
            ElseIf IsResourceCustom(src) Then
                CopyIfNewer(src, target)
            Else
                CopyIfMissing(src, target)
            End If
        Catch ex As Exception
            ' Copy errors are only logged, so a missing or locked preferences file does not stop
            ' the caller.
            RaiseEvent LogMsg("Dashboard preferences: " & ex.Message)
        End Try
    End Sub

    ''' <summary>Logs the operating system, runtime and account ICTool runs with.</summary>
    Public Shared Sub OSInfo(ByVal mainForm As IMainCFGForm)
        ' The 64 or 32 reflects this process's bitness, not the operating system's.
        mainForm.LogMsg(String.Format("ICTool {0} on {1} ({2}), {3}-bit, .NET {4}, user {5}\{6}",
            Reflection.Assembly.GetExecutingAssembly().GetName().Version, Environment.MachineName, Environment.OSVersion,
            If(Environment.Is64BitProcess, 64, 32), Environment.Version, Environment.UserDomainName, Environment.UserName))
    End Sub

    Public Shared Sub HandleLogMsg(ByVal sMsg As String)
        ' WebAppPoolsOnline attaches this as a handler, so messages from other classes reach this
        ' class's LogMsg listeners.
        RaiseEvent LogMsg(sMsg)
    End Sub

    Public Shared Sub HandleAssertMsg(ByVal sMsg As String)
        ' Forwards an assertion from another class to this class's Assert listeners.
        RaiseEvent Assert(sMsg)
    End Sub

#End Region

End Class
