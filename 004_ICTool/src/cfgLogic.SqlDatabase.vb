' Inspects and prepares a SQL Server installation for the application. It checks whether
' databases, objects and rows exist, reports the state of several databases, installs a server
' certificate, aligns database ownership, and runs multi-batch T-SQL scripts that carry comment
' directives. TestSql is the central probe: it opens one connection from the "SQLSERVER" setting
' and reuses one SqlCommand throughout, moving it between databases with ChangeDatabase. It builds
' a readable report string and hands each database state back through ByRef arguments. The
' existence testers accept Nothing for the command, in which case they open and close their own
' connection; a command supplied by the caller keeps its connection open. Shared fields supply
' values for TestSql's report and decide whether the file-copy handlers let symbol files through.
Imports System.Data.SqlClient
Imports UtilityToolkit.Strings
Imports UtilityToolkit.ADO
Imports UtilityToolkit
Imports Bradenex.Configuration
Imports Bradenex.ApplyPackageSupport

Partial Public Class cfgLogic


    '## Solomon Utility DB related members ####################################################################

    Public Shared Function SolAPPDBState(SQLCommand As SqlCommand) As DBState
        ' Returns the first state that applies, in this order: no database gives DoesNotExist, no
        ' ARDoc table gives NotAppropriate, no vsf_DocHeader gives NotYetPrepared, and otherwise
        ' Ready. The object names are three-part, so the command's current database does not
        ' matter. The command must not be Nothing, because DBObjectExists uses it directly.
        Dim sDB As String = GetCfgItemValue("SQLSOLDBN")
        If Not DBExists(SQLCommand, sDB) Then Return DBState.DoesNotExist
        If Not DBObjectExists(SQLCommand, sDB & ".dbo.ARDoc") Then Return DBState.NotAppropriate
        If Not DBObjectExists(SQLCommand, sDB & ".dbo.vsf_DocHeader") Then Return DBState.NotYetPrepared
        Return DBState.Ready
    End Function


    '## DB object testers ##################################################################################################################

    Public Shared Function DBExists(SQLCommand As SqlCommand, dbn As String) As Boolean

        ' A connection opened here is owned by this call and is closed in the Finally block. A
        ' command supplied by the caller keeps its connection open for further probes.
        Dim ownsConnection As Boolean = SQLCommand Is Nothing
        If SQLCommand Is Nothing Then
            SQLCommand = New SqlCommand
            SQLCommand.Connection = ConnectToSql("SQLSERVER")
            ' A failed connection is reported as "does not exist", so callers cannot tell an
            ' unreachable server from a missing database.
            If SQLCommand.Connection Is Nothing Then Return False
        End If
        Dim sql As String = "SELECT ISNULL(DB_ID('$$DBN$$'),0) "
        ' The name goes inside a T-SQL string literal, so single quotes are doubled, for example
        ' a'b becomes 'a''b'. Nothing is treated as an empty name.
        SQLCommand.CommandText = sql.Replace("$$DBN$$", If(dbn, "").Replace("'", "''"))
        Try
            ' ISNULL turns the NULL that DB_ID returns for an unknown name into 0, so zero means
            ' absent and any other value means present.
            If SQLCommand.ExecuteScalar = 0 Then Return False
            Return True
        Finally
            ' Finally also runs after the Return statements inside Try, so an owned connection is
            ' closed on every path, including exceptions.
            If ownsConnection Then SQLCommand.Connection.Close()
        End Try

    End Function

    Public Shared Function DBObjectExists(SQLCommand As SqlCommand, dbObjectName As String) As Boolean

        ' Clears parameters left on a shared command by earlier use, because the query below uses
        ' none.
        SQLCommand.Parameters.Clear()
        ' Unqualified names resolve in the connection's current database. Only the quote
        ' characters are escaped.
        SQLCommand.CommandText = "SELECT ISNULL(OBJECT_ID('" & If(dbObjectName, "").Replace("'", "''") & "'),0)"
        If SQLCommand.ExecuteScalar = 0 Then
            Return False
        Else
            Return True
        End If

    End Function


    ''' <summary>
    ''' Counts the rows whose field equals the value. The table and field names are placed into the
    ''' SQL as given, and only the value is quoted and escaped. For example, dbo.T, Code and x'y
    ''' give SELECT COUNT(*) FROM dbo.T WHERE Code = 'x''y'. As in DBExists, a Nothing command means
    ''' a private connection that is closed afterwards.
    ''' </summary>
    Public Shared Function DBRowValueExists(sqlcmd As SqlCommand, dbTableName As String, field As String, value As String) As Boolean

        Dim ownsConnection As Boolean = sqlcmd Is Nothing
        If sqlcmd Is Nothing Then
            sqlcmd = New SqlCommand
            sqlcmd.Connection = ConnectToSql("SQLSERVER")
            If sqlcmd.Connection Is Nothing Then Return False
        End If

        sqlcmd.Parameters.Clear()
        sqlcmd.CommandText = "SELECT COUNT(*) FROM " & dbTableName & " WHERE " & field & " = '" & If(value, "").Replace("'", "''") & "'"

        Try
            If sqlcmd.ExecuteScalar = 0 Then Return False
            Return True
        Finally
            If ownsConnection Then sqlcmd.Connection.Close()
        End Try

    End Function


    ''' <summary>
    ''' Creates the certificate from a .cer and .pvk file pair. The pair is first copied to the SQL
    ''' host's C$ share so that SQL Server can read it at the matching local C:\ paths, and
    ''' afterwards it is deleted. The host is the server setting cut at the first backslash or
    ''' comma, so host1\inst,1433 gives host1.
    ''' </summary>
    Private Shared Function InstallCertificate(sqlCmd As SqlCommand, ByRef smsg As String) As Boolean

        Dim sCertLoginName As String = String.Empty
        Dim sqlHost As String = GetCfgItemValue("SQLSERVER").Split("\"c, ","c)(0).Trim
        Dim NewCertPath As String = String.Format("\\{0}\C$\BradenexSQLCertificate.cer", sqlHost)
        Dim NewPvkPath As String = String.Format("\\{0}\C$\BradenexSQLCertificate.pvk", sqlHost)

        '## insert certificate files on SQL box
        Try
            ' A copy failure is only logged. The CREATE step then fails unless the files are
            ' already in place on the server.
            System.IO.File.Copy(GetInstallCDResource("BradenexSQLCertificate.cer"), NewCertPath, True)
            System.IO.File.Copy(GetInstallCDResource("BradenexSQLCertificate.pvk"), NewPvkPath, True)
        Catch ex As Exception
            RaiseEvent LogMsg(String.Format("Error copying certificate resource to {0}: {1}: ", NewCertPath, ex.Message))
        End Try

        '## attempt to create the certificate
        sqlCmd.CommandText = "CREATE CERTIFICATE BradenexCert FROM FILE =  'C:\BradenexSQLCertificate.cer'"
        ' These paths are the server-local view of the share paths written above, which is why the
        ' two must agree.
        sqlCmd.CommandText &= "WITH PRIVATE KEY (FILE = 'C:\BradenexSQLCertificate.pvk',"
        sqlCmd.CommandText &= "                  DECRYPTION BY PASSWORD = '<CERTIFICATE_DECRYPTION_PASSWORD>',"
        sqlCmd.CommandText &= "                  ENCRYPTION BY PASSWORD = '<CERTIFICATE_ENCRYPTION_PASSWORD>')"

        '## attempt to create the certificate
        Try
            ' On failure a warning is added to smsg and the method returns early, so the cleanup
            ' below is skipped.
            sqlCmd.ExecuteNonQuery()

        Catch ex As Exception
            RaiseEvent LogMsg("Error installing certificate: " & ex.Message)
            smsg &= vbCrLf & "WARNING: Could not install Bradenex SQL certificate"
            Return False

        End Try

        '## clean up resource files on SQL box
        Try
            ' A cleanup failure only adds a note to smsg; the method still reports success.
            System.IO.File.Delete(NewCertPath)
            System.IO.File.Delete(NewPvkPath)
        Catch ex As Exception
            RaiseEvent LogMsg(String.Format("Error removing certificate resource from {0}: {1}: ", NewCertPath, ex.Message))
            smsg &= vbCrLf & "FYI: Unable to remove SQL certificate from server "
        End Try

        smsg &= vbCrLf & "Certificate Installed"
        Return True

    End Function
    ''' <summary>
    ''' Looks up the certificate in sys.certificates of the current database and installs it when
    ''' absent. When it is present with a SID other than the expected constant, the SID is added to
    ''' smsg, but the result is still True. Server versions whose string does not sort above "09"
    ''' return False without any check.
    ''' </summary>
    Private Shared Function TestSQLCertificate(sqlCmd As SqlCommand, ByRef smsg As String) As Boolean

        Dim sCertLoginName As String = String.Empty

        '## test if certificate is present; divert to install it
        If sqlCmd.Connection.ServerVersion > "09" Then
            sqlCmd.CommandText = "select string_sid from sys.certificates  where [name] = 'BradenexCert'"
            ' No row yields Nothing, which goes down the install path.
            sCertLoginName = sqlCmd.ExecuteScalar
            If sCertLoginName Is Nothing OrElse sCertLoginName.Trim.Length = 0 Then
                Return InstallCertificate(sqlCmd, smsg)
            Else
                If sCertLoginName <> "S-1-9-1-3221659186-3692827587-3641793160-2751162291-3922681597" Then
                    smsg &= vbCrLf & "Certificate Found with SID " & sCertLoginName
                End If
                Return True
            End If

        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Makes the owner login given in OwnerLoginName (or, if that is empty, the current owner
    ''' login) own the current database. When a change is needed it first drops any schema and any
    ''' user named after that login, then runs ALTER AUTHORIZATION. It returns True when nothing was
    ''' needed or the server predates version 9. It returns False after a change and also on any
    ''' error; the text in smsg tells the two apart.
    ''' </summary>
    Private Shared Function DBOwnershipAlignment(sqlCmd As SqlCommand, ByRef smsg As String, ByRef OwnerLoginName As String) As Boolean

        Dim sLoginName As String = String.Empty, sUserName As String = String.Empty

        ' Textual version comparison as in TestSQLCertificate: "08.00.2039" is below "09", so
        ' older servers are treated as already aligned.
        If sqlCmd.Connection.ServerVersion < "09" Then Return True '## n/a before SQL 2005

        Try
            '## test if DB owner is login
            sqlCmd.CommandText = "select name from master..syslogins where sid = (select sid from master..sysdatabases where name = DB_NAME())"
            ' DB_NAME() is the connection's current database, so the owner found is the owner of
            ' whatever database the command is in now.
            sLoginName = sqlCmd.ExecuteScalar
            If sLoginName Is Nothing OrElse sLoginName.Trim.Length = 0 Then
                smsg &= String.Format("{0}Unable to resolve login/owner of {1}", vbCrLf, sqlCmd.Connection.Database)
                Return False
            End If
            ' An empty target adopts the current owner, and the caller sees it through the ByRef
            ' argument. A Nothing target throws here and ends up in the Catch block, which returns
            ' False.
            If OwnerLoginName.Length = 0 Then
                OwnerLoginName = sLoginName
            End If
            If String.Compare(OwnerLoginName, sLoginName, True) <> 0 Then
                '## change owner
                smsg &= String.Format("{0}Current login/owner of {1} is {2}; want {3}", vbCrLf, sqlCmd.Connection.Database, sLoginName, OwnerLoginName)
                sLoginName = OwnerLoginName
            End If

            '## test if referenced schema is resolve
            sqlCmd.CommandText = "select name from master..syslogins where sid = (select sid from sysusers where uid = 1)"
            ' User uid 1 is dbo, so this finds the login that dbo maps to. When it cannot be
            ' resolved, "unk" is used so that it mismatches every real login name.
            sUserName = sqlCmd.ExecuteScalar
            If sUserName Is Nothing OrElse sUserName.Trim.Length = 0 Then
                smsg &= String.Format("{0}Unable to resolve user/owner of {1}", vbCrLf, sqlCmd.Connection.Database)
                sUserName = "unk"
            End If
            If String.Compare(OwnerLoginName, sLoginName, True) <> 0 Then
                '## change owner schema
                smsg &= String.Format("{0}Current login/owner of {1} is {2}; want {3}", vbCrLf, sqlCmd.Connection.Database, sLoginName, OwnerLoginName)
                sUserName = sLoginName
                sLoginName = OwnerLoginName
            End If
            ' SQL Server refuses to give a database to a login that is already a user in it. The
            ' schema is dropped before the user because a user that owns a schema cannot be
            ' dropped.
            If String.Compare(sUserName, sLoginName, True) <> 0 Then

                '## remove any remaining user (or if we're in the midst of a conversion, in the process of remapping LoginName) 
                sqlCmd.CommandText = String.Format("if exists (select * from sys.schemas where [name] = '{0}') drop schema [{1}]", sLoginName.Replace("'", "''"), sLoginName.Replace("]", "]]"))
                sqlCmd.ExecuteNonQuery()

                sqlCmd.CommandText = String.Format("if user_id('{0}') is not null DROP USER [{1}]", sLoginName.Replace("'", "''"), sLoginName.Replace("]", "]]"))
                sqlCmd.ExecuteNonQuery()

                sqlCmd.CommandText = String.Format("ALTER AUTHORIZATION ON DATABASE :: [{1}] TO [{0}]", sLoginName.Replace("]", "]]"), sqlCmd.Connection.Database.Replace("]", "]]"))
                sqlCmd.ExecuteNonQuery()

                smsg &= String.Format("{0}Current owner of {1} has been changed to {2}", vbCrLf, sqlCmd.Connection.Database, sLoginName)
                Return False
            End If
        Catch ex As Exception
            smsg &= String.Format("{0}Error checking ownership of {1} - {2}", vbCrLf, sqlCmd.Connection.Database, ex.Message)
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Resets every ByRef state to Unknown first, so that an early return leaves them defined. It
    ''' then probes each database in turn and collects warnings and notes in the returned report. An
    ''' exception stops the probing but keeps whatever states were already set.
    ''' </summary>
    Public Shared Function TestSql(ByRef needNewSFDB As Boolean, ByRef sfDBState As DBState, ByRef solAppDbState As DBState, ByRef solSysDbState As DBState, ByRef sqlRSDBState As DBState, ByRef sqlPDSDBState As DBState) As String

        '## this method exists so that a "canned" DA-related error, like invalid connection string, can be handled fixed by the caller

        Dim cn As SqlConnection = ConnectToSql("SQLSERVER")
        Dim fullyInstalled As Boolean = True

        sfDBState = DBState.Unknown
        solAppDbState = DBState.Unknown
        solSysDbState = DBState.Unknown
        sqlRSDBState = DBState.Unknown
        sqlPDSDBState = DBState.Unknown

        ' When DisableRS is set, the RS state stays Unknown and the RS probe below is skipped;
        ' otherwise it starts as NotYetPrepared.
        fullyInstalled = Not ConfigSupport.GetCfgItemValue("DisableRS", False)

        If fullyInstalled Then
            sqlRSDBState = DBState.NotYetPrepared
        End If

        ' Returns before any probe, so the caller receives the reset states together with this
        ' message.
        If cn Is Nothing Then Return "Could not connect"

        Dim sqlCmd As SqlCommand = New SqlCommand("SELECT @@VERSION", cn)
        Dim result As String = ""

        Try

            result = "Version: " + sqlCmd.ExecuteScalar
            result = result.Replace(vbLf, vbCrLf)

            ' A new database is needed only when it does not exist at all. Other states, such as
            ' NotYetPrepared, mean the existing database is kept.
            sfDBState = sfPMSDBState(sqlCmd)
            needNewSFDB = (sfDBState = DBState.DoesNotExist)

            solAppDbState = cfgLogic.SolAPPDBState(sqlCmd)
            ' Only NotYetPrepared and Ready move the connection into the database, since both
            ' guarantee it exists and has the expected table.
            If solAppDbState <> DBState.DoesNotExist AndAlso solAppDbState <> DBState.NotAppropriate Then
                cn.ChangeDatabase(GetCfgItemValue("SQLSOLDBN"))

                ' Certificates are scoped to a database, so this runs while the connection is in
                ' the database chosen above.
                TestSQLCertificate(sqlCmd, result)

                '## force sol sys dbn to be set by deriving it from vs_domain proc
                sqlCmd.CommandText = "EXEC sp_helptext 'vs_domain'"
                Dim domainqry As String = sqlCmd.ExecuteScalar
                If domainqry.ToLower.IndexOf("..domain") > 0 Then
                    Dim whole As String = domainqry
                    While whole <> ""
                        domainqry = GetToken(whole, " ")
                        If domainqry.IndexOf("..") > 0 Then
                            domainqry = GetToken(domainqry, ".")
                            domainqry = domainqry.Trim
                            SetCfgItemValue("SQLSOLSYSDBN", domainqry)
                            Exit While
                        End If
                    End While

                    '## query the name of the database from the configuration area
                    If Not DBExists(sqlCmd, GetCfgItemValue("SQLSOLSYSDBN")) Then
                        solSysDbState = DBState.DoesNotExist
                        result &= vbCrLf & "Microsoft Dynamics SL System DB Not Found!"
                    Else
                        solSysDbState = DBState.Ready
                    End If


                    Dim BankCnt As Integer = sqlCmd.ExecuteScalar

                Else
                    ' When the pattern is not found, the fragment of procedure text is added to
                    ' the report, and the system database state stays Unknown.
                    result &= vbCrLf & "Where is Microsoft Dynamics SL System DB? " + domainqry
                End If


            End If

            If fullyInstalled Then
                ' The server settings are compared trimmed and case-insensitively. A different RS
                ' server gets its own connection, closed here; otherwise the shared command is
                ' reused, since DB_ID works from any current database.
                If GetCfgItemValue("SQLRSSERVER").ToUpper.Trim <> GetCfgItemValue("SQLSERVER").ToUpper.Trim Then
                    '## install is on sep machines
                    Dim newSqlRS As SqlCommand = New SqlCommand("", ConnectToSql("SQLRSSERVER"))
                    If newSqlRS.Connection Is Nothing Then
                        result &= vbCrLf & "WARNING: Could not connect to the RS server"
                    Else
                        sqlRSDBState = IIf(DBExists(newSqlRS, GetCfgItemValue("SQLRSDBN")), DBState.Ready, DBState.DoesNotExist)
                        newSqlRS.Connection.Close()
                    End If
                Else
                    sqlRSDBState = IIf(DBExists(sqlCmd, GetCfgItemValue("SQLRSDBN")), DBState.Ready, DBState.DoesNotExist)
                End If
            End If

            If GetCfgItemValue("SQLPDSERVER").ToUpper.Trim <> GetCfgItemValue("SQLSERVER").ToUpper.Trim Then
                '## install is on sep machines
                Dim newSqlPDS As SqlCommand = New SqlCommand("", ConnectToSql("SQLPDSERVER"))
                If newSqlPDS.Connection Is Nothing Then
                    result &= vbCrLf & "WARNING: Could not connect to the PDS server"
                Else
                    sqlPDSDBState = IIf(DBExists(newSqlPDS, GetCfgItemValue("SQLPDSDBN")), DBState.Ready, DBState.DoesNotExist)
                    If sqlPDSDBState = DBState.Ready Then
                        ' On a separate PDS server the database counts as Ready only when both
                        ' objects exist as well. The names are resolved in whatever database that
                        ' connection opened in.
                        sqlPDSDBState = IIf(Not DBObjectExists(newSqlPDS, "xsfPersistedData") OrElse Not DBObjectExists(newSqlPDS, "dbo.p_PersistDataSet"), DBState.NotYetPrepared, DBState.Ready)
                    End If
                    newSqlPDS.Connection.Close()
                End If
            Else
                sqlPDSDBState = IIf(DBExists(sqlCmd, GetCfgItemValue("SQLPDSDBN")), DBState.Ready, DBState.DoesNotExist)

                ' On the same server as the application, a PDS database with a different name only
                ' draws a warning, and its state reflects existence alone.
                If GetCfgItemValue("SQLPDSDBN").ToUpper.Trim <> GetCfgItemValue("SQLDBN").ToUpper.Trim Then
                    result &= vbCrLf & "WARNING: Storing PDS in a separate DB on the same SQL server does not improve performance"
                End If
            End If
            ' The remaining checks (certificate, schema, server roles, CLR, user) apply to the
            ' main application database.
            cn.ChangeDatabase(GetCfgItemValue("SQLDBN"))


            TestSQLCertificate(sqlCmd, result)

            Dim resp As Object

            ' schema_name() with no argument gives the caller's default schema. Any schema other
            ' than dbo overrides the earlier state with IncorrectTargetSchema.
            sqlCmd.CommandText = "SELECT schema_name() as DefaultSchema "
            resp = sqlCmd.ExecuteScalar()
            If resp Is Nothing OrElse Convert.IsDBNull(resp) Then
                result &= vbCrLf & "WARNING: Could not determine default SQL schema for current user"
            ElseIf String.Compare(resp, "dbo", True) <> 0 Then
                result &= vbCrLf & "PROBLEM: Default SQL schema for current user is " & resp & ", must be DBO"
                sfDBState = DBState.IncorrectTargetSchema
            End If

            sqlCmd.CommandText = "SELECT IS_SRVROLEMEMBER ('SecurityAdmin') "
            resp = sqlCmd.ExecuteScalar()
            ' IS_SRVROLEMEMBER returns 1, 0 or NULL. DBNull is not numeric, so NULL counts as not
            ' a member.
            Dim has_securityAdmin As Boolean = resp IsNot Nothing AndAlso IsNumeric(resp) AndAlso CInt(resp) <> 0

            sqlCmd.CommandText = "SELECT IS_SRVROLEMEMBER ('ServerAdmin') "
            resp = sqlCmd.ExecuteScalar()
            Dim has_ServerAdmin As Boolean = resp IsNot Nothing AndAlso IsNumeric(resp) AndAlso CInt(resp) <> 0

            sqlCmd.CommandText = "SELECT value_in_use FROM sys.configurations  where name = 'clr enabled' "
            resp = sqlCmd.ExecuteScalar()
            Dim clr_isEnabled As Boolean = resp IsNot Nothing AndAlso IsNumeric(resp) AndAlso CInt(resp) <> 0

            '## test if user rights can be examined and reset
            If Not has_ServerAdmin Then
                result &= vbCrLf & "WARNING: Current user lacks ServerAdmin access to SQL"
            End If
            If Not has_securityAdmin Then
                result &= vbCrLf & "WARNING: Current user lacks SecurityAdmin access to SQL"
            Else

                sqlCmd.CommandText = "select sid from sysusers where name = 'Bradenex'"
                resp = sqlCmd.ExecuteScalar()
                ' No row means no Bradenex user: the login is created and the password lock
                ' cleared.
                If resp Is Nothing Then
                    result &= vbCrLf & "FYI: [BRADENEX] login created on this server"
                    SetCfgItemValue("BradenexPWLock", "")
                    AssureBradenexLogin(sqlCmd, String.Empty)
                Else
                    ' An existing user with no ICLastPublish value sets the password-lock setting
                    ' to "yes"; once ICLastPublish holds a value, the lock is cleared.
                    If ConfigSupport.GetCfgItemValue("ICLastPublish", String.Empty) = String.Empty Then
                        result &= vbCrLf & "FYI: This server already has a [BRADENEX] login  "
                        SetCfgItemValue("BradenexPWLock", "yes")
                    Else
                        result &= vbCrLf & "FYI: This server has a [BRADENEX] login"
                        SetCfgItemValue("BradenexPWLock", "")
                    End If
                End If
            End If

            '## test if clr exec is enabled, aka "clr_enabled = 1"
            '## http://msdn.microsoft.com/library/ms131048.aspx? 
            If Not clr_isEnabled Then

                ' Changing a server option needs ServerAdmin, so without it only a warning is
                ' given. With it, the option change is whatever the resource script contains.
                If Not has_ServerAdmin Then
                    result &= vbCrLf & "WARNING: CLR Execution is disabled, but is REQUIRED for SFPMS v4.2 and later (auto configure requires ServerAdmin or better)"
                Else
                    result &= vbCrLf & "FYI: Enabling CLR execution "
                    sqlCmd.CommandText = FileToStr(GetInstallCDResourcePath() & "SetCLRExecutionEnabledOption.sql")

                    sqlCmd.ExecuteNonQuery()
                End If

            End If


            ' These shared values are not assigned in this method, so the report shows whatever
            ' earlier code stored, or the type defaults.
            result &= vbCrLf & String.Format("FYI: Application DB recovery model is {0}; the last full backup was {1}", LastRecoveryModel, LastFullDBBackup)
            result &= vbCrLf & String.Format("FYI: Snapshot Isolation is {0}; ", LastTransactionSnapshotMode)
            result &= vbCrLf & String.Format("FYI: Current TEMPDB data size is {0}MB; ", LastTempDBDevMB)

        Catch ex As Exception
            ' Any failure ends the probing. The report gets the command text that failed, which
            ' shows which step broke.
            result &= vbCrLf & sqlCmd.CommandText & vbCrLf & ex.Message

        Finally
            ' Only the main connection is closed here; the RS and PDS connections are closed
            ' inside their own branches.
            If Not cn Is Nothing AndAlso cn.State = ConnectionState.Open Then cn.Close()
            cn = Nothing

        End Try


        Return result

    End Function


    ''' <summary>
    ''' Runs each batch that UpdateEngineBase.BatchTSQL produces from the script, in order, and
    ''' stops at the first failure, returning False. Before each batch runs, its comment lines are
    ''' scanned for directives. INCLUDE runs another script recursively, TIMEOUT sets the command
    ''' timeout, STATUS raises Status, and USE switches database. Progress is raised as a fraction
    ''' after each batch.
    ''' </summary>
    Public Shared Function ExecuteSQLBatches(sqlCmd As SqlCommand, tSql As String) As Boolean

        Dim list As ArrayList = New ArrayList(20)
        list = UpdateEngineBase.BatchTSQL(tSql)

        Dim total As Integer = list.Count
        Dim counter As Integer = 0
        Dim satisfied As Boolean = True

        ' From here on, failures leave the loop with Exit For rather than Return, so an owned
        ' connection is always closed at the end.
        Dim ownsConnection As Boolean = sqlCmd Is Nothing
        If sqlCmd Is Nothing Then
            sqlCmd = New SqlCommand
            sqlCmd.Connection = ConnectToSql("SQLSERVER")
            If sqlCmd.Connection Is Nothing Then Return False
        End If


        For Each tstr As String In list

            tSql = tstr
            counter += 1

            '## process a command line-assessed include
            '##     this code handles "-- << $INCLUDE <abc>" by loading the script and evaluating it inline via a recursive call.
            '##     this is useful in batching together a group of scripts that are commonly used together, e.g. in packaged solutions

            Dim content() As String = tSql.Replace(vbCr, vbLf).Split(vbLf)
            For Each ln As String In content
                ' For example, the line "-- << $INCLUDE Setup" loads the install resource
                ' Setup.sql and runs it through the same command. Scanning then stops, so later
                ' directives in that batch are ignored.
                If ln.TrimStart().StartsWith("-- << $INCLUDE ") Then

                    Dim path As String = ln.Replace("-- << $INCLUDE ", "")
                    path = path.Trim
                    path = GetInstallCDResource(path & ".sql")
                    If System.IO.File.Exists(path) Then
                        RaiseEvent LogMsg("Included " & path)
                        tSql = FileToStr(path)
                        ' The included text goes through ConfigSupport.SubstituteCfgVals before it
                        ' runs; the outer script is not.
                        tSql = ConfigSupport.SubstituteCfgVals(tSql)
                        If Not ExecuteSQLBatches(sqlCmd, tSql) Then
                            satisfied = False
                            Exit For
                        End If
                        ' The batch text is replaced with this marker, so the outer execution
                        ' below runs the marker and not the include line.
                        tSql = "-- ^^ --< End of Include - " & path
                        Exit For

                    Else
                        ' A missing include is only logged, and the batch then runs with the
                        ' directive as an ordinary comment.
                        RaiseEvent LogMsg(">>> Include failed: " & path)
                    End If

                ElseIf ln.TrimStart().StartsWith("-- << $TIMEOUT ") Then
                    Dim result As String = ln.Replace("-- << $TIMEOUT ", "")
                    result = result.Trim
                    If IsNumeric(result) Then
                        ' "-- << $TIMEOUT 600" sets 600 seconds. The value stays on the command
                        ' for later batches and for the caller.
                        sqlCmd.CommandTimeout = CInt(result)
                        RaiseEvent LogMsg("SQL Timeout changed to " + result)
                    Else
                        RaiseEvent LogMsg("SQL Timeout value is invalid: " + result)
                    End If

                ElseIf ln.TrimStart().StartsWith("-- << $STATUS ") Then
                    Dim status As String = ln.Replace("-- << $STATUS ", "")
                    status = status.Trim
                    If status.Length > 0 Then
                        RaiseEvent Status(status)
                    End If

                ElseIf ln.TrimStart().StartsWith("-- << USE ") Then
                    Dim dbn As String = ln.Replace("-- << USE ", "")
                    dbn = dbn.Trim
                    RaiseEvent LogMsg("Change DB to " + dbn)
                    Try
                        ' The switch lasts for the rest of the script and for the caller's
                        ' connection. A failure is logged and the script continues in the previous
                        ' database.
                        sqlCmd.Connection.ChangeDatabase(dbn)
                    Catch ex As Exception
                        RaiseEvent LogMsg(">>> Change DB to " + dbn + " failed; " + ex.Message)
                    End Try
                End If
            Next
            ' Set only when an included script failed, so the current batch is not run.
            If Not satisfied Then Exit For

            sqlCmd.CommandText = tSql

            Try
                sqlCmd.ExecuteNonQuery()

            Catch ex As SqlClient.SqlException
                ' The line number counts from the start of this batch, not from the start of the
                ' whole script.
                RaiseEvent Status(sqlCmd.CommandText & vbCrLf & ex.Message & vbCrLf & "Near line: " & ex.LineNumber.ToString)
                satisfied = False
                Exit For

            Catch ex As Exception
                RaiseEvent Status(sqlCmd.CommandText & vbCrLf & ex.Message)
                satisfied = False
                Exit For

            End Try
            ' For example, after the third of four batches this reports 0.75. An include raises
            ' its own fractions in between, which the next outer value replaces.
            RaiseEvent InnerThermometerPct(counter / list.Count)
        Next

        ' Raised even after a failure, so the progress display always finishes at 1.
        RaiseEvent InnerThermometerPct(1)
        If ownsConnection Then sqlCmd.Connection.Close()
        Return satisfied

    End Function

    '## SFPMS related members ###############################################################################################################

    Public Shared LastFullDBBackup As Date
    ''' <summary>
    ''' These shared values are read by the FYI lines of TestSql's report.
    ''' </summary>
    Public Shared LastRecoveryModel As String
    Public Shared LastTransactionSnapshotMode As String
    Public Shared LastTempDBDevMB As String

    '## special case handlers
    Private Shared CopyPDBFiles As Boolean

    ''' <summary>
    ''' Decides per file whether a copy goes ahead. Extensions are lower-cased, so .PDB also goes to
    ''' the symbol-file rule, and a .gif whose name contains "acmelogo." is never copied.
    ''' </summary>
    Private Shared Sub BeforeSFPMSCopy(sender As Object, e As Bradenex.Configuration.CopyFileEventArgs)
        Select Case System.IO.Path.GetExtension(e.FileName).ToLower
            Case ".pdb"
                BeforeCopyPDBFile(sender, e)
            Case ".gif"
                If e.FileName.ToLower.IndexOf("acmelogo.") >= 0 Then
                    e.Cancel = True
                End If
            Case Else
                '## nop
        End Select
    End Sub

    ''' <summary>
    ''' When CopyPDBFiles is off, every symbol file is cancelled. When it is on, a symbol file is
    ''' copied unless a .dll, or failing that a .exe, with the same name was written more than about
    ''' five seconds away from it. For example, a DLL written 3 seconds after the PDB copies, while
    ''' 10 seconds cancels. A file with neither companion is copied.
    ''' </summary>
    Private Shared Sub BeforeCopyPDBFile(sender As Object, e As Bradenex.Configuration.CopyFileEventArgs)

        If CopyPDBFiles Then
            '## skip if the PDB does not match its DLL/EXE
            Dim fnm As String = System.IO.Path.ChangeExtension(e.FileName, ".dll")
            If Not System.IO.File.Exists(fnm) Then
                fnm = System.IO.Path.ChangeExtension(e.FileName, ".exe")
            End If
            If System.IO.File.Exists(fnm) AndAlso Not General.Between(System.IO.File.GetLastWriteTime(fnm).Subtract(System.IO.File.GetLastWriteTime(e.FileName)).TotalSeconds, -5, 5) Then
                e.Cancel = True
            Else
                e.Cancel = False
            End If

        Else
            e.Cancel = True
        End If

        ' A cancelled copy also removes any existing target, so no mismatched symbol file stays
        ' behind. The read-only flag is cleared first because File.Delete fails on read-only
        ' files.
        If e.Cancel AndAlso System.IO.File.Exists(e.TargetFileName) Then
            If Sys.BitsSet(System.IO.File.GetAttributes(e.TargetFileName), System.IO.FileAttributes.ReadOnly) Then
                System.IO.File.SetAttributes(e.TargetFileName, System.IO.FileAttributes.Normal)
            End If
            System.IO.File.Delete(e.TargetFileName)
        End If

    End Sub


End Class
