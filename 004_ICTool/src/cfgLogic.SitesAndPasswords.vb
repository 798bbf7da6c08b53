' Supports install and member-site configuration: it builds multi-site host lists, launches
' installers and console tasks, manages the Bradenex SQL passwords, and applies one farm member's
' settings to the shared configuration items. Passwords are cached in shared fields; a value
' stored in configuration replaces the cache, and the ICTool password is stored encrypted with a
' key built the same way on read and write. PushReportPW and SetupICToolCredentials get their
' passwords from GetBradenexPWD and run the same login script with different placeholder values.
' SetCurrentSiteCFG records the applied site so that PushCurrentSite and RestoreCurrentSite can
' save it and apply it again later.
Imports System.Data.SqlClient
Imports System.DirectoryServices
Imports System.Security
Imports System.Security.Permissions
Imports System.Windows.Forms
Imports UtilityToolkit.Strings
Imports UtilityToolkit.Sys
Imports UtilityToolkit.Util
Imports System.Net


Partial Public Class cfgLogic

#Region " Events "

#End Region

#Region " Private Variables "
    ''' <summary>
    ''' Collects redirected standard output for RunTaskAndWait; it is reset before each run and
    ''' filled by ProcOutputReader, so only one task should be captured at a time.
    ''' </summary>
    Private Shared ProcOutputBuffer As String


    ''' <summary>
    ''' Cached passwords per BradenexPwdType; a value found in configuration overwrites the cache on
    ''' each GetBradenexPWD call.
    ''' </summary>
    Private Shared _BradenexROPwd As String
    Private Shared _BradenexPwd As String = String.Empty
    Private Shared _BradenexICToolPwd As String

#End Region

#Region " Public Properties "

#End Region

#Region " Public Methods - Pendring activity "

    ''' <summary>Adds more data to multiple member database</summary>
    ''' <param name="baseInfo">Previous values, ("," separated and normally in format httpXX,HOSTNAME,APPPort,sfPMSSessionEntry)</param>
    ''' <returns>New values, ";" separated</returns>
    Public Shared Function AddMemberSiteInfo(ByVal baseInfo As String) As String

        ' Defaults used when baseInfo is empty or one of its fields is blank.
        Dim defRootScheme As String = "http"
        Dim defHostName As String = "localhost"
        Dim defRootPort As String = String.Empty
        Dim defRootPath As String = "sfPMS"

        Dim addRootScheme As String = "http"
        Dim addHostName As String = "localhost"
        Dim addRootPort As String = String.Empty
        Dim addRootPath As String = "sfPMS"

        Dim newSiteInfo As String = String.Empty
        Dim SiteSeparator As String = String.Empty
        Dim hasDefault As Boolean = False

        ' The first four comma tokens of baseInfo become the reference site, and the new entry
        ' will later be appended after a ";".
        If baseInfo.Length > 0 Then
            SiteSeparator = ";"
            hasDefault = True
            Dim sTmp As String = baseInfo
            Dim sTok As String = GetToken(sTmp, ",")
            If sTok.Length > 0 Then defRootScheme = sTok
            sTok = GetToken(sTmp, ",")
            If sTok.Length > 0 Then defHostName = sTok
            sTok = GetToken(sTmp, ",")
            If sTok.Length > 0 Then defRootPort = sTok
            sTok = GetToken(sTmp, ",")
            If sTok.Length > 0 Then defRootPath = sTok
        End If

        ' Any port starting with "4" or containing "443" selects https, and the standard ports 443
        ' and 80 are dropped. For example, "443" gives scheme "https" and an empty port, while
        ' "8080" keeps "http" and "8080".
        addRootPort = GetCfgItemValue("APPPort")
        addRootScheme = "http" & IIf(addRootPort Like "4*" OrElse addRootPort.Contains("443"), "s", String.Empty)
        addRootPort = IIf(addRootPort <> "443" AndAlso addRootPort <> "80", addRootPort, String.Empty)
        addHostName = GetCfgItemValue("HostServerName")
        'If our host name doesnt contain a period, assume that its windows and unqualified and attempt to extract
        'from our own DNS suffix and do so
        If addRootScheme.EndsWith("s") AndAlso Not addHostName.Contains(".") Then
            Dim myname As String = GetCfgItemValue("HOSTNAME")
            If myname.Contains(".") Then
                GetToken(myname, ".")       'pick up our host name off of it.
                myname = GetToken(myname, ":")
                addHostName = $"{addHostName}.{myname}"
            Else
                'Eh, Can't find a period, oh well, give it a try anyway
            End If
        End If

        addRootPath = GetCfgItemValue("sfPMSAppRoot")
        ' Fields equal to the reference site are blanked, so the stored entry carries only the
        ' differences.
        If hasDefault Then
            If (defRootScheme = addRootScheme) Then addRootScheme = String.Empty
            If (defHostName = addHostName) Then addHostName = String.Empty
            If (defRootPort = addRootPort) Then addRootPort = String.Empty
            If (defRootPath = addRootPath) Then addRootPath = String.Empty
        End If

        ' Example: baseInfo "http,hostA,8080,sfPMS", APPPort "8080", HostServerName "hostB" and
        ' app root "sfPMS" return "http,hostA,8080,sfPMS;,hostB,,". With an empty baseInfo there
        ' is no separator and the full four fields are returned.
        newSiteInfo = String.Format("{4}{5}{0},{1},{2},{3}", addRootScheme, addHostName, addRootPort, addRootPath, baseInfo, SiteSeparator)
        Return newSiteInfo
    End Function

    ''' <summary>
    ''' Runs an installer from the install CD path, but only on the machine named by the cfgHost
    ''' item. On any other machine it disables the sender control and shows the mismatch instead.
    ''' </summary>
    Public Shared Sub LaunchMSI(ByVal sender As Object, ByVal fn As String, ByVal cfgHost As String)

        ' The machine name is compared without regard to case.
        If String.Compare(Environment.MachineName, GetCfgItemValue(cfgHost), True) <> 0 Then
            CType(sender, Control).Enabled = False
            MsgBox("Install is configured for Host " & GetCfgItemValue(cfgHost) & ", but this system is " & Environment.MachineName)
        Else

            ' install Server app

            RaiseEvent Status("Launching installer...waiting for completion")
            Dim msi As Process = Process.Start(GetInstallCDPath() & fn)
            ' Polls once per second until the installer process ends, blocking the caller
            ' throughout.
            While Not msi.HasExited
                msi.WaitForExit(1000)
            End While
            RaiseEvent Status("Install task has ended; Proceed...")

        End If

    End Sub

    ''' <summary>
    ''' Appends each output line without a line break, so the logged text is the lines joined
    ''' together.
    ''' </summary>
    Private Shared Sub ProcOutputReader(ByVal sender As Object, ByVal e As System.Diagnostics.DataReceivedEventArgs)
        ProcOutputBuffer &= e.Data
    End Sub

    ''' <summary>
    ''' Runs a command with stdout redirected, blocks until it exits, then logs the captured output
    ''' and the exit code. A non-empty sDir becomes both the process working directory and, for the
    ''' duration, the current directory of this process.
    ''' </summary>
    Public Shared Sub RunTaskAndWait(ByVal sCmd As String, ByVal sOpt As String, ByVal sDir As String)
        Dim oldDir As String = System.Environment.CurrentDirectory

        If sDir <> "" Then System.Environment.CurrentDirectory = sDir

        RaiseEvent Status(sCmd)
        RaiseEvent Status(sOpt)

        RaiseEvent Status("Running task...waiting for completion")
        Dim readStarted As Boolean = False
        Using vbOut As New Process
        With vbOut
            .StartInfo.RedirectStandardOutput = True
            ' UseShellExecute must be False for RedirectStandardOutput to work, so sCmd must be a
            ' file that can run directly rather than a document.
            .StartInfo.UseShellExecute = False
            .StartInfo.FileName = sCmd
            .StartInfo.Arguments = sOpt
            .StartInfo.WindowStyle = ProcessWindowStyle.Minimized
            If sDir.Length > 0 Then .StartInfo.WorkingDirectory = sDir
            .Start()

            ProcOutputBuffer = String.Empty
            ' Async reading is started only if the process is still running; readStarted records
            ' whether CancelOutputRead may be called afterwards.
            If Not .HasExited Then
                AddHandler .OutputDataReceived, AddressOf ProcOutputReader
                .BeginOutputReadLine()
                readStarted = True
            End If
            Do Until .HasExited
                .WaitForExit(1000)
            Loop
            ' The untimed WaitForExit makes sure the asynchronous output events have finished
            ' before the buffer is read.
            .WaitForExit()
            If readStarted Then .CancelOutputRead()
            RemoveHandler .OutputDataReceived, AddressOf ProcOutputReader

            RaiseEvent LogMsg(ProcOutputBuffer)

            RaiseEvent Status(sCmd & " Task Ended, " & .ExitCode.ToString)
        End With
        End Using
        If sDir <> "" Then Environment.CurrentDirectory = oldDir

    End Sub

    ''' <summary>
    ''' Returns the first address that DNS resolves for hostName, or "" if lookup fails; the failure
    ''' is reported through Status, not thrown.
    ''' </summary>
    Public Shared Function ResolveHostIP(ByVal hostName As String) As String

        RaiseEvent Status("Resolving Host Name - " & hostName)
        Try
            Dim hostEntry As IPHostEntry = Dns.GetHostEntry(hostName)
            Dim address As IPAddress = hostEntry.AddressList(0)
            Return address.ToString()
        Catch e As Exception
            RaiseEvent Status("Unable to resolve host " & hostName & " - " & e.Message)
        End Try

        Return ""
    End Function

    ''' <summary>
    ''' Opens HKLM\SYSTEM\CurrentControlSet\Services\serviceName for writing and returns it. The
    ''' caller owns the key and must dispose it. Nothing is returned when access is denied, when
    ''' opening fails, or when the service key does not exist.
    ''' </summary>
    Public Shared Function GetServiceKey(ByVal serviceName As String) As Microsoft.Win32.RegistryKey

        Dim reg As Microsoft.Win32.RegistryKey
        Try
            reg = RegOpen(Microsoft.Win32.Registry.LocalMachine, "SYSTEM\CurrentControlSet\Services", True)
        Catch ex As SecurityException
            TraceWrite($"Access to HKLM\SYSTEM\CurrentControlSet\Services {ex} -- Run as Administrator!")
            Return Nothing
        Catch ex As Exception
            TraceWrite($"Could not access to HKLM\SYSTEM\CurrentControlSet\Services {ex}  ")
            Return Nothing
        End Try

        Try
            ' The Using block disposes the Services parent key once the child key has been opened;
            ' the child stays open.
            Using parentKey As Microsoft.Win32.RegistryKey = reg
                reg = parentKey.OpenSubKey(serviceName, True)
            End Using
        Catch ex As Exception
            Return Nothing
        End Try

        Return reg
    End Function

#End Region

#Region " Public Methods - Member Site enhancements "

    ''' <summary>
    ''' Flags are tested in the order Main, Reports, ICTOOL, and only the first match is used. If
    ''' none match, an empty string is returned.
    ''' </summary>
    Public Shared Function GetBradenexPWD(ByVal whichType As BradenexPwdType, ByVal randomOk As Boolean) As String
        Dim retPW As String = String.Empty

        ' A random reporting password is always seeded on first use. A random main password is
        ' seeded only when randomOk is True; otherwise Main returns the configured value or an
        ' empty string.
        If _BradenexROPwd = "" Then _BradenexROPwd = GenerateRandomPW()
        If String.IsNullOrEmpty(_BradenexPwd) AndAlso randomOk Then _BradenexPwd = GenerateRandomPW()

        Dim tmpPW As String

        ' A non-blank configured value replaces the cached one, so configuration always takes
        ' precedence over a generated password.
        If (whichType And BradenexPwdType.Main) = BradenexPwdType.Main Then
            'Main password
            tmpPW = GetCfgItemValue("BradenexSQLPW")
            If tmpPW.Trim <> "" Then
                _BradenexPwd = tmpPW
            End If
            retPW = _BradenexPwd
        ElseIf (whichType And BradenexPwdType.Reports) = BradenexPwdType.Reports Then
            'Reporting Password
            tmpPW = GetCfgItemValue("BradenexSQLROPW")
            If tmpPW.Trim <> "" Then
                _BradenexROPwd = tmpPW
            End If
            retPW = _BradenexROPwd
        ElseIf (whichType And BradenexPwdType.ICTOOL) = BradenexPwdType.ICTOOL Then
            'ICTool Password
            tmpPW = GetCfgItemValue("BradenexICToolSQLPW")
            ' The key ends with the enum name, and SetBradenexPWD builds it the same way. Both
            ' must match or the stored value will not decrypt.
            Dim smDecrypKey As String = GetCfgItemValue("MachineDecryptionKey") & whichType.ToString
            ' If an encrypted value is stored, it is decrypted. Otherwise a password is generated
            ' once per process if needed and written back encrypted, so later runs read the same
            ' value.
            If tmpPW.Trim.Length > 0 Then
                _BradenexICToolPwd = Decrypt(tmpPW, smDecrypKey)
            Else
                If _BradenexICToolPwd = "" Then
                    _BradenexICToolPwd = GenerateRandomPW()
                    RaiseEvent LogMsg("Generated SQL Authenticated BradenexICTool pw")
                End If
                SetBradenexPWD(whichType, _BradenexICToolPwd)
            End If
            retPW = _BradenexICToolPwd
        End If

        Return retPW
    End Function

    ''' <summary>
    ''' Persists a password into the config item that matches the first flag found, in the same
    ''' order as GetBradenexPWD. Only ICTOOL is encrypted. Any other value throws
    ''' NotImplementedException.
    ''' </summary>
    Public Shared Sub SetBradenexPWD(ByVal whichType As BradenexPwdType, ByVal newPW As String)

        Dim cfgItem As String
        Dim IsEncrypt As Boolean = False

        If (whichType And BradenexPwdType.Main) = BradenexPwdType.Main Then
            cfgItem = "BradenexSQLPW"
        ElseIf (whichType And BradenexPwdType.Reports) = BradenexPwdType.Reports Then
            cfgItem = "BradenexSQLROPW"
        ElseIf (whichType And BradenexPwdType.ICTOOL) = BradenexPwdType.ICTOOL Then
            cfgItem = "BradenexICToolSQLPW"
            IsEncrypt = True
        Else
            Throw New NotImplementedException(String.Format("SetBradenexPWD() does not understand {0}", whichType))
        End If

        If IsEncrypt = True Then
            Dim smDecrypKey As String = GetCfgItemValue("MachineDecryptionKey") & whichType.ToString
            SetCfgItemValue(cfgItem, Encrypt(newPW, smDecrypKey))
        Else
            SetCfgItemValue(cfgItem, newPW)
        End If
    End Sub

    ''' <summary>
    ''' Returns "sF^" plus the tail of a new 36-character GUID string. CInt(9 * Rnd()) yields 0 to
    ''' 9, so the tail starts at offset 7 to 16 and is 29 to 20 characters long. For example, Rnd
    ''' 0.5 gives 4.5, which rounds to 4, so the tail starts at offset 11 and is 25 characters long.
    ''' </summary>
    Public Shared Function GenerateRandomPW() As String
        Dim newPW As String = Guid.NewGuid.ToString
        newPW = "sF^" & newPW.Substring(7 + CInt(9 * Rnd()))
        Return newPW
    End Function

    Public Shared Sub PushReportPW(ByVal sqlCmd As System.Data.SqlClient.SqlCommand)
        Dim ownsConnection As Boolean = False
        If sqlCmd Is Nothing Then
            sqlCmd = New SqlCommand
            sqlCmd.Connection = ConnectToSql("SQLSERVER")
            ownsConnection = True
        End If

        Try
        Dim savedDB As String = sqlCmd.Connection.Database
        Dim batchText As String = FileToStr(GetInstallCDResourcePath() & "SetupBradenexLogin.sql")
        batchText = batchText.Replace("$OBJNAME$", "BradenexRO").Replace("$SID$", "0x5D558C27B26A1341B27481668C36777C")
        sqlCmd.CommandText = batchText
        ' The script runs in the SQLDBN database, and the connection is switched back to its prior
        ' database afterwards so the caller's context is kept.
        sqlCmd.Connection.ChangeDatabase(GetCfgItemValue("SQLDBN"))
        ' A random report password is allowed only while BradenexPWLock is unset.
        Dim DoPWLock As Boolean = (ConfigSupport.GetCfgItemValue("BradenexPWLock", String.Empty) = String.Empty)
        sqlCmd.Parameters.Add("@PW", SqlDbType.VarChar).Value = GetBradenexPWD(BradenexPwdType.Reports, DoPWLock)
        sqlCmd.ExecuteNonQuery()
        sqlCmd.Connection.ChangeDatabase(savedDB)
        Finally
            If ownsConnection Then
                sqlCmd.Connection.Dispose()
                sqlCmd.Dispose()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Same login script as PushReportPW, but for BradenexICTool. Its password may always be
    ''' generated, and is then stored encrypted by GetBradenexPWD.
    ''' </summary>
    Public Shared Sub SetupICToolCredentials(ByVal sqlCmd As System.Data.SqlClient.SqlCommand)
        Dim ownsConnection As Boolean = False
        If sqlCmd Is Nothing Then
            sqlCmd = New SqlCommand
            sqlCmd.Connection = ConnectToSql("SQLSERVER")
            ownsConnection = True
        End If

        Try
        Dim savedDB As String = sqlCmd.Connection.Database
        Dim batchText As String = FileToStr(GetInstallCDResourcePath() & "SetupBradenexLogin.sql")
        batchText = batchText.Replace("$OBJNAME$", "BradenexICTool").Replace("$SID$", "0x78D58697435C574FA636FC6A951AF7F7")
        sqlCmd.CommandText = batchText
        sqlCmd.Connection.ChangeDatabase(GetCfgItemValue("SQLDBN"))
        sqlCmd.Parameters.Add("@PW", SqlDbType.VarChar).Value = GetBradenexPWD(BradenexPwdType.ICTOOL, True)
        sqlCmd.ExecuteNonQuery()
        sqlCmd.Connection.ChangeDatabase(savedDB)
        Finally
            If ownsConnection Then
                sqlCmd.Connection.Dispose()
                sqlCmd.Dispose()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Fills in a member field from the default site's value. With CopyDefault, a blank input takes
    ''' the whole source. A leading "~" is replaced by source (CopyDefault) or by its directory
    ''' (CopyDefaultPath); CopyDefault wins if both flags are set. With ServerName, "$$" becomes
    ''' serverName. For example, "~\logs" with source "C:\app\trace.log" and CopyDefaultPath gives
    ''' "C:\app\logs".
    ''' </summary>
    Public Shared Function EnhanceMemberValue(ByVal input As String, ByVal source As String, ByVal serverName As String, ByVal flags As CFGValueEnhancements) As String
        If input.Trim.Length = 0 AndAlso (flags And CFGValueEnhancements.CopyDefault) = CFGValueEnhancements.CopyDefault Then
            input = source
        End If

        If input.StartsWith("~") Then
            If (flags And CFGValueEnhancements.CopyDefault) = CFGValueEnhancements.CopyDefault Then
                input = source & input.Substring(1)
            ElseIf (flags And CFGValueEnhancements.CopyDefaultPath) = CFGValueEnhancements.CopyDefaultPath Then
                input = System.IO.Path.GetDirectoryName(source) & input.Substring(1)
            End If
        End If
        If (flags And CFGValueEnhancements.ServerName) = CFGValueEnhancements.ServerName Then
            input = input.Replace("$$", serverName)
        End If

        Return input.Trim
    End Function

    ''' <summary>
    ''' LastCurrentSite is the row most recently applied by SetCurrentSiteCFG. PriorCurrentSite is a
    ''' one-level saved copy used by Push and Restore.
    ''' </summary>
    Private Shared LastCurrentSite As ConfigControl.FarmPointRow
    Private Shared PriorCurrentSite As ConfigControl.FarmPointRow
    Public Shared Sub PushCurrentSite()
        ' Only one save is allowed at a time; a second push before restore throws.
        If Not PriorCurrentSite Is Nothing Then Throw New ApplicationException("Current Site already pushed!")
        PriorCurrentSite = LastCurrentSite
    End Sub
    Public Shared Sub RestoreCurrentSite()
        If PriorCurrentSite Is Nothing Then
            Debug.WriteLine("RestoreCurrentSite() - no current site yet")
            Return
        End If
        ' Reapplies the saved site, taking its defaults from the default member row of the same
        ' table, then clears the save so a new push is allowed.
        SetCurrentSiteCFG(GetDefaultSiteMemberRow(CType(PriorCurrentSite.Table, ConfigControl.FarmPointDataTable)), PriorCurrentSite)
        PriorCurrentSite = Nothing
    End Sub
    ''' <summary>
    ''' Writes one farm member's settings into the shared configuration items. Blank or "~" values
    ''' are taken from defaultSiteInfo, as are negative cache timeouts. The row is recorded in
    ''' LastCurrentSite for PushCurrentSite.
    ''' </summary>
    Public Shared Sub SetCurrentSiteCFG(ByVal defaultSiteInfo As ConfigControl.FarmPointRow, ByVal currentSite As ConfigControl.FarmPointRow)
        Dim RawVal As Integer, cfgValue As String
        Dim temp As String, serverName As String, SiteHostItems As String, SiteHostRoot As String
        LastCurrentSite = currentSite

        With currentSite
            serverName = .ServerName
            SetCfgItemValue("HostServerName", .ServerName)
            SiteHostItems = EnhanceMemberValue(.ClientHttp, defaultSiteInfo.ClientHttp, serverName, CFGValueEnhancements.CopyDefault)
            SetCfgItemValue("HOSTNAME", SiteHostItems)
            SetCfgItemValue("APPPort", .AppPort.ToString)
            SetCfgItemValue("MemberServerType", .NodeType)

            SetCfgItemValue("sfPMSAppRoot", EnhanceMemberValue(.AppName, defaultSiteInfo.AppName, serverName, CFGValueEnhancements.CopyDefault))

            SetCfgItemValue("sfPMSUsesSSL", .ClientUsesSSL)
            SetCfgItemValue("WEBCONFIGPATH", EnhanceMemberValue(.AppRoot, defaultSiteInfo.AppRoot, serverName, CFGValueEnhancements.CopyDefault Or CFGValueEnhancements.ServerName))

            ' These are calculated from above
            SiteHostRoot = "http"
            If .ClientUsesSSL Then SiteHostRoot &= "s"
            SetCfgItemValue("sfHostScheme", SiteHostRoot)
            ' ClientHttp is split at ":" into host and port, and a missing port defaults to 443 or
            ' 80 depending on SSL. For example, an empty ClientHttp with default "web1:8443" gives
            ' sfHostName "web1" and sfHostPort "8443".
            temp = SiteHostItems
            cfgValue = GetToken(temp, ":")
            SetCfgItemValue("sfHostName", cfgValue)
            If temp.Trim.Length = 0 Then
                temp = IIf(.ClientUsesSSL, "443", "80")
            End If
            SetCfgItemValue("sfHostPort", temp)
            cfgValue = EnhanceMemberValue(.AppLogPath, defaultSiteInfo.AppLogPath, serverName,
                                              CFGValueEnhancements.CopyDefaultPath Or CFGValueEnhancements.ServerName)
            SetCfgItemValue("sfPMSTraceFn", cfgValue)

            ' A negative cache timeout means "use the default site's value"; zero and positive
            ' values are kept as given.
            RawVal = IIf(.CachePDSSec < 0, defaultSiteInfo.CachePDSSec, .CachePDSSec)
            SetCfgItemValue("PageDataCacheTimeoutSeconds", RawVal)

            RawVal = IIf(.CacheVSSec < 0, defaultSiteInfo.CacheVSSec, .CacheVSSec)
            SetCfgItemValue("ViewStateCacheTimeoutSeconds", RawVal)

            cfgValue = EnhanceMemberValue(.PDSPath, defaultSiteInfo.PDSPath, serverName, CFGValueEnhancements.CopyDefault)
            SetCfgItemValue("VSPPath", cfgValue)
            cfgValue = EnhanceMemberValue(.FDSPath, defaultSiteInfo.FDSPath, serverName, CFGValueEnhancements.CopyDefault)
            SetCfgItemValue("FSPPath", cfgValue)
            cfgValue = EnhanceMemberValue(.SessionStateServer, defaultSiteInfo.SessionStateServer, serverName, CFGValueEnhancements.CopyDefault)
            SetCfgItemValue("SessionStateConnectionString", cfgValue)

        End With

    End Sub

    ''' <summary>
    ''' Takes a content snapshot and a configuration-history snapshot, each only if its procedure
    ''' exists in SQLDBN, with why as the label. The connection is left on SQLDBN afterwards.
    ''' </summary>
    Public Shared Sub CreateContentSnapshot(ByVal withCmd As SqlCommand, ByVal why As String)
        With withCmd
            ' Parameters are cleared before and after so a shared command neither inherits nor
            ' leaks @pInfo.
            .Parameters.Clear()
            .Parameters.AddWithValue("@pInfo", why)
            .CommandType = CommandType.Text
            .Connection.ChangeDatabase(GetCfgItemValue("SQLDBN"))
            ' 1200 seconds is the 20 minutes shown in the status message.
            .CommandTimeout = 1200
            .CommandText = "IF OBJECT_ID ('dbo.psf_CreateContentSnapshot') is not null EXEC dbo.psf_CreateContentSnapshot @pInfo;" & vbCrLf &
                "IF OBJECT_ID ('dbo.psf_CreateCfgHistorySnapshot') is not null EXEC dbo.psf_CreateCfgHistorySnapshot null,@pInfo,null,@pTakeAgain=1;"
            RaiseEvent Status("Taking DB content snapshot (timeout at " & Now.AddMinutes(20).ToShortTimeString & ")")
            ' A failure is logged and not rethrown, so the caller continues without a snapshot.
            Try
                Dim startTime As Date = Now
                .ExecuteScalar()
                RaiseEvent LogMsg(String.Format("Content snapshot completed - {0:F1} seconds", Now.Subtract(startTime).TotalSeconds))
            Catch ex As Exception
                RaiseEvent LogMsg("Content snapshot failed - " & ex.Message)
            End Try
            .Parameters.Clear()
        End With
    End Sub

#End Region

End Class
