Imports System.Configuration
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Text
Imports System.Web.Script.Serialization
Public Class DataAccessLayerBase
    Inherits System.ComponentModel.Component
    Public Shared ReadOnly vbConstantDateFormat As String = "M/d/yyy"
    Protected b_ConnectionString, b_LastSQLResult As String
    Protected b_LastIdentity As Integer
    ''' <summary>
    ''' Set by the connectionString setter from the exact text "Asynchronous Processing=true".
    ''' While False, UseAsynch requests run synchronously.
    ''' </summary>
    Protected b_AsyncEnabledConnection As Boolean = False ' change to True to enable any listed SqlCommand to open an asynchronous cnx
    ' allows app code to force code table materialization if too old
    Private b_MaxCodeAgeInMinutes As Integer = 90
    ' *** hard coded constants for auditing
    Private b_AuditWriteCmdBuilderCapacity As Integer = 2048
    ' if value won't fit in decimal(21,9), this truncates it
    '   use (20,9) for (30,19) versions
    Protected b_MaxDecimalPrecision As Integer = 21
    Protected b_MaxDecimalScale As Integer = 9
    ' by default, disable auto prepare
    Protected b_AutoPrepareEnabled As Integer 'if enabled, moderately beneficial for 3+ commands and significantly beneficial for  9 or more
    ''' <summary>
    ''' Row counts above 3 drive parameter sizing and Prepare in SaveChangedRows when
    ''' auto-prepare is on.
    ''' </summary>
    Protected ReadOnly PrepareCommandCountThreshold = 3
    Private ReadOnly AuditDataTableName As String = "AuditData"
    ''' <summary>
    ''' SaveSimpleTable looks for this column to decide whether refreshTS can stay on.
    ''' </summary>
    Private ReadOnly TimeStampColName As String = "UpdateTS"

    Public Sub New()
        b_ConnectionString = ""
    End Sub

    Public Sub New(ConnectionString As String)
        b_ConnectionString = ConnectionString
    End Sub

    <DataLayer("NonPortal")>
    Public Property connectionString As String
        Get
            Return b_ConnectionString
        End Get
        Set(value As String)
            ' Storing Nothing keeps the earlier asynchronous flag; only a non-null string
            ' recomputes it.
            b_ConnectionString = value
            If value Is Nothing Then
                Return
            End If
            ' this check is done upon first assignment
            '     so major initialization errors will happen right away
            b_AsyncEnabledConnection = b_ConnectionString.IndexOf("Asynchronous Processing=true", System.StringComparison.CurrentCultureIgnoreCase) >= 0
        End Set
    End Property
    ''' <summary>
    ''' Suffix of the appSettings key for the connection string; override it to point a derived
    ''' layer at another setting.
    ''' </summary>
    Protected Overridable ReadOnly Property DSNBaseName As String
        Get
            Return "DSN"
        End Get
    End Property
    ''' <summary>
    ''' Marks configuration as loaded, so PrepareConnection skips appSettings and its
    ''' connection-string check; the connection string must then be set some other way.
    ''' </summary>
    Protected Sub SetConfigurationFlag()
        lConfigurationLoaded = True
    End Sub
    ' public properties
    Public Enum SaveResult
        Failed
        Updated
        Inserted
        Unchanged
    End Enum
    Protected ReadOnly Property oSqlConnection As SqlConnection
        Get
            ' Each access builds a new, unopened SqlConnection.
            Return PrepareConnection()
        End Get
    End Property
    Public ReadOnly Property LastSqlResult As String
        Get
            Return b_LastSQLResult
        End Get
    End Property
    ''' <summary>
    ''' Reads "0" until an insert with an identity key has run on this instance.
    ''' </summary>
    Public ReadOnly Property LastSqlIdentity As String
        Get
            Return CStr(b_LastIdentity)
        End Get
    End Property
    Protected ReadOnly Property MaxCodeAgeInMinutes As Integer
        Get
            Return b_MaxCodeAgeInMinutes
        End Get
    End Property
    ''' <summary>
    ''' When True, exception and LastSqlResult messages include the SQL text. ExecuteSQLCommand
    ''' then leaves the text out of its own trace line so it is not printed twice.
    ''' </summary>
    Public ShowSqlInException As Boolean
    ''' <summary>
    ''' Zero leaves SqlCommand.CommandTimeout at its own default; NewCommand applies positive
    ''' values only.
    ''' </summary>
    Public DefaultSQLTimeout As Integer = 0
    Private lConfigurationLoaded As Boolean = False
    ' private variables
    Protected AuditLog As AuditLogState = AuditLogState.Unknown
    Protected DALTraceLevel As TraceLevel = TraceLevel.None
    ''' <summary>
    ''' Set by ExclusiveUpdateTransaction and cleared by CommitTransaction or
    ''' RollbackTransaction. While set, SaveChangedRows drops the timestamp predicate from its
    ''' UPDATE statements.
    ''' </summary>
    Private ExclusiveUpdateMode As Boolean = False ' flag so code knows what to do
    ''' <summary>
    ''' Bit values combine, so Read Or Update = 5.
    ''' </summary>
    <Flags()>
    Public Enum PermissionFlags
        None = 0
        Read = 1
        Insert = 2
        Update = 4
        Delete = 8
        Blanket = 16
    End Enum       ' bit mapped permissions
    ''' <summary>
    ''' Returned by OpenCommandConnection so a caller commits and closes only what its own call
    ''' opened.
    ''' </summary>
    <Flags()>
    Protected Enum ConnectionFlags
        None = 0
        OpenedNow = 1
        TransNow = 2
    End Enum
    ''' <summary>
    ''' ServerResolvesID sends the table name as the audit table ID; ResolveID first maps it to
    ''' a numeric ID through the SysCatalog table.
    ''' </summary>
    Protected Enum AuditLogState
        Unknown = 0 ' first time through, try to determine when actual audit takes place
        ServerResolvesID = 1 ' audit table name is direct tableID
        ResolveID = 2
        Disabled = 3
    End Enum
    ''' <summary>
    ''' TSQL prints parameter declarations and full command text, and Verbose prints each
    ''' command before it runs. Any level other than None adds timing lines in RunDataAdapter,
    ''' SaveChangedRows and WriteAuditData.
    ''' </summary>
    Public Enum TraceLevel
        None ' do NO trace activity - nested traces defer to this instance
        Normal
        Verbose ' extra detailed trace information
        TSQL ' entire SQL command stream traced
    End Enum
    <Flags()>
    Public Enum ExecuteCommandFlags
        None = 0
        Scalar = 1
        CheckForUpdateConflict = 2
        ApplyAudit = 4              ' this is used for both audit and trace
        Reader = 8               ' flags that executed command returns datareader
        ''' <summary>
        ''' CommandExec never tests this bit. Its only effect is to stop ExecuteScalarSQLCommand
        ''' adding Scalar, so the command runs as a non-query and the typed overloads receive
        ''' the affected-row count.
        ''' </summary>
        ReturnRowCount = 64 ' this will force use of array parameter to get rows
        ' option to suppress trace output (good when running audit tests)
        SuppressTraceOk = 128 'nested traces deffer to this
        ''' <summary>
        ''' Only non-query commands can run asynchronously; Reader and Scalar always complete
        ''' first. The connection must already be open, because a connection ExecuteSQLCommand
        ''' opens itself rejects this flag.
        ''' </summary>
        UseAsynch = 256      'if connection in config allows async, this flag lets command choose it
        ''' <summary>
        ''' A call with this flag executes nothing. It ends every pending asynchronous command
        ''' in the Shared holder, from any instance, and returns True unless one fails; with
        ''' CheckForUpdateConflict also set, one that changed no row fails as a conflict.
        ''' </summary>
        FinalAsynch = 512      'if connection in config allows async, this flag forces completion of
        '   all outstanding asynchronous commands
    End Enum
#Region "Data Tools"
    ' The most useful thing I've done lately
    Public Shared Function DBLiteral(ByVal sValue As String) As String
        ' Builds a T-SQL literal with quotes doubled and trailing blanks dropped, so "it's  "
        ' becomes 'it''s'. Nothing becomes the unquoted keyword NULL.
        If (sValue Is Nothing) Then Return "NULL"
        Return "'" & sValue.Replace("'", "''").TrimEnd & "'"
    End Function
    Public Function CurrentTraceLevel() As TraceLevel
        Return DALTraceLevel
    End Function
    Public Sub SetTraceLevel(newLevel As TraceLevel)
        DALTraceLevel = newLevel
    End Sub
    Public Shared Function DBLikeLiteral(ByVal sValue As String) As String
        If (sValue Is Nothing) Then Return "NULL"
        ' A trailing % is added only when the value has none: "abc" gives 'abc%', but "a%c"
        ' stays 'a%c'.
        If sValue.IndexOf("%") < 0 Then sValue &= "%"
        Return DBLiteral(sValue)
    End Function
    ''' <summary>
    ''' For DataTable.Select and RowFilter expressions, where * is accepted as well as %.
    ''' "ab*cd" becomes "ab*cd%" and then "ab%cd%"; with a wildcard inside the value it is cut
    ''' at the first %, giving 'ab'. Nothing gives '' rather than NULL.
    ''' </summary>
    Public Shared Function LikeFilterLiteral(ByVal sValue As String) As String
        If (sValue Is Nothing) Then Return "''"
        If sValue.IndexOf("%") = -1 Then sValue &= "%"
        sValue = sValue.Replace("*", "%")
        If sValue.Length > 2 AndAlso sValue.Substring(1, sValue.Length - 2).IndexOf("%"c) >= 0 Then
            sValue = sValue.Substring(0, sValue.IndexOf("%"))
        End If
        Return "'" & sValue.Replace("'", "''").TrimEnd & "'"
    End Function
    Public Shared Function DateFilterLiteral(ByVal fValue As Date) As String
        ' DataColumn expressions read # dates in month/day/year order regardless of the
        ' current culture.
        Return String.Format("#{0}#", fValue.ToString("M/d/yyyy"))
    End Function
    ''' <summary>
    ''' Must be overridden in any layer that audits; SetupAuditForTable calls it for the user
    ''' key of every audit row.
    ''' </summary>
    Protected Overridable Function GetCurrentUserID(ByVal ds As DataSet) As Object
        Throw New ApplicationException("GetCurrentUser not implimented by decendant class")
    End Function
    Public Shared Function KnownSQLCommands() As Integer
        Return CommandStats.Count
    End Function
    Public Shared Function SQLCommandStatisticSummary() As String
        Dim count As Integer = CommandStats.Count
        Dim tot As TimeSpan = New TimeSpan(0)
        Dim n As Integer
        SyncLock CommandStats
            For Each kvp As KeyValuePair(Of Integer, Sys.AnyCommandStats) In CommandStats
                n += kvp.Value.UseCount
                tot = tot.Add(kvp.Value.TotalTime)
            Next
        End SyncLock
        ' With no executions the summary reports 1 execution and 0 ms instead of dividing by
        ' zero.
        If n = 0 Then n = 1
        ' Thresholds are the per-command averages: 200 executions of 40 commands totalling
        ' 3000 ms give a use threshold of 5 and a time threshold of 15 ms.
        If count > 0 Then Sys.AnyCommandStatsInternal.SetThresholds(Math.Ceiling(n / count), Math.Ceiling(tot.TotalMilliseconds / n))
        Return String.Format("{0} executions of {1} commands, average {2:F1} ms", n, count, tot.TotalMilliseconds / n)
    End Function
    Public Shared Sub GetSQLCommandStatisticSummary(into As Dictionary(Of String, Object))
        Dim count As Integer = CommandStats.Count
        Dim tot As TimeSpan = New TimeSpan(0)
        Dim n As Integer
        SyncLock CommandStats
            For Each kvp As KeyValuePair(Of Integer, Sys.AnyCommandStats) In CommandStats
                n += kvp.Value.UseCount
                tot = tot.Add(kvp.Value.TotalTime)
            Next
        End SyncLock
        If n = 0 Then n = 1
        If count > 0 Then Sys.AnyCommandStatsInternal.SetThresholds(Math.Ceiling(n / count), Math.Ceiling(tot.TotalMilliseconds / n))
        ' The first recorded command whose text contains GETUTCDATE(); serves as a round-trip
        ' baseline. SQLAvgXmit is its average in seconds, and stays 1 with basis 0 until such
        ' a command has run.
        Dim zeroStats = GetSQLCommandStats("GETUTCDATE();")
        Dim showAverage As Double = 1
        Dim showAverageCount As Integer = 0
        If zeroStats IsNot Nothing AndAlso zeroStats.UseCount > 0 Then
            showAverageCount = zeroStats.UseCount
            showAverage = zeroStats.TotalTime.TotalSeconds / zeroStats.UseCount
        End If
        ' Dictionary.Add throws on an existing key, so pass a dictionary that lacks these five
        ' keys.
        into.Add("SQLExec", n)
        into.Add("SQLCmd", count)
        into.Add("SQLAvgMS", tot.TotalMilliseconds / n)
        into.Add("SQLAvgXmit", showAverage)
        into.Add("SQLAvgXmitBasis", showAverageCount)
    End Sub
    Public Shared Function GetInterestingSQLCommands() As List(Of Sys.AnyCommandStats)
        Return Sys.GetInterestingCommandStats(CommandStats)
    End Function
    Public Shared Function GetSQLCommandDataMatching(commandLike As String) As String
        Dim list As New List(Of Sys.AnyCommandStatsInternal)
        ' Matching uses VB Like, case-insensitive because both sides are upper-cased. The
        ' pattern is always wrapped in *, so " select " becomes "*SELECT*". Fewer than 3
        ' characters after trimming returns "". ?, # and [ keep their Like meanings.
        commandLike = commandLike.Trim.Trim("*"c).Trim.ToUpper
        If commandLike.Length < 3 Then Return ""
        If commandLike.EndsWith("*") = False Then commandLike += "*"
        If commandLike.StartsWith("*") = False Then commandLike = "*" + commandLike
        SyncLock CommandStats
            For Each kvp In CommandStats
                If kvp.Value.Command.ToUpper Like commandLike Then list.Add(CType(kvp.Value, Sys.AnyCommandStatsInternal))
            Next
        End SyncLock

        Return js.Serialize(list.ToArray)
    End Function
    Public Shared Function GetSQLCommandStats(commandLike As String) As Sys.AnyCommandStats
        Dim list As New List(Of Sys.AnyCommandStatsInternal)
        commandLike = commandLike.Trim.Trim("*"c).Trim.ToUpper
        ' Returns the first match in dictionary order; fewer than 3 characters returns
        ' Nothing.
        If commandLike.Length < 3 Then Return Nothing
        If commandLike.EndsWith("*") = False Then commandLike += "*"
        If commandLike.StartsWith("*") = False Then commandLike = "*" + commandLike
        SyncLock CommandStats
            For Each kvp In CommandStats
                If kvp.Value.Command.ToUpper Like commandLike Then Return kvp.Value
            Next
        End SyncLock

        Return Nothing
    End Function
    Public Shared Function SQLExecutionDetails() As String
        Dim result As New StringBuilder
        If CommandTimeoutHits.Count > 0 Then
            result.AppendFormat("<h2>Command Timeout Summary</h2><ul>", 0)
            For Each kvp In CommandTimeoutHits
                result.AppendFormat("<li>{1} = {2} </li> ", 0, System.Net.WebUtility.HtmlEncode(kvp.Key), kvp.Value)
            Next
            result.AppendFormat("</ul>", 0)
        End If
        If CommandStats.Count > 0 Then
            result.AppendFormat("<h2>Execution Summary - {0} commands </h2> ", CommandStats.Count)
            Dim interestingCount As Integer = 0
            Dim interestingCmds As New SortedList(Of Double, Sys.AnyCommandStats)
            SyncLock CommandStats
                For Each kvp In CommandStats
                    Dim item = TryCast(kvp.Value, Sys.AnyCommandStatsInternal)
                    If item IsNot Nothing AndAlso item.IsInteresting Then
                        ' The key ranks by use count, then total seconds, so 3 uses over 12.5 s
                        ' gives 30012.5. The list is ascending, so the most used commands come
                        ' last.
                        interestingCmds.Add(kvp.Value.UseCount * 10000 + kvp.Value.TotalTime.TotalSeconds, kvp.Value)
                        interestingCount += 1
                    End If
                Next
            End SyncLock
            If interestingCount > 0 Then
                result.AppendFormat("<table style='text-align: right; font-size: 0.8em;width:95%;'><tr style='text-align: center; font-weight: bold; font-size: 0.9em'><td>Tot Sec</td><td>Use Cnt</td><td>Avg Ms</td> <td></td> <td style='text-align: left;width:55%;'>Action</td>    </tr>", 0)
                For Each kvp In interestingCmds
                    Dim lineText As String = System.Net.WebUtility.HtmlEncode(kvp.Value.Command.Replace("[dbo].", String.Empty))
                    lineText = lineText.Replace(ChrW(13), "<br />")
                    Dim fontSize As String = "1em"
                    ' Long command texts get smaller type: over 1000 characters xx-small, over
                    ' 180 x-small.
                    If lineText.Length > 1000 Then
                        fontSize = "xx-small"
                    ElseIf lineText.Length > 180 Then
                        fontSize = "x-small"
                    End If
                    lineText = String.Format("<div style='width: 100%; height: 100%;  max-height:6em; margin: 0; padding: 0; overflow: auto;font-size:{0};'>{1}</div>", fontSize, lineText)
                    result.AppendFormat("<tr><td>{0:F1}</td> <td>{1:F0}</td> <td>{2:F0}</td> <td></td>  <td style='text-align: left;'>{3}</td> </tr> ", kvp.Value.TotalTime.TotalSeconds, kvp.Value.UseCount, kvp.Value.TotalTime.TotalMilliseconds / kvp.Value.UseCount, lineText)
                Next
                result.AppendFormat("</table>", 0)
            End If
            If interestingCount < CommandStats.Count Then result.AppendFormat("<ul><li>{0} {1} commands with insignificant stats</li></ul>", CommandStats.Count - interestingCount, IIf(interestingCount > 0, "additional", ""))
            result.AppendFormat("</ul>", 0)
        End If
        Return result.ToString
    End Function
    Public Shared Function SQLExecutionLastPulseAge() As TimeSpan
        ' Before any command runs, the pulse time is DateTime.MinValue, so the age is enormous
        ' rather than zero.
        Return DateTime.Now.Subtract(_LastSQLExecutionPulseAt)
    End Function
    Public Shared Sub UpdateSQLCommandStatistics(thisCmd As SqlCommand, thisTS As TimeSpan)
        If thisCmd Is Nothing Then Return
        ' Entries are keyed by the hash of the full command text, so each distinct text,
        ' including literal values built into it, gets its own entry.
        Dim idx As Integer = thisCmd.CommandText.GetHashCode
        SyncLock CommandStats
            _LastSQLExecutionPulseAt = DateTime.Now
            Dim item As Sys.AnyCommandStatsInternal
            If CommandStats.ContainsKey(idx) Then
                item = CType(CommandStats.Item(idx), Sys.AnyCommandStatsInternal)
            Else
                item = New Sys.AnyCommandStatsInternal(thisCmd.CommandText)
                CommandStats.Add(idx, item)
            End If
            item.AddInstance(thisTS)
        End SyncLock
    End Sub
    Private Shared ReadOnly js As New JavaScriptSerializer
    Protected Shared SharedCodeTableDataSetType As Type = GetType(DataSet)
    Protected Shared CommandTimeoutHits As New Dictionary(Of String, Integer)
    Private Shared _LastSQLExecutionPulseAt As DateTime
    Private Shared CommandStats As New Dictionary(Of Integer, Sys.AnyCommandStats)
    Protected Shared CommandTotalTimespan As TimeSpan = New TimeSpan(0)
#End Region
#Region "Get Data"
    '   *** GetPrimaryCodeTablesIfNeeded(ds) ****************************************
    '       Call before calling RunDataAdapter() or ArrayDataAdapter()
    '       REturns TRUE if OK; should also be used to OPEN database connections,
    '       as the code table load maintains a connection object for a reason
    '       this function will set the oSQLCn variable in the object name lSQLCnOpen TRUE.
    '   ******************************************************************
    Public Overridable Function GetPrimaryCodeTablesIfNeeded(ByVal ds As DataSet,
        ByVal dsShared As DataSet, Optional ByVal lUseLocal As Boolean = False) As Boolean
        ' Returns True or throws. ds is locked before dsShared, so other code holding both
        ' must take them in that order. A fresh load also refills dsShared, so a dataset must
        ' be passed even when lUseLocal is False.
        Dim lMatched As Boolean
        Dim row, srcRow As DataRow
        Dim srcTimeStamp, dsTimeStamp As Date
        srcTimeStamp = Nothing
        dsTimeStamp = Nothing
        SyncLock ds
            If (lUseLocal AndAlso (dsShared IsNot Nothing)) Then
                If dsShared.Tables.Contains("CODE_ASOF") AndAlso dsShared.Tables("CODE_ASOF").Rows.Count > 0 Then
                    srcRow = dsShared.Tables("CODE_ASOF").Rows(0)
                    srcTimeStamp = CDate(srcRow("AsOf"))
                    ' The shared copy is used only while its CODE_ASOF time is younger than
                    ' MaxCodeAgeInMinutes; loaded 95 minutes ago with the default 90, a fresh
                    ' read is forced.
                    lUseLocal = Now.Subtract(srcTimeStamp).TotalMinutes < MaxCodeAgeInMinutes
                Else
                    lUseLocal = False ' we want local but none exists, so force fresh
                End If
            Else
                lUseLocal = False
            End If
            If (ds.Tables.Contains("CODE_ASOF") AndAlso ds.Tables("CODE_ASOF").Rows.Count > 0) Then
                row = ds.Tables("CODE_ASOF").Rows(0)
                dsTimeStamp = CDate(row("AsOf"))
                ' When the shared copy is not in use srcTimeStamp stays at Date.MinValue, so
                ' only the age test matters. Otherwise ds must also be at least as new as the
                ' shared copy.
                If Now.Subtract(dsTimeStamp).TotalMinutes < MaxCodeAgeInMinutes AndAlso
                            dsTimeStamp >= srcTimeStamp Then
                    lMatched = True
                    Return lMatched ' nothing more to do, we are ok
                Else
                    ' Only CODE_ASOF is emptied; the code tables themselves are merged over
                    ' rather than cleared.
                    row.Table.Clear()
                End If
            End If

            If lUseLocal Then
                ' The exact type is required, so a subclass of SharedCodeTableDataSetType is
                ' rejected too.
                If (dsShared.GetType IsNot SharedCodeTableDataSetType) Then
                    Throw New ApplicationException("GetPrimaryCodeTablesIfNeeded: dsShared must be of type " & SharedCodeTableDataSetType.ToString)
                End If
                SyncLock dsShared
                    MergeCodeTables(ds, dsShared, srcTimeStamp, "shared") ' this avoids extra 'Top 1' fetch but doesn't know WHEN data was read
                End SyncLock
                lMatched = True
                Return lMatched ' we're done - DO NOT update the code time stamp table with Now; we don't know what the database server time is!
            End If
            Dim dsNewCode As New DataSet
            ' GetPrimaryCodeTables must be overridden; the base version throws.
            GetPrimaryCodeTables(dsNewCode)
            MergeCodeTables(ds, dsNewCode, Now, "fresh")
            If ds IsNot dsShared Then
                SyncLock dsShared
                    ' dsShared is cleared and refilled under its own lock, so a shared-copy
                    ' read in this method never sees it half filled.
                    dsShared.Clear()
                    dsShared.Merge(dsNewCode)
                End SyncLock
            End If
        End SyncLock
        Trace.WriteLine(Now.ToString(Sys.TraceTimeFormat) & ": Code Tables loaded from SQL ")
        lMatched = True
        Return lMatched
    End Function
    Private Sub MergeCodeTables(dsInto As DataSet, dsSource As DataSet, sharedAsOf As Date, sourceInfo As String)
        Try
            ' preserveChanges True keeps pending edits in the target, and
            ' MissingSchemaAction.Ignore drops tables and columns the target does not define.
            If (dsSource.GetType Is GetType(DataSet)) OrElse (dsInto.GetType Is dsSource.GetType) Then
                ' allow generically typed Code dataset to use naive, but speedy, merge
                dsInto.Merge(dsSource, True, MissingSchemaAction.Ignore)
            Else
                ' do a more refined merge of each table into strongly typed dataset info
                Dim appliedTables As Integer = 0
                ' For a strongly typed target only tables it already has are merged; the rest
                ' of the source is skipped.
                For Each table As DataTable In dsSource.Tables
                    If (dsInto.Tables.Contains(table.TableName)) Then
                        dsInto.Merge(table, True, MissingSchemaAction.Ignore)
                        appliedTables += 1
                    End If
                Next
            End If
        Catch err As ConstraintException
            ' The base OnMergeException rethrows; override it to log or repair instead.
            OnMergeException(dsInto, dsSource, err)
        End Try
    End Sub
    Protected Overridable Function GetPrimaryCodeTables(ds As DataSet) As Boolean
        Throw New ApplicationException("GetPrimaryCodeTables not implimented!")
    End Function
    Protected Function NewCommand(Optional WithNewConnection As Boolean = False) As SqlCommand
        Dim oCmd As New SqlCommand()
        b_LastSQLResult = String.Empty
        ' now finish the new structure
        If WithNewConnection Then
            ' A separate connection is built straight from connectionString without loading
            ' configuration, so it must already be set, by the constructor or an earlier
            ' PrepareConnection.
            oCmd.Connection = New SqlConnection(connectionString)
        Else
            oCmd.Connection = PrepareConnection()
        End If
        If DefaultSQLTimeout > 0 Then
            oCmd.CommandTimeout = DefaultSQLTimeout
        End If
        Return oCmd
    End Function
    Protected Function NewConnection() As SqlConnection
        Return PrepareConnection()
    End Function
    Protected Overridable Function NewAdapter() As SqlDataAdapter
        b_LastSQLResult = String.Empty
        Return New SqlClient.SqlDataAdapter(New SqlClient.SqlCommand)
    End Function
    Private Function PrepareConnection() As SqlConnection
        ' Settings load once per instance. If one throws, the flag stays False and the next
        ' call reads them all again.
        If Not lConfigurationLoaded Then
            Dim configItem As String
            Dim machineName As String = Environment.MachineName
            ' if over ride for the current platform and/or user isn't present,
            '   try a generic one by looking for setting for 'ACTIVE' platform.
            Dim conParam As String = ConfigurationManager.AppSettings(machineName + "-" + DSNBaseName)
            ' The lookup order is "<MachineName>-<DSNBaseName>", then "ACTIVE-<DSNBaseName>".
            If conParam Is Nothing Then
                conParam = ConfigurationManager.AppSettings("ACTIVE" + "-" + DSNBaseName)
            End If
            If conParam Is Nothing Then Throw New ApplicationException(String.Format("No data access configuration item for [{0}-{1}]", machineName, DSNBaseName))
            ' Assigning through the property also sets the asynchronous flag from the
            ' connection string.
            connectionString = conParam
            configItem = Sys.GetConfigurationItem("ShowSQL", "false")
            If configItem <> "" Then
                Try
                    ShowSqlInException = CType(configItem, Boolean)
                Catch ex As Exception
                    Throw New ApplicationException("Invalid value in configuration for 'ShowSQL'")
                End Try
            End If
            configItem = Sys.GetConfigurationItem("AuditUpdates", "true")
            If configItem <> "" Then
                Try
                    ' True leaves auditing Unknown so the first audited save detects the mode;
                    ' False disables auditing for this instance.
                    AuditLog = If(CType(configItem, Boolean), AuditLogState.Unknown, AuditLogState.Disabled)
                Catch ex As Exception
                    Throw New ApplicationException("Invalid value in configuration for 'AuditUpdates'")
                End Try
            End If
            b_MaxCodeAgeInMinutes = Sys.GetConfigurationItem("MaxCodeAgeInMinutes", b_MaxCodeAgeInMinutes)
            b_AuditWriteCmdBuilderCapacity = Sys.GetConfigurationItem("SQLAuditBatchSize", b_AuditWriteCmdBuilderCapacity)
            configItem = Sys.GetConfigurationItem("DALTraceLevel", DALTraceLevel.ToString)
            If configItem <> "" Then
                Try
                    ' Enum.Parse is case-sensitive here, so the setting must read None,
                    ' Normal, Verbose or TSQL exactly.
                    DALTraceLevel = CType([Enum].Parse(GetType(TraceLevel), configItem), TraceLevel)
                Catch ex As Exception
                    Throw New ApplicationException("Invalid value in DAL configuration for 'DALTraceLevel': " & configItem)
                End Try
            End If
            DefaultSQLTimeout = Sys.GetConfigurationItem("DefaultSQLTimeout", DefaultSQLTimeout)
            configItem = Sys.GetConfigurationItem("SQLAutoPrepare", "true")
            If configItem <> "" Then
                Try
                    ' CInt(True) is -1 in VB, so the field holds -1 or 0 and is later tested
                    ' as a Boolean.
                    b_AutoPrepareEnabled = CInt(CBool(configItem))
                Catch ex As Exception
                    Throw New ApplicationException("Invalid value in configuration for 'SQLAutoPrepare'")
                End Try
            End If
            If b_ConnectionString = Nothing Then
                Throw New ApplicationException("Connection String not set")
            End If
            lConfigurationLoaded = True
            Trace.WriteLine(Now.ToString(Sys.TraceTimeFormat) & ": " & DSNBaseName & " PrepareConnection; Trace=" & DALTraceLevel.ToString)
            If DALTraceLevel = TraceLevel.None Then
            Else
                Trace.WriteLine(Now.ToString(Sys.TraceTimeFormat) & ":    SQLTimeout: " & DefaultSQLTimeout.ToString)
            End If
        End If
        ' Every call returns a new, unopened SqlConnection.
        Return New SqlClient.SqlConnection(b_ConnectionString)
    End Function
    '   *** OpenCommandConnection(oCmd, PriorFlags, WithTransaction) ***********
    '       Can be called repeatedly; will modify the PriorFlags value by adding in new circumstances
    '       of interest - in fact used to open several connections for our multi-table transactions.
    '   *********************************************************************
    Protected Function OpenCommandConnection(ByRef oCmd As SqlCommand,
        Optional ByVal PriorFlags As ConnectionFlags = ConnectionFlags.None,
        Optional WithTransaction As Boolean = False) As ConnectionFlags

        ' Flags accumulate. Pass the value from the previous call so that, across several
        ' phases, Finally commits and closes only what one of these calls started. A
        ' transaction already on the command is reused.
        Dim oCn As SqlConnection
        If oCmd Is Nothing Then
            oCmd = NewCommand()
        End If
        oCn = oCmd.Connection
        If (oCn.State <> ConnectionState.Open) Then
            oCn.Open()
            PriorFlags = PriorFlags Or ConnectionFlags.OpenedNow
        End If
        If WithTransaction AndAlso (oCmd.Transaction Is Nothing) Then
            oCmd.Transaction = oCn.BeginTransaction()
            PriorFlags = PriorFlags Or ConnectionFlags.TransNow
        End If
        oCn = Nothing
        Return PriorFlags
    End Function
    Protected Function OpenDataAdapter(Optional ByVal sCommand As String = "") As SqlDataAdapter
        Dim sqlDA As New SqlDataAdapter(New SqlCommand(sCommand))
        PrepareDataAdapter(sqlDA)
        Return sqlDA
    End Function
    Protected Function PrepareDataAdapter(ByRef sqlda As SqlDataAdapter) As Boolean
        sqlda.SelectCommand.Connection = PrepareConnection()
        Return True
    End Function
    Protected Function RunDataAdapter(ByRef sqlDa As SqlDataAdapter) As DataSet
        '   *** RunDataAdapter(sqlDa)  *********************************************
        '       Fills a dataset
        '   *** Returns dataset or nothing *****************************************
        Dim lCloseOnExit As Boolean
        ' Always returns a new DataSet. SqlException is rethrown as ApplicationException,
        ' carrying the SQL text only when ShowSqlInException is set.
        Dim DS As DataSet = New DataSet                         ' Local DataSet to receive
        Dim mark As DateTime = Now                              ' initialize execution timeSpan marker
        Dim ts As TimeSpan
        Dim cmdKey As String = sqlDa.SelectCommand.CommandText
        Dim timeLimit As Integer = 30
        Dim limitCredit As Integer = 0
        Try
            Dim intCount As Integer
            ' Fill opens and closes a closed connection by itself; this only records whether
            ' it was closed on entry.
            lCloseOnExit = (sqlDa.SelectCommand.Connection.State = ConnectionState.Closed)
            ' support for extension of SQL select command timeout
            timeLimit = sqlDa.SelectCommand.CommandTimeout
            If CommandTimeoutHits.ContainsKey(cmdKey) Then
                limitCredit = CommandTimeoutHits(cmdKey)
                If limitCredit > 7 Then limitCredit = 7
                ' Each past timeout adds 9 seconds, up to 7 times. A 30 s command with 2
                ' recorded timeouts gets 48 s, and never more than 93 s.
                sqlDa.SelectCommand.CommandTimeout += limitCredit * 9
            End If
            intCount = sqlDa.Fill(DS)
            ' command timeout tracing
            ts = Now.Subtract(mark)
            UpdateSQLCommandStatistics(sqlDa.SelectCommand, ts)
            ' Fills slower than 9.9 s are traced even when tracing is off.
            If (DALTraceLevel <> TraceLevel.None OrElse ts.TotalSeconds > 9.9) Then
                Trace.WriteLine(String.Format("{0}: {1} RunDataAdapter[ms={3}], cmd={2} ", Now.ToString(Sys.TraceTimeFormat), DSNBaseName, sqlDa.SelectCommand.CommandText, ts.TotalMilliseconds))
            End If
        Catch exSQL As SqlException
            Trace.WriteLine(Now.ToString(Sys.TraceTimeFormat) & ": <!> " & exSQL.Message & " Processing " & sqlDa.SelectCommand.CommandText)
            ' the framework catches timeout but gives us no adjustment. Parts of our system grow
            '   over time, as user accounts grow. Thus we need a system to gradually ease up on the timeout test
            '   when they occur.
            If exSQL.Message Like "*Timeout expired.*" Then
                SyncLock CommandTimeoutHits
                    If CommandTimeoutHits.ContainsKey(cmdKey) Then
                        CommandTimeoutHits(cmdKey) += 1
                        Trace.WriteLine(String.Format("{0}: This is timeout #{1} for this command; used limit={2}", Now.ToString(Sys.TraceTimeFormat), CommandTimeoutHits(cmdKey), sqlDa.SelectCommand.CommandTimeout))
                    Else
                        CommandTimeoutHits.Add(cmdKey, 1)
                    End If
                End SyncLock
            End If
            If ShowSqlInException Then
                Throw New ApplicationException(exSQL.Message & " Processing " & sqlDa.SelectCommand.CommandText)
            Else
                Throw New ApplicationException(exSQL.Message)
            End If
        Finally
            If lCloseOnExit AndAlso sqlDa.SelectCommand.Connection.State = ConnectionState.Closed Then
                sqlDa.SelectCommand.Connection = Nothing
            End If
            ' if time out hit, reset timeout in adapter command for this fill
            sqlDa.SelectCommand.CommandTimeout = timeLimit
        End Try
        Return DS
    End Function
#End Region
#Region "FromDataSet"
    Protected Function MergeDataSets(ByVal IntoDs As DataSet,
        ByVal FromDS As DataSet,
        Optional ByVal ClearTables As Boolean = True,
        Optional ByVal MappedTableList As DataTableMappingCollection = Nothing) As Boolean
        ' **** MergeDataSets(IntoDS, FromDS, ClearTables*=False) *************************
        '       VARIABLES   IntoDs      Original Dataset into which data will be added.
        '                   FromDS      Data being retrieved
        '                   bClearTables    Tables will be cleared (of data) before inserting new Data
        '   NOTES: Usually, we clear those tables which are currently in the fresh Dataset, but if
        '       MappedTableList collection is provided, we clear the set in that mapped tables list.
        '   RETURNS: false if fatal error
        '   ************************************************************************
        If (IntoDs Is FromDS) Then Return True
        ' Target tables also present in FromDS are emptied along with all their child tables,
        ' so old child rows cannot break relations when the parents are replaced.
        If ClearTables AndAlso MappedTableList Is Nothing Then
            For Each oTable As DataTable In FromDS.Tables
                If IntoDs.Tables(oTable.TableName) IsNot Nothing Then
                    ClearDependentTables(IntoDs.Tables(oTable.TableName), True)
                End If
            Next oTable
        ElseIf ClearTables Then
            ' With a mapping list only the listed tables are cleared, and their child tables
            ' are left alone.
            For Each oMapTable As DataTableMapping In MappedTableList
                If IntoDs.Tables.Contains(oMapTable.DataSetTable) Then IntoDs.Tables(oMapTable.DataSetTable).Clear()
            Next
        End If                      ' clear tables

        Try                         ' to merge the results in the OldDS
            IntoDs.Merge(FromDS)
        Catch exCS As ConstraintException
            OnMergeException(IntoDs, FromDS, exCS)
        End Try  ' to merge the results
        ' Always returns True; constraint failures go to OnMergeException.
        Return True
    End Function
    Protected Overridable Function OnMergeException(ByRef intoDs As DataSet, ByVal fromDS As DataSet, theException As ConstraintException) As Boolean
        Throw theException
    End Function
    Protected Shared Sub MergeDataTable(ByRef dsConfig As DataSet, ByRef dsLastKnownGood As DataSet, ByRef msg As String, ByVal mergeTable As DataTable)
        ' Version 1 - assumes new table follows existing FK constraints but missing one or more rows
        '       This merge is done here so we can identify what failed in the message, if desired
        '       It is a *shared routine* that is called as a helper routine for other implimentations
        '       It is agnostic on the location of the old, and new tables.
        ' track progress because table being merged *cannot* fail, database MUST be coherent
        Dim relation As DataRelation
        ' Recursive: any empty parent table is merged first so child rows find their parents.
        ' On failure dsConfig is rebuilt from dsLastKnownGood and rows are retried one at a
        ' time, with msg gaining the columns of each failing row.
        Try
            If mergeTable.Rows.Count > 0 Then
                If mergeTable.ParentRelations.Count > 0 Then
                    For Each relation In mergeTable.ParentRelations
                        If dsConfig.Tables(relation.ParentTable.TableName).Rows.Count = 0 Then
                            MergeDataTable(dsConfig, dsLastKnownGood, msg, relation.ParentTable)
                        End If
                    Next
                End If
                dsConfig.Merge(mergeTable)
            End If
        Catch err As ConstraintException
            Dim rowFailed As Boolean = False
            msg += vbCrLf & " > Problem with table - " & mergeTable.TableName
            dsConfig.Clear()
            dsConfig.Merge(dsLastKnownGood)                          ' straighten that out
            dsConfig.EnforceConstraints = True
            ' After a failing row, dsConfig is restored from the last known good copy before
            ' the next attempt.
            For Each row As DataRow In mergeTable.Rows
                Try                         ' to merge individual rows until one fails...
                    dsConfig.Merge(New DataRow() {row})
                Catch exRow As ConstraintException
                    rowFailed = True
                    dsConfig.Clear()
                    dsConfig.Merge(dsLastKnownGood)          ' straighten that out
                    dsConfig.EnforceConstraints = True
                    msg = msg & vbCrLf & "    -> Problem with row - "
                    For Each col As DataColumn In mergeTable.Columns
                        msg = msg & vbCrLf & "    --> " & col.ColumnName & " = "
                        Try
                            msg = msg & ColumnValueString(row(col), "?")
                        Catch ex As Exception
                            msg = msg & "[" & ex.Message & "]"
                        End Try
                    Next
                End Try
            Next
            ' When no single row fails alone, duplicate keys are the likely cause. Rows are
            ' sorted by primary key, and each key equal to the one before it is listed.
            If Not rowFailed Then
                Dim keyCols As String = ""
                For Each msgCol As DataColumn In mergeTable.PrimaryKey
                    keyCols &= IIf(keyCols.Length > 0, ",", String.Empty) & msgCol.ColumnName
                Next
                msg &= vbCrLf & "    -> Likely duplicate(s) "
                Dim lastValue As String = ""
                Dim thisValue As String
                For Each row As DataRow In mergeTable.Select("true", keyCols)
                    thisValue = vbCrLf & "    --> "
                    For Each col As DataColumn In mergeTable.PrimaryKey
                        thisValue &= "    " & col.ColumnName & " = "
                        Try
                            thisValue &= ColumnValueString(row(col), "?")
                        Catch ex As Exception
                            thisValue &= "[" & ex.Message & "]"
                        End Try
                        thisValue &= " | "
                    Next
                    If lastValue = thisValue Then msg &= thisValue
                    lastValue = thisValue
                Next
            End If
        End Try
        ' The last known good copy advances to the merged result, so the next table starts
        ' from it.
        dsLastKnownGood.Clear()
        dsLastKnownGood.Merge(dsConfig)
    End Sub
    '   This one is called to get stuff from the data file into memory
    Public Shared Function MergeData(ByVal dsInto As DataSet, ByVal mergeFrom As String) As String
        ' The clone carries only the schema. Constraints stay off while reading so the file
        ' can load in any table order, and AcceptChanges makes its rows Unchanged.
        Dim dsFrom As DataSet = dsInto.Clone
        dsFrom.EnforceConstraints = False
        ' create a new instance of our DS and get it to load itself with stuff from the file
        dsFrom.ReadXml(mergeFrom)               ' load up more stuff
        dsFrom.AcceptChanges()
        Return (MergeData(dsInto, dsFrom))
    End Function
    ''' <summary>
    ''' Returns "" on success, otherwise a constraint report. dsInto always ends with
    ''' AcceptChanges, so merged rows arrive Unchanged.
    ''' </summary>
    Public Shared Function MergeData(ByVal dsInto As DataSet, ByVal mergeFrom As DataSet) As String
        Dim errMsg As String = String.Empty
        Dim ConstraintViolator As String
        Dim dsLastKnownGood As DataSet = dsInto.Clone ' last known good config
        Dim oTable As DataTable
        dsInto.AcceptChanges()
        mergeFrom.EnforceConstraints = False
        mergeFrom.AcceptChanges()
        dsLastKnownGood.Merge(dsInto)           ' start the good info duplicate DS
        Try                     ' once we add the junk in, we're screwed
            ' preserveChanges False lets incoming values overwrite existing rows with the same
            ' key.
            dsInto.Merge(mergeFrom, False)        ' attempt a complete merge
        Catch exCon As ConstraintException
            errMsg = exCon.Message & " while Merging data from " & mergeFrom.DataSetName
            ' The report covers null, parent and row errors across every table of dsInto.
            ConstraintViolator = FindConstraintError(dsInto, "", Nothing)
            errMsg &= ConstraintViolator
            dsInto.Clear()
            ' if we are going to merge files in sequence of systematic priority
            '    (default/generic first, customer specific second, etc), then *always* completing the first merge
            '    only to restore it is pointless. Always do the row by row merge.
            '   Start row by row merge (copy good data back into target DS)
            dsInto.Merge(dsLastKnownGood)                           ' reload the previously good merge
            dsInto.EnforceConstraints = True
            For Each oTable In mergeFrom.Tables
                MergeDataTable(dsInto, dsLastKnownGood, errMsg, oTable)
            Next oTable
        End Try                     ' to merge everything all at once
        dsInto.AcceptChanges()
        Return errMsg
    End Function
#End Region
#Region "Support Routines"
#Region "ComputedColumn"
    ''' <summary>
    ''' Removes every expression column and returns them, 1-based, for RestoreComputedColumns.
    ''' </summary>
    Public Shared Function RemoveComputedColumns(ByVal fromTable As DataTable) As Collection
        ' returns list of columns removed,
        '       so we can put them back later!
        Dim tableCol As DataColumn
        Dim oRemovedCol As New Collection
        fromTable.BeginInit()
        For Each tableCol In fromTable.Columns
            If tableCol.Expression.Length > 0 Then
                oRemovedCol.Add(tableCol)
            End If
        Next tableCol
        ' Columns are removed after the loop, last first, because the collection cannot change
        ' while For Each walks it.
        For i As Integer = oRemovedCol.Count To 1 Step -1
            tableCol = CType(oRemovedCol.Item(i), DataColumn)
            fromTable.Columns.Remove(tableCol)
        Next
        fromTable.EndInit()
        Return oRemovedCol
    End Function
    Public Shared Sub RestoreComputedColumns(ByVal forTable As DataTable, ByVal computedColumnCollection As Collection)
        ' An existing column gets its expression back only if it lost it. Missing ones are
        ' re-added as the same DataColumn objects, which works because they were removed from
        ' their table.
        Dim tableCol, existingCol As DataColumn
        For Each tableCol In computedColumnCollection
            If forTable.Columns.Contains(tableCol.ColumnName) Then
                existingCol = forTable.Columns(tableCol.ColumnName)
                If existingCol.Expression.Length = 0 AndAlso tableCol.Expression.Length > 0 Then
                    existingCol.Expression = tableCol.Expression
                End If
                existingCol = Nothing
            Else
                AddComputedColumn(forTable, tableCol)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Drops columns strongTable lacks. The returned collection holds the dropped expression
    ''' columns plus copies of any expression stripped from a kept column, for
    ''' RestoreComputedColumns.
    ''' </summary>
    Public Shared Function RemoveExtraColumns(ByVal fromTable As DataTable, ByVal strongTable As DataTable) As Collection
        Dim tableCol As DataColumn
        Dim removeStack As New Stack(Of DataColumn)(fromTable.Columns.Count)
        Dim oRemovedCol As New Collection
        fromTable.BeginInit()
        For Each tableCol In fromTable.Columns
            If Not strongTable.Columns.Contains(tableCol.ColumnName) Then
                ' Gathered on a stack and removed after the loop for the same reason as in
                ' RemoveComputedColumns.
                removeStack.Push(tableCol)
                If tableCol.Expression.Length > 0 Then
                    oRemovedCol.Add(tableCol)
                End If
            Else
                If tableCol.Expression.Length > 0 AndAlso strongTable.Columns(tableCol.ColumnName).Expression.Length = 0 Then
                    oRemovedCol.Add(New DataColumn(tableCol.ColumnName, tableCol.DataType, tableCol.Expression))
                    tableCol.Expression = String.Empty
                End If
            End If
        Next tableCol
        Dim i As Integer = removeStack.Count
        For Each tableCol In removeStack
            fromTable.Columns.Remove(tableCol)
        Next
        fromTable.EndInit()
        Return oRemovedCol
    End Function
    Public Shared Sub AddComputedColumn(ByVal forTable As DataTable, ByVal tableCol As DataColumn)
        If Not forTable.Columns.Contains(tableCol.ColumnName) Then
            Try
                ' A DataColumn can belong to one table only; the VersionNotFoundException is
                ' ignored only when the column is present afterwards.
                forTable.Columns.Add(tableCol)
            Catch exVersion As VersionNotFoundException
                If Not forTable.Columns.Contains(tableCol.ColumnName) Then
                    Throw exVersion
                End If
            End Try
        End If
    End Sub
    Public Shared Sub AddComputedColumn(ByVal forTable As DataTable, tableCol() As DataColumn)
        If tableCol Is Nothing OrElse tableCol.Length = 0 Then
            Throw New ArgumentException("Table column collection not specified")
        End If
        For Each column As DataColumn In tableCol
            AddComputedColumn(forTable, column)
        Next
    End Sub
    Public Shared Sub ComputedColumnRefresh(ByVal forTable As DataTable)
        ' compute column may be dependant on another computed column sequenced later in list
        '   Thus we remember the error and try later
        ' This code will update the master table, since
        '       we actually are setting it's column properties, but even if the
        '       new table doesn't define this column,
        '       it seems to get the job done! IOW, ADO.NET is smarter than I am!
        Dim removedColumnCollection As New Collection
        Dim tableCol As DataColumn
        ' Method 1- destroy and recreate the columns! (Fails)
        ' Method 2- Forced refresh - if ReadOnly, you can't set the expression!
        For Each tableCol In forTable.Columns
            ' don't bother if no expression (avoids >600 calls doing nothing)
            If tableCol.Expression <> "" Then
                Try
                    ' Assigning the same expression makes every row recompute.
                    tableCol.Expression = tableCol.Expression
                Catch exVersion As VersionNotFoundException
                    If forTable.Columns.Contains(tableCol.ColumnName) Then
                    Else
                        Throw exVersion
                    End If
                End Try
            End If
        Next
    End Sub
    Public Shared Sub CloneComputedColumns(ByVal forTable As DataTable, ByVal computedColumnCollection As Collection)
        Dim tableCol, newCol As DataColumn
        For Each tableCol In computedColumnCollection
            ' New DataColumn objects are needed because the originals may still belong to
            ' another table.
            newCol = New DataColumn(tableCol.ColumnName, tableCol.DataType, tableCol.Expression)
            forTable.Columns.Add(newCol)
        Next
    End Sub
#End Region
    ''' <summary>
    ''' Rows without an Original version count as changed whenever the new value is non-null.
    ''' lNewValueIsNull reports whether the current value is null; SaveChangedRows uses it to
    ''' send DBNull.
    ''' </summary>
    Public Shared Function ColumnValueHasChanged(ByVal oRow As DataRow, ByVal oCol As DataColumn, Optional ByRef lNewValueIsNull As Boolean = False) As Boolean
        ' determines if column value has changed in this row
        If oRow.RowState = DataRowState.Deleted Then Return False   ' no change in deleted rows
        lNewValueIsNull = oRow.IsNull(oCol)
        If Not oRow.HasVersion(DataRowVersion.Original) Then Return Not lNewValueIsNull
        If oRow.IsNull(oCol, DataRowVersion.Original) Then Return Not lNewValueIsNull             ' old value was null, changed if new value not null
        If lNewValueIsNull Then Return True ' old value wasn't null
        ' USE BY VALUE BINARY COMPARE FOR COMPARING BYTE BLOCKS
        If oCol.DataType Is GetType(Byte()) AndAlso oCol.ColumnName.EndsWith("TS", StringComparison.CurrentCultureIgnoreCase) Then
            'avoids failed assignments and thinking a timestamp has changed when it hasn't
            Return False
        End If
        ' Equals on boxed values is exact and type-sensitive: "a" and "a " differ, and so do
        ' Integer 1 and Long 1.
        Return Not oRow.Item(oCol).Equals(oRow.Item(oCol, DataRowVersion.Original))
    End Function
    Public Shared Function ColumnValueIsDifferent(ByVal oRow As DataRow, ByVal sField As String, ByRef uValue As Object, ByRef descriptionOfValue As String) As Boolean
        ' decides if a differnt value exists for this row cell
        ' the idea is to avoid 'no value changed' updates to db
        Dim lDifferent As Boolean = False
        ' uValue is ByRef and may come back converted, as DBNull, or as a column default, so
        ' callers should store what is returned. descriptionOfValue receives the trimmed text,
        ' "(null)" or "(default)".
        descriptionOfValue = String.Empty
        Dim uBaseValue As Object = oRow.Item(sField)
        Dim oCol As DataColumn = oRow.Table.Columns(sField)
        Dim lBaseIsNull As Boolean = Convert.IsDBNull(uBaseValue)
        Dim lColIsGuid As Boolean = oCol.DataType Is GetType(System.Guid)
        Dim lNewValueIsNull As Boolean = uValue Is Nothing OrElse TypeOf uValue Is DBNull
        ' no auto to character conversion - it could be wrong!
        '    also, we should be dealing with proper data types at this point
        If TypeOf uValue Is String Then
            ' Text is converted only to the type the current cell already holds: "12" becomes
            ' Integer 12 only when the cell is Integer or Int16. A Guid column parses the
            ' text, which throws on bad input.
            uValue = CType(uValue, String).TrimEnd
            descriptionOfValue = CStr(uValue)
            'this code will accept a blank field if a number or date expected,
            '    and subsitute a default value if a date, etc, is expected
            If CStr(uValue).Length > 0 Then
                If lColIsGuid Then
                    uValue = New Guid(CStr(uValue))
                ElseIf TypeOf (uBaseValue) Is Date AndAlso IsDate(uValue) Then
                    uValue = CDate(uValue)
                ElseIf (TypeOf (uBaseValue) Is Integer OrElse TypeOf (uBaseValue) Is Int16) AndAlso IsNumeric(uValue) Then
                    If TypeOf (uBaseValue) Is Integer Then
                        uValue = CInt(uValue)
                    Else
                        uValue = CShort(uValue)
                    End If
                End If
            ElseIf oCol.AllowDBNull Then
                ' code table is discarding underlying character
                If oCol.DataType Is GetType(Date) OrElse oCol.DataType Is GetType(Int32) OrElse oCol.DataType Is GetType(Int16) OrElse oCol.DataType Is GetType(Decimal) OrElse oCol.DataType Is GetType(String) Then
                    ' A blank string into a nullable Date, Int32, Int16, Decimal or String
                    ' column means null.
                    lNewValueIsNull = True
                    uValue = DBNull.Value
                End If
            End If
        End If
        If Not lBaseIsNull AndAlso TypeOf (uBaseValue) Is String Then uBaseValue = CType(uBaseValue, String).TrimEnd
        If lBaseIsNull Then ' if the original was a null or null like
            If TypeOf uValue Is Guid Then
                lDifferent = CType(uValue, Guid).Equals(Guid.Empty) = False
            ElseIf lNewValueIsNull Then
                lDifferent = False  ' null (or 0 or blank) vs (0, blank, or null) is a null
            Else
                ' Under late binding 0 and "" equal Nothing, so a null cell against a new 0 or
                ' "" is not different, while against 5 it is.
                lDifferent = uValue <> Nothing
            End If
        ElseIf lColIsGuid Then
            Try
                If TypeOf (uBaseValue) Is String Then
                    ' handles odd (but occasionally seen case)
                    '   when data retrived has hydrated a string not a guid; attempts to test Guids or
                    '   save them cause major exceptions.
                    uBaseValue = New Guid(CType(uBaseValue, String))
                    ' A Guid column whose cell holds text always counts as different.
                    lDifferent = True
                Else
                    lDifferent = Not CType(uBaseValue, Guid).Equals(uValue)
                    If lDifferent Then
                        If (TypeOf uValue Is String AndAlso (CStr(uValue).Length = 0)) OrElse lNewValueIsNull Then
                            ' if the guid is blank or null equivalent
                            ' DO NOT assume guid columns can be NULL, unless they really can.
                            If oCol.AllowDBNull Then
                                uValue = DBNull.Value
                            Else
                                uValue = Guid.Empty
                            End If
                        End If
                    End If
                End If
            Catch exParse As Exception
                Trace.WriteLine(Now.ToString(Sys.TraceTimeFormat) & ": ReverseBind(GUID) - " & exParse.ToString)
                lDifferent = True
            End Try
        ElseIf Not (TypeOf uValue Is Boolean) AndAlso lNewValueIsNull AndAlso (uBaseValue <> Nothing OrElse uBaseValue IsNot Nothing) Then
            'base row either has a value, or is *null*, and new row is null/blank/nothing or 0
            lDifferent = True 'yes, base row and new row is different by the class of nothingness
            ' A null value for a non-nullable column becomes the column default. When no
            ' default is set it becomes 0 for numeric cells and "" for string cells.
            If oCol.AllowDBNull Then
                descriptionOfValue = "(null)"
                uValue = DBNull.Value
            Else
                descriptionOfValue = "(default)"
                If Convert.IsDBNull(oCol.DefaultValue) Then
                    If General.InList(uBaseValue.GetType, GetType(Int16), GetType(Integer), GetType(Decimal)) Then
                        uValue = 0
                    ElseIf TypeOf (uBaseValue) Is String Then
                        uValue = ""
                    End If
                Else
                    uValue = oCol.DefaultValue
                End If
            End If
        ElseIf TypeOf (uBaseValue) Is String AndAlso uBaseValue.ToString <> uValue.ToString Then
            ' String cells compare case-sensitively after trailing spaces are removed.
            lDifferent = CStr(uBaseValue).TrimEnd <> uValue.ToString
        ElseIf Not uBaseValue.GetType.Equals(uValue.GetType) OrElse uBaseValue.ToString <> uValue.ToString Then
            ' A type mismatch alone counts as different, as with an Integer 5 cell and a Long
            ' 5 value.
            lDifferent = True
        End If
        Return lDifferent
    End Function
    Public Shared Function ColumnDateValueHasChanged(ByVal inRow As DataRow, ByVal dateCol As DataColumn, Optional ByRef oldDate As Date = #1/1/1900#, Optional ByRef newDate As Date = #1/1/1900#) As Boolean
        ' determines if column value has changed in this row
        ' uses date wrangling
        Dim lChanged As Boolean = False, lOldIsNull As Boolean = inRow.RowState = DataRowState.Added OrElse inRow.IsNull(dateCol, DataRowVersion.Original), lNewIsNull As Boolean = inRow.RowState = DataRowState.Deleted OrElse inRow.IsNull(dateCol)
        ' Only the date part is compared, so a change in time of day alone is not a change.
        ' Added rows have no old value and deleted rows no new one; oldDate and newDate are
        ' set only for the non-null side.
        If Not lOldIsNull Then oldDate = CDate(inRow(dateCol, DataRowVersion.Original))
        If Not lNewIsNull Then newDate = CDate(inRow.Item(dateCol))
        If lNewIsNull Then
            ' when new date is deleted or null, but old date is not, they are different
            '   if old date is null, then the row is being deleted or the old date wasn't null; no date change
            lChanged = Not lOldIsNull
        ElseIf lOldIsNull Then
            ' if old date is empty, any new date is assumed to be different
            lChanged = True
        Else
            ' allow DB date and object date to be
            '   a simple DATE after dropping time (DB time is usually 00:00:00.000)
            lChanged = newDate.Date.CompareTo(oldDate.Date) <> 0
        End If
        Return lChanged
    End Function
    '   *** SharedSQLClasses.AddParameterToCmd (ByRefoCMD, pname, dbtype, fromColumn, value)
    '       This routine creates a new SQLParameter in the command Parms() array,
    '       adjusts its type, and Fills in the transfer information for that column
    '       so that no additional code is needed to define it.  This makes the data
    '       retrieval generator really clean on writing SQL Update statements!
    '   *******************************************************************************
    Public Shared Function AddParameterToCmd(ByRef oCmd As SqlClient.SqlCommand, ByVal pName As String,
          ByVal dbType As System.Data.SqlDbType, ByVal FromCol As String, Optional ByVal value As Object = vbNullString) As SqlClient.SqlParameter
        '   when given, value is only useful when you intend to submit this command with
        '       striaght textual sql, replacing the parm names with values.
        Dim oParm As SqlParameter = New SqlClient.SqlParameter(pName, dbType)
        ' SourceColumn lets CopyValuesToCommandParams fill the value from a row later.
        oParm.SourceColumn = FromCol
        oParm.Value = value
        oCmd.Parameters.Add(oParm)
        Return oParm
    End Function
    '       VARIABLES   ByRefoCMS   The current command object with cnx & transaction?
    '                   bFirst      (PTBV) first WHERE clause - set false when used
    '                   ThePredicate    SQL command VERB or the like (but in context!)
    '   SUBMITS:        The WHERE dates needed for the 4 possible varianst of dates:
    '                       no dates - no predicate.
    '                       one date - match this one date (variable is fdate)
    '                       from-thru date - two variables (ft meaning From, TO).
    '                       from only date - a "GE" case as described by dff of one.
    '           RETURNS:      Nothing
    '   CAUTIONS:   fRange Property of dateRange should be PRE-adjusted for the actual field
    '               as in "Now" means Now if the field is a date, but midnight if it is a datetime.
    '   ************************************************************************
    Public Shared Sub AddPredicateToCommandText(ByVal ocmd As SqlCommand, ByRef isFirst As Boolean, ByVal thePredicate As String)
        ' isFirst picks " WHERE " for the first predicate and " AND " after it, so pass the
        ' same variable to every call that builds one command.
        ocmd.CommandText += AddWherePredicateBumper(isFirst)
        ocmd.CommandText += thePredicate
    End Sub
    Public Shared Function AddPredicateToCommandText(ByRef oCmd As SqlCommand, ByRef isFirst As Boolean, ByVal sAlias As String, ByVal sField As String, ByVal dRange As DateRange) As Boolean
        ' An inactive or default DateRange adds nothing and returns False.
        If Not dRange.Active OrElse dRange.Equals(New DateRange) Then Return False
        Dim sPredicate As String = FormatDatePredicateForCommand(oCmd, isFirst, sAlias, sField, dRange)
        oCmd.CommandText &= sPredicate
        Return True
    End Function
    Public Shared Function FormatDatePredicateForCommand(ByRef oCmd As SqlClient.SqlCommand, ByRef isFirst As Boolean, ByVal sAlias As String, ByVal sField As String, ByVal dRange As DateRange) As String
        Dim datePred As String
        Dim sqlParm As SqlParameter
        If Not dRange.Active OrElse dRange.Equals(New DateRange) Then Return ""
        ' Parameter names are @df_ and @dt_ plus the field name, so one field can be filtered
        ' only once per command.
        sqlParm = AddParameterToCmd(oCmd, "@df_" & sField, SqlDbType.DateTime, sField, dRange.From)
        If dRange.From = dRange.Thru Then
            ' DATEDIFF in days equal to zero matches any time on that one day.
            datePred = AddWherePredicateBumper(isFirst) & String.Format(" DATEDIFF(d,{0},@df_{1}) = 0 ", FormatFieldName(sAlias, sField), sField)
        Else
            ' eliminate overlap bias by adjusting to just before midnight
            AddParameterToCmd(oCmd, "@dt_" & sField, SqlDbType.DateTime, sField, dRange.ThruAdjusted)
            datePred = AddWherePredicateBumper(isFirst) & FormatPredicate(sAlias, sqlParm, "BETWEEN") & " AND @dt_" & sField & " "
        End If
        Return datePred
    End Function
    Public Shared Function AddPredicateToCommandText(ByRef oCmd As SqlCommand, ByRef isFirst As Boolean, ByVal sAlias As String, ByVal cmdParm As SqlParameter, ByVal sOperator As String) As Boolean
        AddPredicateToCommandText(oCmd, isFirst, FormatPredicate(sAlias, cmdParm, sOperator))
        Return isFirst
    End Function
    Public Shared Function FormatPredicate(ByVal sAlias As String, ByVal cmdParm As SqlParameter, ByVal sOperator As String) As String
        Dim sPredicate As String = String.Empty
        Dim sSpace As String = " "
        sPredicate = cmdParm.SourceColumn
        ' Bare names get brackets: SourceColumn "Qty" with alias "t" and ">=" gives "t.[Qty]>=
        ' @Qty ". Names holding a dot or bracket are used as given.
        If sPredicate.IndexOf(".") = -1 AndAlso sPredicate.IndexOf("[") = -1 Then sPredicate = "[" & sPredicate & "]"
        ' A source column that opens "(" without closing it gets ")" after the parameter name,
        ' so a grouped expression can serve as the column.
        If sPredicate.StartsWith("(") AndAlso Not sPredicate.EndsWith(")") Then sSpace = ") "
        If (sAlias IsNot Nothing) AndAlso sAlias.Trim <> String.Empty Then sPredicate = sAlias & "." & sPredicate
        Return sPredicate & sOperator & " " & cmdParm.ParameterName & sSpace
    End Function
    Protected Shared Function AddWherePredicateBumper(ByRef isFirst As Boolean) As String
        Dim wasFirst As Boolean = isFirst
        isFirst = False
        Return If(wasFirst, " WHERE ", " AND ")
    End Function
    Protected Shared Function FormatFieldName(ByVal sAlias As String, ByVal sField As String) As String
        Dim hasBraces As Boolean = Not sField.IndexOf("[") = -1
        If sAlias.Length = 0 AndAlso sField.IndexOf(".") > 0 AndAlso Not hasBraces Then sAlias = Strings.GetToken(sField, ".")
        Return IIf(sAlias.Length > 0, sAlias & ".", String.Empty) & IIf(hasBraces, String.Empty, "[") & sField & IIf(hasBraces, String.Empty, "]")
    End Function
    '   *** GenericUpdateCommand(oCmd, bNew, sTableName, sKeyField, uKeyValue*=nothing)
    '       Majikly generate the first part of a SQL insert or Update command
    '       in STATIC command form (Literals not Parameters)
    '   *********************************************************************
    Public Sub GenericUpdateCommand(ByRef oCmd As SqlClient.SqlCommand, ByVal IsNewRow As Boolean, ByVal sTableName As String, ByVal sKeyField As String, Optional ByVal uKeyValue As Object = Nothing)
        ' Writes placeholders that SaveChangedRows fills: $$$ for insert column names, @@@ for
        ' insert values and $=@ for update assignments. uKeyValue goes into the text as-is, so
        ' a string key must arrive already quoted.
        oCmd.CommandType = CommandType.Text
        If IsNewRow Then
            oCmd.CommandText = "INSERT INTO " & QualifiedObjectName(sTableName) & " ( $$$ ) VALUES( @@@ ) "
        Else
            oCmd.CommandText = "UPDATE " & QualifiedObjectName(sTableName) & " SET $=@ WHERE " & sKeyField
            If uKeyValue IsNot Nothing Then oCmd.CommandText += " = " & CStr(uKeyValue)
        End If

    End Sub
    Public Function QualifiedObjectName(objectName As String) As String
        Dim result As String
        ' Any dot counts as already qualified, so "sales.Orders" stays as given while "Orders"
        ' becomes [dbo].[Orders].
        If objectName.IndexOf(".") <> -1 Then
            result = objectName
        Else
            result = "[dbo].[" + objectName + "]"
        End If
        Return result
    End Function
#End Region
    ''' <summary>
    ''' Ends a pending asynchronous command and puts its affected-row count in ResultValue,
    ''' applying CheckForUpdateConflict from xFlags at that point. Does nothing for a command
    ''' with nothing pending.
    ''' </summary>
    Protected Sub FinishSQLCommand(oCmd As SqlCommand, Optional ByRef ResultValue As Object = Nothing, Optional xFlags As ExecuteCommandFlags = ExecuteCommandFlags.None)
        Dim iAR As IAsyncResult = Nothing
        SyncLock AsynchCommandHolder
            ' The entry is removed under the lock but completed outside it, so other threads
            ' are not held up while the server finishes.
            If Not AsynchCommandHolder.ContainsKey(oCmd) Then Return
            iAR = AsynchCommandHolder(oCmd)
            AsynchCommandHolder.Remove(oCmd)
        End SyncLock
        CommandExec(oCmd, iAR, ResultValue, xFlags)
        iAR = Nothing
    End Sub
    ''' <summary>
    ''' A connection opened by this call is closed before it returns, so open the connection
    ''' first when asking for a reader.
    ''' </summary>
    Public Function ExecuteSQLCommand(ByVal oCmd As SqlClient.SqlCommand, ByVal xFlags As ExecuteCommandFlags, ByRef ResultValue As SqlDataReader) As Boolean
        Dim returnValue As Object = Nothing
        Dim success As Boolean = ExecuteScalarSQLCommand(oCmd, xFlags, returnValue)
        If success Then ResultValue = CType(returnValue, SqlDataReader)
        Return success
    End Function
    Public Function ExecuteSQLCommand(ByVal oCmd As SqlClient.SqlCommand, ByVal xFlags As ExecuteCommandFlags, ByRef ResultValue As String) As Boolean
        Dim returnValue As Object = Nothing
        Dim success As Boolean = ExecuteScalarSQLCommand(oCmd, xFlags, returnValue)
        If success Then
            ' DBNull and Nothing both come back as Nothing.
            If Convert.IsDBNull(returnValue) OrElse returnValue Is Nothing Then
                ResultValue = Nothing
            ElseIf TypeOf (ResultValue) Is String Then
                ResultValue = CStr(returnValue)
            Else
                ResultValue = returnValue.ToString
            End If
        End If
        Return success
    End Function
    Public Function ExecuteSQLCommand(ByVal oCmd As SqlClient.SqlCommand, ByVal xFlags As ExecuteCommandFlags, ByRef ResultValue As Byte()) As Boolean
        Dim returnValue As Object = Nothing
        Dim success As Boolean = ExecuteScalarSQLCommand(oCmd, xFlags, returnValue)
        If success Then
            ResultValue = CType(returnValue, Byte())
        End If
        Return success
    End Function
    Public Function ExecuteSQLCommand(ByVal oCmd As SqlClient.SqlCommand, ByVal xFlags As ExecuteCommandFlags, ByRef ResultValue As Guid) As Boolean
        Dim returnValue As Object = Nothing
        Dim success As Boolean = ExecuteScalarSQLCommand(oCmd, xFlags, returnValue)
        If success Then
            ' A valid GUID string is accepted too; any other type throws.
            If (returnValue Is Nothing OrElse TypeOf returnValue Is DBNull OrElse TypeOf returnValue Is Guid) Then
                ResultValue = If(TypeOf returnValue Is Guid, CType(returnValue, Guid), Guid.Empty)
            ElseIf TypeOf returnValue Is String AndAlso General.IsGuid(CStr(returnValue)) Then
                ResultValue = New Guid(CStr(returnValue))
            Else
                Throw New ApplicationException("Invalid return type for scalar guid query")
            End If
        End If
        Return success
    End Function
    Public Function ExecuteSQLCommand(ByVal oCmd As SqlClient.SqlCommand, ByVal xFlags As ExecuteCommandFlags, ByRef ResultValue As Integer) As Boolean
        Dim returnValue As Object = Nothing
        Dim success As Boolean = ExecuteScalarSQLCommand(oCmd, xFlags, returnValue)
        If success Then
            ResultValue = CType(returnValue, Integer)
        End If
        Return success
    End Function
    ''' <summary>
    ''' Scalar is assumed unless Scalar or ReturnRowCount is already set.
    ''' </summary>
    Private Function ExecuteScalarSQLCommand(ByVal oCmd As SqlClient.SqlCommand, ByVal xFlags As ExecuteCommandFlags, ByRef returnValue As Object) As Boolean
        ' shortcut correctly so we can use xFlags = 0 below to stop trace activity
        If (xFlags And (ExecuteCommandFlags.Scalar Or ExecuteCommandFlags.ReturnRowCount)) = ExecuteCommandFlags.None Then xFlags = xFlags Or ExecuteCommandFlags.Scalar
        Return ExecuteSQLCommand(oCmd, xFlags, returnValue)
    End Function

    ''' <summary>
    ''' SqlException and update conflicts roll back the command's transaction and return False,
    ''' with the message in LastSqlResult. Other exceptions propagate. A closed connection is
    ''' opened here and closed again in Finally.
    ''' </summary>
    Public Function ExecuteSQLCommand(ByVal oCmd As SqlClient.SqlCommand, Optional ByVal xFlags As ExecuteCommandFlags = ExecuteCommandFlags.None, Optional ByRef ResultValue As Object = Nothing) As Boolean
#Region "execute a non query command"
        ' support for suppression of redundant/normal trace output
        '     IE: Tracing more than one level will create redundant entries
        '   a level can be disabled by adding bit 128 (SuppressTraceOk)
        '   to the call flags (or'd on)
        Dim lSuccess As Boolean
        Dim lCloseOnFinish As Boolean = False
        Dim lShowOk As Boolean = False
        Dim lShowSQL As Boolean = False
        Dim mark As DateTime = Now
        ' support for ExecuteCommand(xFlags, scalarvalue)
        Dim lUseAsynch As Boolean =
            b_AsyncEnabledConnection AndAlso ((xFlags And ExecuteCommandFlags.UseAsynch) <> 0)
        '   if the command is ready to go, use it, otherwise build it.
        If oCmd.Connection.State = ConnectionState.Closed Then
            oCmd.Connection.Open()
            lCloseOnFinish = True
            If lUseAsynch Then
                If lCloseOnFinish Then
                    Throw New ArgumentException("Cannot use asynchronous command execution with a auto-closed connection")
                End If
            End If
        End If

        Try
            Dim xFlagsFinish As Boolean = (xFlags And ExecuteCommandFlags.FinalAsynch) <> 0
            Dim isPending As Boolean = AsynchCommandHolder.ContainsKey(oCmd)
            ' A command still pending from an earlier asynchronous call is completed before it
            ' runs again. Reusing one command in a loop with UseAsynch therefore keeps at most
            ' one call in flight per command.
            If isPending OrElse
                    (AsynchCommandHolder.Count > 0 AndAlso xFlagsFinish) Then
                If isPending Then
                    FinishSQLCommand(oCmd, ResultValue, xFlags)
                End If
                If xFlagsFinish Then
                    'run thru remaining commands, also
                    Dim cmd As SqlCommand
                    ' Keys are copied under the lock and completed outside it, because
                    ' FinishSQLCommand takes the same lock to remove each entry.
                    Dim stepStack As New Stack(Of SqlCommand)
                    SyncLock AsynchCommandHolder
                        For Each kvp As KeyValuePair(Of SqlCommand, IAsyncResult) In AsynchCommandHolder
                            stepStack.Push(kvp.Key)
                        Next
                    End SyncLock
                    For Each cmd In stepStack
                        FinishSQLCommand(cmd, 0, xFlags)
                    Next
                End If
            End If
            ' allow finalization and return with no command execution
            If xFlagsFinish Then
                Return True
            End If
            If Me.DALTraceLevel = TraceLevel.TSQL Then
                lShowOk = False
                lShowSQL = True
            ElseIf Me.DALTraceLevel = TraceLevel.Verbose Then
                lShowOk = True
            End If
            If lShowOk Then
                Trace.WriteLine(Now.ToString(Sys.TraceTimeFormat) & ": " & Me.DSNBaseName & " ExecuteSQLCommand, cmd=" & oCmd.CommandText)
            End If
            If lShowSQL Then
                Trace.WriteLine("-- < " & Now.ToString(Sys.TraceTimeFormat) & ": " & Me.DSNBaseName & " ExecuteSQLCommand --- vv ")
                Dim sDeclare, sCmd, sLine As String
                With oCmd
                    sCmd = .CommandText
                    ' TSQL tracing prints DECLARE and SET lines ahead of the command, so the
                    ' trace can be pasted and run as a batch; VarChar is declared with length
                    ' 7999.
                    For Each oParm As SqlClient.SqlParameter In .Parameters
                        sDeclare = "DECLARE " & oParm.ParameterName & " " & oParm.SqlDbType.ToString
                        If String.Compare(oParm.SqlDbType.ToString, "VarChar", True) = 0 Then sDeclare &= "(7999)"
                        Trace.WriteLine(sDeclare)
                        Try
                            sLine = "SET " & oParm.ParameterName & " = "
                            If oParm.DbType = DbType.Boolean Then
                                sLine &= CStr(IIf(CBool(oParm.Value), "1", "0"))
                            ElseIf Convert.IsDBNull(oParm.Value) Then
                                sLine &= "NULL"
                            Else
                                sLine &= DBLiteral(ColumnValueString(oParm.Value, ""))
                            End If
                            Trace.WriteLine(sLine)
                        Catch ex As Exception
                            ' Prevent exception when setting local variables for timestamp
                            If String.Compare(oParm.SqlDbType.ToString, "Timestamp", True) = 0 Then
                                'OMG this is ugly hacking, but sometimes results in working SQL to test in SSMS
                                Try
                                    ' Timestamp values cannot be written as literals, so the
                                    ' traced text comments out the "and [col] = @param"
                                    ' predicate that uses the value.
                                    Dim loc As Integer = sCmd.LastIndexOf("] = " & oParm.ParameterName)
                                    loc = sCmd.Substring(0, loc).LastIndexOf("and [")
                                    If loc > 1 Then sCmd = sCmd.Insert(loc, "--")
                                    If Not sCmd.Trim.EndsWith(oParm.ParameterName) Then sCmd = sCmd.Insert(sCmd.LastIndexOf(oParm.ParameterName) + oParm.ParameterName.Length, vbCrLf)
                                    Trace.WriteLine("-- ! Removed timestamp from command: " & oParm.ParameterName)
                                Catch ex2 As Exception
                                    Trace.WriteLine("-- ! Problem attempting to remove " & oParm.SourceColumn & " = " & oParm.ParameterName)
                                    Trace.WriteLine("-- ! err=" & ex2.Message)
                                End Try
                            Else
                                Trace.WriteLine("-- SET " & oParm.ParameterName & " = ?, Err=" & ex.Message)
                            End If
                        End Try
                    Next
                    Trace.WriteLine(sCmd)
                End With
            End If
            b_LastSQLResult = ""
            With oCmd
                Dim iAR As IAsyncResult = Nothing
                CommandExec(oCmd, iAR, ResultValue, xFlags)
                lSuccess = True
            End With
        Catch exDB As DBConcurrencyException
            ' A zero-row update run with CheckForUpdateConflict arrives here.
            If oCmd.Transaction IsNot Nothing Then oCmd.Transaction.Rollback()
            lSuccess = False
            b_LastSQLResult = exDB.Message
        Catch exSQL As SqlException
            If ShowSqlInException Then
                b_LastSQLResult = exSQL.Message & " Processing " & oCmd.CommandText
            Else
                b_LastSQLResult = exSQL.Message
            End If
            If oCmd.Transaction IsNot Nothing Then oCmd.Transaction.Rollback()
        Finally
            If (LastSqlResult <> "") Then
                Trace.WriteLine(Now.ToString(Sys.TraceTimeFormat) & ": <!> " & LastSqlResult &
                    CStr(IIf(Not ShowSqlInException, " Processing: " & oCmd.CommandText, String.Empty)))
            End If
            If lCloseOnFinish Then oCmd.Connection.Close()
            If lShowSQL Then
                Trace.WriteLine("GO ")          ' finish off SQL Batch
                Trace.WriteLine("-- ^^ ")
            Else
                If (DALTraceLevel <> TraceLevel.Normal) AndAlso (xFlags And ExecuteCommandFlags.None) <> 0 AndAlso xFlags <> ExecuteCommandFlags.None Then
                    Trace.WriteLine(String.Format("{0}: {1} ExecuteSQLCommand[ms={3}], cmd={2} ", Now.ToString(Sys.TraceTimeFormat), Me.DSNBaseName, Left(oCmd.CommandText, 30), Now.Subtract(mark).TotalMilliseconds))
                End If
            End If
        End Try
        Return lSuccess

#End Region
    End Function
    ''' <summary>
    ''' Reader and Scalar always run synchronously. A non-query runs asynchronously only when
    ''' the connection string allows it and UseAsynch is set. It then returns at once with
    ''' ResultValue unchanged, and the conflict check waits for the matching EndExecuteNonQuery.
    ''' </summary>
    Private Sub CommandExec(ByVal oCmd As SqlClient.SqlCommand, ByRef iAR As IAsyncResult, ByRef ResultValue As Object, xFlags As ExecuteCommandFlags)
        Dim runAsynch As Boolean = b_AsyncEnabledConnection AndAlso
                (iAR IsNot Nothing OrElse (xFlags And ExecuteCommandFlags.UseAsynch) <> 0)
        If (xFlags And ExecuteCommandFlags.Reader) <> 0 Then
            ResultValue = oCmd.ExecuteReader()
        ElseIf (xFlags And ExecuteCommandFlags.Scalar) <> 0 Then
            ResultValue = oCmd.ExecuteScalar()
            If ResultValue Is Nothing AndAlso (xFlags And ExecuteCommandFlags.CheckForUpdateConflict) = ExecuteCommandFlags.CheckForUpdateConflict Then
                Throw New DBConcurrencyException("Update Conflict")
            End If
        Else
            Dim n As Integer
            If iAR IsNot Nothing Then
                n = oCmd.EndExecuteNonQuery(iAR)
            ElseIf runAsynch Then
                If AsynchCommandHolder.ContainsKey(oCmd) Then
                    ' A command may have only one pending call; ExecuteSQLCommand completes
                    ' the earlier one before reaching here.
                    Throw New ApplicationException("A pending SQL Command is already running")
                Else
                    iAR = oCmd.BeginExecuteNonQuery()
                    SyncLock AsynchCommandHolder
                        AsynchCommandHolder.Add(oCmd, iAR)
                    End SyncLock
                    Return
                End If
            Else
                n = oCmd.ExecuteNonQuery()
            End If
            ResultValue = n
            ' Zero rows with CheckForUpdateConflict means the key or timestamp predicate
            ' matched nothing, and it becomes a DBConcurrencyException.
            If n = 0 AndAlso (xFlags And ExecuteCommandFlags.CheckForUpdateConflict) = ExecuteCommandFlags.CheckForUpdateConflict Then
                Throw New DBConcurrencyException("Update Conflict")
            End If
        End If

    End Sub
    ''' <summary>
    ''' Shared across all instances and threads and keyed by command object, so FinalAsynch
    ''' completes everyone's pending calls.
    ''' </summary>
    Private Shared AsynchCommandHolder As New Dictionary(Of SqlCommand, IAsyncResult)
#Region "Audit"
    '   *** Audit Trail Stuff **************************************************************
    Private Sub NewAuditRow(ByVal dsAudit As DataSet,
        ByRef SideCollection As ArrayList,
        ByVal sTable As String,
        ByVal sCol As String,
        ByVal uPKValue As Object,
        ByVal UserID As Object,
        ByVal uPrior As Object,
        ByVal uNew As Object)
        ' if the SideCollection is not nothing, it collects the audit rows to be transfered later.
        ' this collection is used to as a STACK (FILO) so the latest change shows up first in list
        If (Not Convert.IsDBNull(uPrior) OrElse Not Convert.IsDBNull(uNew)) AndAlso
                    (Not (TypeOf uPrior Is String AndAlso TypeOf uNew Is String) OrElse
                            String.Compare(CType(uPrior, String).TrimEnd, CType(uNew, String).TrimEnd, True) <> 0) Then
            ' No row is made when both values are null, or when both are strings equal apart
            ' from case and trailing spaces. Rows go into SideCollection when one is given,
            ' else straight into AuditData.
            Dim row As DataRow = dsAudit.Tables(AuditDataTableName).NewRow()
            row("TableID") = sTable
            row("ColID") = sCol
            row("KeyValue") = uPKValue
            row("UserKey") = UserID
            row("PriorValue") = uPrior
            row("NewValue") = uNew
            ' Every row in a pending batch takes the ChangeWhen of the first row already in
            ' the table, so one save carries one time.
            Dim changeDate As Date = AuditChangeWhen(dsAudit)
            row("ChangeWhen") = changeDate
            If SideCollection Is Nothing Then
                dsAudit.Tables(AuditDataTableName).Rows.Add(row)
            Else
                SideCollection.Add(row)
            End If
        End If
    End Sub
    ''' <summary>
    ''' With no pending rows, local Now starts a new batch time.
    ''' </summary>
    Protected Function AuditChangeWhen(ByVal dsAudit As DataSet) As Date
        If dsAudit.Tables(AuditDataTableName).Rows.Count > 0 Then
            Return DirectCast(dsAudit.Tables(AuditDataTableName).Rows(0).Item("ChangeWhen"), Date)
        Else
            Return Now
        End If
    End Function
    Protected Function AuditChangesPending(ByVal dsAudit As DataSet) As Integer
        Dim lCount As Integer = 0
        ' Reports zero while auditing is disabled, even when rows exist.
        If AuditLog <> DataAccessLayerBase.AuditLogState.Disabled AndAlso dsAudit IsNot Nothing AndAlso dsAudit.Tables.Contains(AuditDataTableName) Then
            lCount = dsAudit.Tables(AuditDataTableName).Rows.Count
        End If
        Return lCount
    End Function
    Protected Sub AuditDataTransfer(ByVal dsFrom As DataSet, ByVal dsInto As DataSet)
        If AuditLog = DataAccessLayerBase.AuditLogState.Disabled OrElse dsFrom Is Nothing OrElse dsInto Is Nothing OrElse
                Not dsFrom.Tables.Contains(AuditDataTableName) OrElse AuditChangesPending(dsFrom) = 0 Then Return
        ' Rows are merged into dsInto and then removed from dsFrom, so they are written only
        ' once.
        dsInto.Merge(dsFrom.Tables(AuditDataTableName))
        dsFrom.Tables(AuditDataTableName).Clear()
    End Sub
    Protected Sub SetupAuditForTable(ByVal AuditTable As DataTable, ByVal dsAudit As DataSet, ByVal sTable As String, ByRef uTableID As Object, ByRef uAuditUserKey As Object)
        If AuditLog = DataAccessLayerBase.AuditLogState.Unknown Then
            ' AuditData alone gives ServerResolvesID, and a SysCatalog table makes it
            ' ResolveID; with neither, auditing is disabled. The result sticks for this
            ' instance, so the first dataset seen decides for all later saves.
            If dsAudit.Tables.Contains(AuditDataTableName) Then AuditLog = DataAccessLayerBase.AuditLogState.ServerResolvesID
            If (CanGetTableIDFromName(dsAudit)) Then AuditLog = DataAccessLayerBase.AuditLogState.ResolveID
            If AuditLog = DataAccessLayerBase.AuditLogState.Unknown Then AuditLog = DataAccessLayerBase.AuditLogState.Disabled
        End If
        If AuditLog <> DataAccessLayerBase.AuditLogState.Disabled Then
            ' Under ResolveID a table name becomes its SysCatalog ID, and a numeric ID is
            ' stored as Integer.
            If AuditLog = DataAccessLayerBase.AuditLogState.ResolveID AndAlso Not IsNumeric(sTable) Then sTable = GetTableIDFromName(dsAudit, sTable)
            If IsNumeric(sTable) Then
                uTableID = CInt(sTable)
            Else
                uTableID = sTable
            End If
            If Not dsAudit.Tables.Contains(AuditDataTableName) Then
                Throw New ApplicationException("Auditing enabled, but dataset does not include " & AuditDataTableName)
            End If
            If (dsAudit.Tables(AuditDataTableName).Columns("KeyValue").DataType IsNot GetType(String)) AndAlso (AuditTable.PrimaryKey(0).DataType IsNot dsAudit.Tables("AuditData").Columns("KeyValue").DataType) Then
                Throw New ApplicationException("Auditing enabled, but primary key type does not match")
            End If
            ' GetCurrentUserID must be overridden here; the base version throws.
            uAuditUserKey = GetCurrentUserID(dsAudit)
            If AuditTable.PrimaryKey.Length > 1 Then Throw New ApplicationException("Auditing enabled, but does not support compound primary keys required for " & AuditTable.TableName)
            If AuditTable.PrimaryKey.Length < 1 Then Throw New ApplicationException("Auditing enabled, but table " & AuditTable.TableName & " does not have a primary key")
        End If
    End Sub
    Protected Overridable Function CanGetTableIDFromName(ByVal ds As DataSet) As Boolean
        Return ds.Tables.Contains("SysCatalog")
    End Function
    ''' <summary>
    ''' The Object overloads skip the SysCatalog lookup and pass the table ID through as given.
    ''' </summary>
    Protected Sub AddToAudit(ByVal dsAudit As DataSet, sTable As Object, ByVal sCol As String, ByVal uPKValue As Object, ByVal UserID As Object, ByVal uPrior As Object, ByVal uNew As Object)
        ' If TableID is not a number, don't do resolve logic to convert it to number
        NewAuditRow(dsAudit, Nothing, sTable.ToString, sCol, uPKValue, UserID, uPrior, uNew)
    End Sub
    Protected Sub AddToAudit(ByVal dsAudit As DataSet, ByVal sTable As String, ByVal sCol As String, ByVal uPKValue As Object, ByVal UserID As Object, ByVal uPrior As Object, ByVal uNew As Object)
        ' this is used when is single change expected, and nothing needs to be added after the fact
        If AuditLog = DataAccessLayerBase.AuditLogState.ResolveID AndAlso Not IsNumeric(sTable) Then sTable = GetTableIDFromName(dsAudit, sTable)
        ' This version is used for the messy cases where the ADO command sets the new value.
        NewAuditRow(dsAudit, Nothing, sTable, sCol, uPKValue, UserID, uPrior, uNew)
    End Sub
    Protected Sub AddToAudit(ByRef SideAudit As ArrayList, ByVal dsAudit As DataSet, ByVal sTable As String, ByVal sCol As String, ByVal uPKValue As Object, ByVal UserID As Object, ByVal uPrior As Object, ByVal uNew As Object)
        ' this collection is used to as a STACK (FILO), when saving rows, so the latest change shows up first in list
        ' used when put new value into current row and don't want  to save audit until the proper
        ' primary key value is known (when adding a new row)
        If AuditLog = DataAccessLayerBase.AuditLogState.ResolveID AndAlso Not IsNumeric(sTable) Then sTable = GetTableIDFromName(dsAudit, sTable)
        ' Rows collected here wait in SideAudit until AddToAudit(SideAudit, dsAudit, key)
        ' moves them, once the new row's key is known.
        NewAuditRow(dsAudit, SideAudit, sTable, sCol, uPKValue, UserID, uPrior, uNew)
    End Sub
    Protected Sub AddToAudit(ByRef SideAudit As ArrayList, ByVal dsAudit As DataSet, sTable As Object, ByVal sCol As String, ByVal uPKValue As Object, ByVal UserID As Object, ByVal uPrior As Object, ByVal uNew As Object)
        ' this collection is used to as a STACK (FILO), when saving rows, so the latest change shows up first in list
        ' so tableID as an integer is not translated to a string (and thus lost)
        NewAuditRow(dsAudit, SideAudit, sTable.ToString, sCol, uPKValue, UserID, uPrior, uNew)
    End Sub
    Protected Sub AddToAudit(ByRef SideAudit As ArrayList, ByVal dsAudit As DataSet, ByVal uPKValue As Object)
        ' this empties the collection SideAudit into the dsAudit
        Dim row As DataRow
        ' Moves every collected row into AuditData and empties SideAudit. A non-null uPKValue
        ' replaces each row's KeyValue. All rows take the time of the first row already in the
        ' table, else that of the first collected row.
        Dim TableAudit As DataTable = dsAudit.Tables(AuditDataTableName)
        Dim changeDate As Date
        If TableAudit.Rows.Count > 0 Then
            changeDate = CDate(TableAudit.Rows(0).Item("ChangeWhen"))
        ElseIf SideAudit.Count > 0 Then
            row = CType(SideAudit(0), DataRow)
            changeDate = CDate(row("ChangeWhen"))
        End If
        For Each row In SideAudit
            If uPKValue IsNot Nothing Then row("KeyValue") = uPKValue
            row.Item("ChangeWhen") = changeDate
            TableAudit.Rows.Add(row)
        Next
        SideAudit.Clear()
    End Sub
    Protected Overridable Function GetTableIDFromName(ByVal dsFrom As DataSet, ByVal sTable As String) As String
        Dim iLoc As Integer
        If dsFrom Is Nothing OrElse Not dsFrom.Tables.Contains("SYSCatalog") Then _
            Return sTable
        ' With no catalog or no match the name comes back unchanged, so a caller under
        ' ResolveID may still receive a name.
        iLoc = LookupIndexByValue(dsFrom, "SYSCatalog", "TableName", sTable)
        If iLoc < 0 Then Return sTable
        Return CStr(dsFrom.Tables("SYSCatalog").Rows(iLoc).Item("TableID"))
    End Function
#End Region
#Region "Row Access"
    Public Shared Function LookupIndexByValue(ByVal WithDS As DataSet, ByVal sTableName As String, ByVal sValueColumn As String, ByVal uValue As Object) As Integer
        ' don't let Null equal anything
        '   don't let boolean false match null
        ' Looks up the index into the table value collection for a the first table
        ' row containing a VALUE match.
        Dim oTable As DataTable = WithDS.Tables(sTableName)
        ' Returns a position that counts deleted rows, so it indexes oTable.Rows directly;
        ' uValue must not be Nothing. Non-Guid values use VB late-bound equality, which
        ' converts types, so "5" matches 5.
        Dim oRow As DataRow
        Dim i As Integer = 0
        Dim oValueType As Type = uValue.GetType
        For Each oRow In oTable.Rows               ' go thru all rows in new collection
            If oRow.RowState <> DataRowState.Deleted _
                    AndAlso Not Convert.IsDBNull(oRow.Item(sValueColumn)) Then
                If oValueType Is GetType(Guid) Then
                    If CType(uValue, Guid).Equals(oRow.Item(sValueColumn)) Then Return i
                Else
                    If oRow.Item(sValueColumn) = uValue Then Return i
                End If
            End If
            i += 1
        Next
        Return -1
    End Function
    '   *** LookupIndexByValue() ************************************************
    '       Takes a DataView and instead of working with the original table as above,
    '       it works with the original view.
    '       VARIABLES   Rows            Presorted view - any dataview should be ok
    '                   sValueColumn    Column to find the values
    '                   uValue          Value to find (by default this should reference  the Value Column at the original index value)
    '   RETURNS         The index of the matching row in the view, or -1
    '   *******************************************************************************
    Public Shared Function LookupIndexByValue(ByVal Rows As DataView, ByVal sValueColumn As String, ByVal uValue As Object) As Integer
        Dim uRowValue As Object
        Dim i, imax As Integer
        ' Both sides lose trailing spaces before comparing, and the result is a position in
        ' the view, not the table.
        If uValue.GetType Is GetType(String) Then uValue = CStr(uValue).TrimEnd
        imax = Rows.Count - 1
        For i = 0 To imax
            If Rows(i).Row.RowState <> DataRowState.Deleted Then
                uRowValue = Rows(i).Row.Item(sValueColumn)
                If TypeOf uRowValue Is String Then uRowValue = CStr(uRowValue).TrimEnd
                If TypeOf uValue Is Guid Then
                    If CType(uValue, Guid).Equals(uRowValue) Then Return i
                Else
                    If uValue = uRowValue Then Return i
                End If
            End If
        Next i
        Return -1
    End Function                               ' looks up the proper index to the value
    Public Shared Function FindRowByValue(ByVal WithDS As DataSet, ByVal tableName As String, valueColumn As String, ByVal uValue As Object) As DataRow
        ' Works on a table concept using a datatable select, which is probably
        '   faster because it uses indexes to do the job, but it *may* the sorting
        '   and handling of '*' characters as wild cards on the last character.
        If Not WithDS.Tables.Contains(tableName) Then Throw New ArgumentException("TableName")
        Dim oTable As DataTable = WithDS.Tables(tableName)
        If Not oTable.Columns.Contains(valueColumn) Then Throw New ArgumentException("The named column was not found in " & tableName, "ValueColumn")
        Dim quoteChar As Char = " "c           ' used ' for Dates, Quote for Strings, and nothing for Numbers ###.##
        Dim lCaseSensitive As Boolean = False
        Dim lString As Boolean = False
        Dim lGuid As Boolean = False
        Dim oCol As DataColumn = oTable.Columns(valueColumn)
        If oCol.DataType Is GetType(Guid) Then
            If TypeOf (uValue) Is String Then uValue = New Guid(CStr(uValue))
            quoteChar = "'"c
            lGuid = True
        ElseIf oCol.DataType Is GetType(String) Then
            quoteChar = "'"c
            lCaseSensitive = oTable.CaseSensitive
            lString = True
        ElseIf oCol.DataType Is GetType(Date) Then
            quoteChar = "#"c
        End If
        oCol = Nothing
        Dim filterValue As Object = uValue
        ' Apostrophes are doubled for the filter string, so it's becomes it''s.
        If lString AndAlso uValue IsNot Nothing Then filterValue = CStr(uValue).Replace("'", "''")
        Dim allMatchingRows() As DataRow = oTable.Select(
            String.Format("{0}={1}{2}{1}", valueColumn, quoteChar, filterValue))
        For Each sought As DataRow In allMatchingRows
            If sought.RowState = DataRowState.Deleted Then Continue For
            ' when the field type is a guid, compare proper object type for Equals, not string astype
            If Convert.IsDBNull(sought(valueColumn)) Then
                ' this 'find by value' routine should *never* find null when the value is non-null.
                '   if you want finds for null values, write another routine to do so
            ElseIf lGuid Then
                If CType(uValue, Guid).Equals(sought(valueColumn)) Then
                    Return sought
                End If
            ElseIf lString Then
                If String.Compare(CStr(uValue).TrimEnd, CStr(sought(valueColumn)).TrimEnd, lCaseSensitive) = 0 Then
                    Return sought
                End If
            ElseIf sought(valueColumn) = uValue Then
                Return sought
            End If
        Next
        Return Nothing
    End Function
    Public Shared Function FindRowByValue(ByVal Rows As DataView, ByVal sValueColumn As String, ByVal uValue As Object) As DataRow
        ' this version uses the index for a view, instead of an actual table
        Dim uRowValue As Object
        Dim i, imax As Integer
        ' Same comparison rules as the DataView LookupIndexByValue, returning the row rather
        ' than its position.
        If TypeOf uValue Is String Then uValue = CStr(uValue).TrimEnd
        imax = Rows.Count - 1
        For i = 0 To imax
            If Rows(i).Row.RowState <> DataRowState.Deleted Then
                uRowValue = Rows(i).Row.Item(sValueColumn)
                If TypeOf uRowValue Is String Then uRowValue = CStr(uRowValue).TrimEnd
                If TypeOf uValue Is Guid Then
                    If CType(uValue, Guid).Equals(uRowValue) Then Return Rows(i).Row
                Else
                    If uValue = uRowValue Then Return Rows(i).Row
                End If
            End If
        Next
        Return Nothing
    End Function                               ' looks up the proper index to the value
    Public Shared Function LookupValueByKey(ByVal WithDS As DataSet, ByVal sTableName As String, ByVal KeyValue As Object, ByVal sGetColumn As String) As Object
        ' OK, this one works on the index if possible, but cames back null if there's no row
        Dim oRow As DataRow = WithDS.Tables(sTableName).Rows.Find(KeyValue)
        ' Rows.Find needs a primary key on the table; a found row may still hold DBNull in the
        ' column.
        If oRow Is Nothing Then Return Nothing
        Return oRow.Item(sGetColumn)
    End Function
    Public Shared Function IndexOfRow(ByVal Rows As DataRowCollection, ByVal theRow As DataRow) As Integer
        Dim i As Integer = 0
        Dim oRow As DataRow
        ' Positions count deleted rows, as Rows.IndexOf does; a disagreement between the two
        ' goes to Sys.NotifyList rather than being thrown.
        Dim newIndex As Integer = Rows.IndexOf(theRow)
        ' old code is kept so we can validate the new code works for a time
        If theRow Is Nothing Then Return -1
        For Each oRow In Rows
            If oRow.RowState <> DataRowState.Deleted AndAlso oRow Is theRow Then
                If i <> newIndex Then
                    Sys.NotifyList("ASSERT", "New Rows.IndexOf gave unexpected result", String.Format("We calculated {0} but the new .IndexOf method said {1} ", i, newIndex))
                End If
                Return i
            End If
            i += 1
        Next
        Return -1
    End Function
    Public Shared Function IndexOfRow(ByVal Rows As DataRowCollection, ByVal uKey As Object) As Integer
        Dim theRow As DataRow
        ' returns the index into the row collection for the passed index OR datarow object
        If TypeOf (uKey) Is DataRow Then
            Return IndexOfRow(Rows, CType(uKey, DataRow))
        End If
        ' A key that is not a DataRow is looked up with Rows.Find, so the table needs a
        ' primary key.
        theRow = Rows.Find(uKey)
        If theRow Is Nothing Then
            Return -1
        Else
            Return IndexOfRow(Rows, theRow)
        End If
    End Function
    Public Shared Function IndexOfRow(ByVal Rows As DataView, ByVal uKey As Object) As Integer
        Dim theRow As DataRow
        ' returns the index into the row collection for the passed index OR datarow object
        If TypeOf (uKey) Is DataRow Then
            Return IndexOfRow(Rows, CType(uKey, DataRow))
        End If
        theRow = Rows.Table.Rows.Find(uKey)
        If theRow Is Nothing Then
            Return -1
        Else
            Return IndexOfRow(Rows, theRow)
        End If
    End Function
    Public Shared Function IndexOfRow(ByVal Rows As DataView, ByVal oRow As DataRow) As Integer
        Dim i As Integer
        Dim j As Integer
        Dim uKeyValue As Object
        Dim lMatchSoFar As Boolean
        ' Matches by primary key values, not by reference, so a copy of the row from another
        ' table finds its position. The table must have a primary key; without one the first
        ' view row is returned.
        If oRow Is Nothing Then Return -1  ' no such row exists
        For i = 0 To Rows.Count - 1
            lMatchSoFar = True       ' assume we match until proven mismatched
            For j = 0 To oRow.Table.PrimaryKey.Length - 1
                uKeyValue = Rows(i).Row.Item(oRow.Table.PrimaryKey(j).ColumnName)
                If TypeOf uKeyValue Is Guid Then
                    lMatchSoFar = CType(oRow.Item(oRow.Table.PrimaryKey(j).ColumnName), Guid).Equals(uKeyValue)
                Else
                    lMatchSoFar = oRow.Item(oRow.Table.PrimaryKey(j).ColumnName) = uKeyValue
                End If
                If Not lMatchSoFar Then Exit For
            Next j
            If lMatchSoFar Then Return i
        Next
        Return -1            ' must not have matched, theRow IS Nothing?
    End Function
    Public Shared Sub DefaultColumnValues(ByVal oRow As DataRow, ByVal oTable As DataTable)
        '   OK, here's where we let our minds go to mush!
        Dim oCol As DataColumn
        ' Fills only non-nullable columns that are still DBNull; oTable must not be Nothing,
        ' since its columns are walked either way.
        Dim oPKCol As DataColumn = Nothing
        Dim lPKUniqueID As Boolean = False
        If oTable IsNot Nothing AndAlso oTable.PrimaryKey.Length > 0 AndAlso oTable.PrimaryKey(0) IsNot Nothing Then
            lPKUniqueID = True
            oPKCol = oTable.PrimaryKey(0)
        End If
        For Each oCol In oTable.Columns  ' loop thru all columns
            If Not oCol.AllowDBNull AndAlso Convert.IsDBNull(oRow(oCol.ColumnName)) Then
                If lPKUniqueID AndAlso oPKCol Is oCol Then
                    ' if not null, and NULL, it's most likely the
                    '   primary key of the table, So we create a unique value
                    If Not oCol.AutoIncrement Then
                        ' A non-identity key gets a new Guid, so the key column is expected to
                        ' be a Guid.
                        oRow(oCol) = System.Guid.NewGuid
                    Else
                        ' Identity keys get the next unused negative number. With -1 and -3
                        ' present the lowest is -3, so the new row gets -4, and the insert
                        ' later replaces it with the server's SCOPE_IDENTITY.
                        Dim rowArray() As DataRow = oTable.Select("ISNULL(" & oCol.ColumnName & ",0)<0", oCol.ColumnName)
                        If rowArray Is Nothing OrElse rowArray.Length = 0 Then
                            oRow(oCol) = -1
                        Else
                            oRow(oCol) = CInt(rowArray(0).Item(oCol.ColumnName)) - 1
                        End If
                    End If

                ElseIf Not oCol.AutoIncrement Then
                    ' If not the PK, this could be puddle of data in an extra column
                    ' or an unlocked column in a view with enough data to fill out
                    ' the rest of the table. Just make up a value if we must, but
                    ' only if we can where the column is a unique ID and where
                    ' this column is not a generator of that field

                    ' Trap Avoidance - So we don't get caught giving values in
                    '   a view that cannot be saved to its original table
                    If Not oCol.ReadOnly OrElse oRow.RowState = DataRowState.Detached Then
                        ' Read-only columns are filled only while the row is detached. Dates
                        ' get the current local time, and types not listed here stay DBNull.
                        If oCol.DataType Is GetType(String) Then
                            oRow(oCol.Ordinal) = String.Empty
                        ElseIf ((oCol.DataType Is GetType(Int16)) OrElse (oCol.DataType Is GetType(Integer)) OrElse (oCol.DataType Is GetType(Decimal))) Then
                            oRow(oCol.Ordinal) = 0
                        ElseIf oCol.DataType Is GetType(Boolean) Then
                            oRow(oCol.Ordinal) = False
                        ElseIf oCol.DataType Is GetType(Date) OrElse oCol.DataType Is GetType(DateTime) Then
                            oRow(oCol.Ordinal) = Now
                        ElseIf oCol.DataType Is GetType(Guid) Then
                            oRow(oCol.Ordinal) = Guid.Empty
                        End If
                    End If
                End If
            End If
        Next
    End Sub
    Public Shared Function GetExtremeColumnValuedRow(ByVal oTable As DataTable, ByVal ColumnName As String, Optional ByVal lMax As Boolean = True) As DataRow
        ' The column name goes into the filter as given; the ascending sort puts the largest
        ' value last.
        Dim FoundRows() As DataRow = oTable.Select("NOT " & ColumnName & " IS NULL", ColumnName)
        If FoundRows Is Nothing OrElse FoundRows.Length = 0 Then Return Nothing
        If lMax Then Return FoundRows(FoundRows.Length - 1)
        Return FoundRows(0)
    End Function
    Public Shared Function ComputeInTable(ByVal theTable As DataTable, ByVal computeWhat As String, ByVal usingFilter As String) As Double
        Dim rawResult As Object = theTable.Compute(computeWhat, usingFilter)
        If rawResult Is Nothing OrElse TypeOf rawResult Is DBNull Then
            Return 0
        Else
            ' CDec runs first, so a non-numeric result throws rather than converting.
            Return Convert.ToDouble(CDec(rawResult))
        End If
    End Function
    Public Shared Function GetMaxColumnValue(ByVal oTable As DataTable, ByVal ColumnName As String, Optional lMax As Boolean = True) As Double
        '    returns the maximum column value of the column, or zero if no column with a value exists
        Dim oRow As DataRow = GetExtremeColumnValuedRow(oTable, ColumnName, lMax)
        ' Zero comes back both for an empty column and for a real zero; lMax False gives the
        ' minimum.
        If oRow Is Nothing Then Return 0
        Return CDbl(oRow(ColumnName))
    End Function
    Public Shared Sub SetROColumn(oRow As DataRow, sColName As String, newValue As Object)
        ' Because we can't seem to guarantee the timestamps will be reloaded, why not just
        '   straighten out the damz mess and make it completely transparent.
        '       NOTE: We (temporarily) remove modifications to the current row (undoing the ro requirement),
        '             update the column then re-instate the column.  This limits, but really, does not eliminate
        '             problems we have outstanding with the timestamp.
        Dim isROColumn = oRow.Table.Columns(sColName).ReadOnly
        ' Sets a read-only column, usually a server timestamp, without it looking like a user
        ' edit. For a Modified row the writable edits are saved and the row is reverted; the
        ' value is then set and accepted, and the edits are reapplied. The new value then sits
        ' in both Original and Current, so it never counts as a change.
        If isROColumn Then
            Dim colChangeHolder As New Hashtable(oRow.Table.Columns.Count)
            ' Expression columns are left untouched.
            If oRow.Table.Columns(sColName).Expression.Trim.Length = 0 Then
                If oRow.RowState = DataRowState.Modified Then
                    For Each hideCol As DataColumn In oRow.Table.Columns
                        If Not hideCol.ReadOnly Then
                            If ColumnValueHasChanged(oRow, hideCol, Convert.IsDBNull(oRow(hideCol))) Then
                                colChangeHolder.Add(hideCol.ColumnName, oRow(hideCol))
                            End If
                        End If
                    Next
                    oRow.RejectChanges()
                End If
                oRow.Table.Columns(sColName).ReadOnly = False
                If newValue Is Nothing OrElse Convert.IsDBNull(newValue) Then
                    oRow(sColName) = DBNull.Value
                Else
                    oRow(sColName) = newValue
                End If
                If oRow.RowState = DataRowState.Modified Then
                    oRow.AcceptChanges()
                    Dim colHolder As IDictionaryEnumerator = colChangeHolder.GetEnumerator
                    While colHolder.MoveNext
                        oRow.Item(CType(colHolder.Key, String)) = colHolder.Value
                    End While
                End If
                ' ReadOnly is put back after the value has been written through it.
                oRow.Table.Columns(sColName).ReadOnly = isROColumn
            End If
        Else
            If newValue Is Nothing OrElse Convert.IsDBNull(newValue) Then
                oRow(sColName) = DBNull.Value
            Else
                oRow(sColName) = newValue
            End If
        End If
    End Sub
    Public Shared Sub CopyMatchingColumns(ByVal sourceRow As DataRow, ByVal targetRow As DataRow)
        CopyMatchingColumns(sourceRow, targetRow, False)
    End Sub
    Public Shared Sub CopyMatchingColumns(ByVal sourceRow As DataRow, ByVal targetRow As DataRow, onlyIfNull As Boolean)
        Dim debugParentCount As Integer = targetRow.Table.ParentRelations.Count
        For Each col As DataColumn In targetRow.Table.Columns
            ' Read-only columns are copied only while the target row is detached. Null source
            ' values are never copied, so they cannot blank the target.
            If Not col.ReadOnly OrElse targetRow.RowState = DataRowState.Detached Then
                If sourceRow.Table.Columns.Contains(col.ColumnName) Then
                    If Not onlyIfNull OrElse targetRow.IsNull(col) Then
                        If Not sourceRow.IsNull(col.ColumnName) Then
                            ' one can't set both IMAGE ID to a Guid and a String UID
                            If Not targetRow.IsNull(col) AndAlso Not ColumnValueIsDifferent(targetRow, col.ColumnName, (sourceRow(col.ColumnName)), "unused") Then Continue For
                            ' Values that ColumnValueIsDifferent treats as equal are skipped,
                            ' so copying an unchanged value does not mark the row Modified.
                            targetRow(col) = sourceRow(col.ColumnName)
                        End If

                    End If
                End If
            End If
        Next
    End Sub
    '   *** SharedSQLClasses.(oData, DefaultValue, AsType)
    '       Returns the column value with a default to constants
    '   *******************************************************************************
    Public Shared Function ColumnValue(ByVal oData As Object,
                                       ByVal DefaultValue As Object) As Object
        ' Both Nothing and DBNull fall back to DefaultValue.
        If oData IsNot Nothing AndAlso Not Convert.IsDBNull(oData) Then DefaultValue = oData
        Return DefaultValue
    End Function
    Public Shared Function ColumnValueStrong(oData As Object, DefaultValue As Decimal) As Decimal
        ' Any value IsNumeric accepts is converted, including text such as "12.5".
        If oData IsNot Nothing AndAlso Not Convert.IsDBNull(oData) AndAlso
                    IsNumeric(oData) Then DefaultValue = CDec(oData)
        Return DefaultValue
    End Function
    Public Shared Function ColumnValueStrong(oData As Object, DefaultValue As Guid) As Guid
        ' Only a real Guid is used; a GUID in text form returns DefaultValue.
        If oData IsNot Nothing AndAlso Not Convert.IsDBNull(oData) AndAlso
                    TypeOf oData Is Guid Then DefaultValue = CType(oData, Guid)
        Return DefaultValue
    End Function
    Public Shared Function ColumnValueString(ByVal oData As Object, ByVal DefaultValue As Object) As String
        '   *** SharedSQLClasses.(oData, DefaultValue, AsType)
        '       Returns the column value with a default to constants
        '   *******************************************************************************
        Dim sOutValue As String = ""
        ' Nothing returns "", not DefaultValue; DBNull is replaced by DefaultValue and then
        ' formatted like any other value.
        If oData Is Nothing Then Return sOutValue
        If Convert.IsDBNull(oData) Then oData = DefaultValue
        If TypeOf oData Is Date Then
            ' Dates carry their offset, so 14:05:09 at UTC+2 ends in T14:05:09+02:00. Booleans
            ' become 1 or 0 and GUIDs upper case.
            sOutValue = (CDate(oData)).ToString("yyyy-MM-ddTHH:mm:sszzz")
        ElseIf TypeOf oData Is Boolean Then
            sOutValue = If(CBool(oData), "1", "0")
        ElseIf TypeOf oData Is Guid Then
            sOutValue = (CType(oData, Guid)).ToString.ToUpper
        ElseIf IsNumeric(CStr(oData)) Then
            ' Numeric text is trimmed at both ends, other text only at the end.
            sOutValue = CStr(oData).Trim
        Else
            sOutValue = (CStr(oData)).TrimEnd
        End If
        Return sOutValue
    End Function
    Public Overridable Function HashPassword(ByVal Pw As String) As String
        Return IO.HashForString(Pw)
    End Function
    Public Shared Function IsRowNew(ByVal oRow As DataRow) As Boolean
        ' try to handle nulls w/o exception (which seems to occur haply and randomly anyway)
        If oRow Is Nothing Then Return False
        ' Only Added counts as new; a detached row does not.
        If oRow.RowState = DataRowState.Added Then Return True
        Return False
    End Function
    <Obsolete("use ClearDependentTables() (spelled correctly)")>
    Public Shared Function ClearDependantTables(ByVal ForTable As DataTable, Optional ByVal lClearParent As Boolean = True) As Boolean
        Return ClearDependentTables(ForTable, lClearParent)
    End Function
    Public Shared Function ClearDependentTables(ByVal ForTable As DataTable, Optional ByVal lClearParent As Boolean = True) As Boolean
        ' CLEAR THE CHILD TABLES, EVEN IF THE PARENT IS NOTHING YET - Don't loop into the parent though.
        Dim oRelation As DataRelation
        ' Child tables are cleared deepest first and before the parent, since clearing a
        ' parent that still has child rows breaks the relation constraints.
        For Each oRelation In ForTable.ChildRelations
            If oRelation.ChildTable.ChildRelations.Count > 0 Then
                ClearDependentTables(oRelation.ChildTable, False)   ' clear all dependant tables first
            End If
            oRelation.ChildTable.Clear()                            ' our table is no longer available, clear it out
        Next
        If lClearParent Then ForTable.Clear()
        Return True
    End Function
    Protected Shared Function RemoveRowAndDependants(ByVal theRow As DataRow) As Boolean
        ' Children linked to this row alone are removed too, recursively. Rows.Remove discards
        ' rows instead of marking them Deleted, so a later save sends no DELETE for them.
        Dim childRows() As DataRow
        Dim child As DataRow
        For Each relation As DataRelation In theRow.Table.ChildRelations
            childRows = theRow.GetChildRows(relation.RelationName)
            For Each child In childRows
                If child.GetParentRows(relation.RelationName).Length = 1 Then
                    If relation.ChildTable.ChildRelations.Count > 0 Then
                        RemoveRowAndDependants(child)
                    Else
                        child.Table.Rows.Remove(child)
                    End If
                End If
            Next
        Next
        ' BeginLoadData suspends constraint checks while the parent row goes.
        theRow.Table.BeginLoadData()    ' prevent these operations from triggering strong constraint screws
        theRow.Table.Rows.Remove(theRow)
        theRow.Table.EndLoadData()
        Return True
    End Function
    Public Shared Function PushMasterKeyToChildren(ByRef ForMasterTable As DataTable) As Boolean
        ' Only the first master row and the first column of each relation are used; every
        ' child whose link is null gets that key.
        Dim relation As DataRelation
        For Each relation In ForMasterTable.ChildRelations
            Dim subRows() As DataRow = relation.ChildTable.Select(relation.ChildColumns(0).ColumnName & " IS NULL")
            For Each row As DataRow In subRows
                ' since newly reallocated rows have a NULL ID, and we expect the parent to have an
                '    ID by this point, use them to find the master key
                ' we use the implied order of the columns. Unfortunately, this works
                '   for simple linked tables but may not work for complex view mappings
                row(relation.ChildColumns(0)) = ForMasterTable.Rows(0)(ForMasterTable.PrimaryKey(0))
            Next
        Next
        Return True
    End Function
    Public Shared Function IsNewRowUsed(ByVal currentRow As DataRow, defaultRow As DataRow, ParamArray excludeColumns As String()) As Boolean
        ' True means the row cannot be treated as an untouched template. True also comes back
        ' when either row is missing, the row is not Added, or the column counts differ. Key
        ' and excluded columns are ignored.
        If currentRow Is Nothing OrElse defaultRow Is Nothing _
                OrElse currentRow.RowState <> DataRowState.Added _
                OrElse currentRow.ItemArray.Length <> defaultRow.ItemArray.Length Then Return True
        ' A detached default row first gets the same defaults a new row would receive.
        If defaultRow.RowState = DataRowState.Detached Then DefaultColumnValues(defaultRow, defaultRow.Table)
        For i As Integer = 0 To currentRow.ItemArray.Length - 1
            With currentRow
                If General.InList(.Table.Columns(i).ColumnName, excludeColumns) OrElse
                    IsPrimaryKey(.Table.PrimaryKey, .Table.Columns(i).ColumnName) Then
                ElseIf Not .ItemArray.GetValue(i).Equals(defaultRow.ItemArray.GetValue(i)) Then
                    Return True
                End If
            End With
        Next
        Return False
    End Function
    Public Shared Function IsPrimaryKey(primaryKeys() As DataColumn, columnName As String) As Boolean
        For Each primCol As DataColumn In primaryKeys
            ' Column names compare case-sensitively.
            If primCol.ColumnName.Equals(columnName) Then Return True
        Next
        Return False
    End Function
    Public Shared Function FindConstraintError(ds As DataSet, tableList As String, ByRef errorsFound As ArrayList) As String
        ' Scans for nulls in non-null columns and for child rows without a parent, naming each
        ' relation's first column. It also finds rows with RowError set, which are added to
        ' errorsFound. tableList is ;-separated, with empty meaning all tables. Unique-key
        ' clashes are not checked.
        Dim errorMsg As New StringBuilder
        Dim dt As DataTable
        Dim idx As Integer = 0
        If errorsFound Is Nothing Then errorsFound = New ArrayList(10)
        If tableList Is Nothing Then tableList = String.Empty
        Dim tables() As String
        If tableList.Length = 0 Then
            Dim names As New List(Of String)
            For Each table As DataTable In ds.Tables
                names.Add(table.TableName)
            Next
            tables = names.ToArray
        Else
            tables = tableList.Split(New Char() {";"c}, StringSplitOptions.RemoveEmptyEntries)
        End If
        For Each tbl As String In tables
            If ds.Tables.Contains(tbl) Then
                dt = ds.Tables(tbl)
                For Each col As DataColumn In dt.Columns
                    If Not col.AllowDBNull Then
                        For Each row As DataRow In dt.Rows
                            If row.RowState <> DataRowState.Deleted AndAlso row.IsNull(col) Then
                                errorMsg.AppendFormat("{0}NOT NULL Violation: {1}.{2} is null", ChrW(92) & "n", tbl, col.ColumnName)
                            End If
                        Next
                    End If
                Next
                For Each relation As DataRelation In dt.ParentRelations
                    For Each row As DataRow In dt.Rows
                        If row.RowState <> DataRowState.Deleted AndAlso
                                    row.GetParentRow(relation.RelationName) Is Nothing Then
                            errorMsg.AppendFormat("{0}FK Violation: {1}->{2} is nothing ", ChrW(92) & "n", tbl, relation.RelationName)
                            errorMsg.AppendFormat("; Parent: {0}.{1}", relation.ParentTable.TableName, relation.ParentColumns(0).ColumnName)
                            errorMsg.AppendFormat("; Child: {0} = [{1}]", relation.ChildColumns(0).ColumnName, ColumnValueString(row(relation.ChildColumns(0)), "???"))
                        End If
                    Next
                Next
                idx = 0
                For Each errRow As DataRow In dt.Rows
                    If errRow.RowError.Length > 0 Then
                        Dim keyTags As String = ""
                        If errRow.Table.PrimaryKey IsNot Nothing Then
                            For Each Col As DataColumn In errRow.Table.PrimaryKey
                                keyTags &= String.Format("{0}=[{1}]", Col.ColumnName, ColumnValueString(errRow(Col), ""))
                            Next
                        Else
                            keyTags = "NA"
                        End If
                        errorsFound.Add(errRow)
                        errorMsg.Append(String.Format("{0}Row Error: {1}[{2}]#{3}: {4}", ChrW(92) & "n", tbl, keyTags, idx, errRow.RowError))
                    End If
                    idx += 1
                Next
            Else
                errorMsg.AppendFormat("{0}Table Missing: {1}", ChrW(92) & "n", tbl)
            End If
        Next
        ' Lines are built with a literal "\n" marker that becomes CRLF only at the end.
        Return errorMsg.ToString.Replace(ChrW(92) & "n", vbCrLf)
    End Function
#End Region
#Region "Save"
#Region "Save Audit"
    Protected Function WriteAuditData(ByRef oCmd As SqlClient.SqlCommand, ByVal dsAudit As DataSet) As Boolean
        '   *** WriteAuditData(dsAudit) ********************************************
        '       Writes audit data after commit.
        '   *** Returns true or false on success *******************************
        '       VARIABLES   dsAudit                 Data set containing Audit data since last commit
        '   ************************************************************************
        ' THE MOST IMPORTANT METHOD IN THE CODE must be perfect AND FAST
        '   recognized patterns and glitches:
        '       all known patterns, TAB and FY have had same field names between releases
        '       primary keys and user keys are known to be GUID primary keys.
        '       important patterns need to be recongized and handled automatically,
        '           like KeyValue being unicode
        '       job will be much easier when no autosizing is needed!
        Dim oRow As DataRow
        ' Writes every pending AuditData row through dbo.p_WriteAudit on oCmd's connection and
        ' transaction, many EXEC lines per round trip, then clears the table. oCmd is ByRef
        ' and may come back as a clone when the batch is prepared.
        Dim i As Integer
        Dim oKeyCol As DataColumn
        Dim oUserCol As DataColumn
        Dim sI As String
        Dim lSuccess As Boolean = True
        Dim lFirstTime As Boolean = True
        Dim mark As DateTime = Now
        ' Each row adds one line with "@" replaced by "@P<n>", so row 3 reads "EXEC
        ' dbo.p_WriteAudit @P3T,@P3C,@P3K,@P3U,@P3PV,@P3NV,@W". @W is one shared parameter
        ' holding the batch time.
        Const AuditWriteCommand As String = "EXEC dbo.p_WriteAudit @T,@C,@K,@U,@PV,@NV,"
        '       Above length 18+7+12+(3*128)+10*16=545   = batchSize 1500 batches in one fell swoop
        Dim uPrior As Object
        Dim uNew As Object
        Dim valueSizeP As Integer
        Dim valueSizeN As Integer
        Dim sizePrior As SqlDbType = SqlDbType.Variant
        Dim sizeNew As SqlDbType = SqlDbType.Variant
        Dim builder As New StringBuilder(Me.b_AuditWriteCmdBuilderCapacity)
        ' Rows per round trip come from the builder capacity. The template is 42 characters,
        ' plus 14 allowed for the row number and newline, so the default capacity gives 2048 \
        ' 56 = 36 rows.
        Dim chunkThreshold As Integer = builder.Capacity \ (AuditWriteCommand.Length + 14)
        Dim oChangeTable As DataTable
        Dim rowCount As Integer
        Dim prepareOK As Boolean = False
        ' Parameters left over from the save are removed, since the batch names its own
        ' parameters from position one.
        oCmd.Parameters.Clear()                                 ' get rid of all parameters i might have used in process
        oChangeTable = dsAudit.Tables(AuditDataTableName)
        oKeyCol = oChangeTable.Columns("KeyValue")      ' to determine best string length
        oUserCol = oChangeTable.Columns("UserKey")      ' to determine best string length
        Const maxSize As Integer = 64
        Dim keyTypeCode As System.Data.SqlDbType = Me.MapToDataType(oKeyCol)
        Dim userTypeCode As System.Data.SqlDbType = Me.MapToDataType(oUserCol)
        Dim keyMapSize As Integer = 0
        Dim userMapSize As Integer = 0
        ' GUID parameters take no size; other key and user types get 64.
        If keyTypeCode <> SqlDbType.UniqueIdentifier Then keyMapSize = maxSize
        If userTypeCode <> SqlDbType.UniqueIdentifier Then userMapSize = maxSize
        oCmd.CommandType = CommandType.Text
        i = 1
        rowCount = oChangeTable.Rows.Count
        ' Preparing is only used for more than 1000 audit rows, and the command is cloned
        ' first so the caller's command is not left prepared.
        If b_AutoPrepareEnabled AndAlso rowCount > 1000 Then
            oCmd = oCmd.Clone()
            prepareOK = True
        End If
        oCmd.CommandText = String.Empty ' clear it from any pertinent command info I placed in it
        oCmd.Parameters.Add(New SqlParameter("@W", SqlDbType.DateTime)).Value = AuditChangeWhen(dsAudit)
        For Each oRow In oChangeTable.Rows      ' add the audit rows to changes
            sI = "@P" & i.ToString    'in case of command prepare, reuse single word parameters by position number
            builder.Append(AuditWriteCommand.Replace("@", sI)).AppendLine("@W")
            uPrior = oRow("PriorValue")   ' we will adjust datatype of parm to match their longer value
            uNew = oRow("NewValue")
            valueSizeP = ValueSizeAndType(uPrior, sizePrior)
            valueSizeN = ValueSizeAndType(uNew, sizeNew)
            If sizePrior <> sizeNew Then
                If Convert.IsDBNull(uPrior) Then
                    sizePrior = sizeNew
                Else
                    sizeNew = sizePrior
                End If
            End If

            ' Parameters are created during the first batch only. Later batches reuse the same
            ' @P1..@P36 names and change only their values.
            If lFirstTime Then
                ' First time through use ADD to create holders for values later added based upon name to save index hunts
                oCmd.Parameters.AddRange({New SqlParameter(sI & "T", SqlDbType.NVarChar, 128),
                             New SqlParameter(sI & "C", SqlDbType.NVarChar, 128),
                             New SqlParameter(sI & "K", keyTypeCode, keyMapSize),
                             New SqlParameter(sI & "U", userTypeCode, userMapSize),
                             New SqlParameter(sI & "PV", SqlDbType.VarChar, 3900),
                             New SqlParameter(sI & "NV", SqlDbType.VarChar, 3900)})
            End If
            Dim tableID As String = CStr(oRow("TableID"))
            Dim colID As String = CStr(oRow("ColID"))
            'Now we can reference parms by name
            oCmd.Parameters(sI & "T").Value = tableID
            oCmd.Parameters(sI & "C").Value = colID
            oCmd.Parameters(sI & "K").Value = oRow(oKeyCol)
            oCmd.Parameters(sI & "U").Value = oRow(oUserCol)
            ' PV and NV are VarChar(3900) each. When the two sizes add up to more than 3900,
            ' the new value is cut to about 1500 characters. The prior value gets what remains
            ' of 3800 after twice the new size, capped at 380. For prior 3000 and new 2000
            ' characters, the new value becomes a 37-character note plus 1500 characters. Then
            ' 3800 - 2 x 1537 = 726, which is capped to 380, so the prior value becomes its
            ' note plus 380 characters.
            If valueSizeP + valueSizeN > 3900 Then
                Dim tooMuchStuff As Integer = 3800 - valueSizeP * 2
                uNew = SafeValueSize(uNew, 1500)
                tooMuchStuff = 3800 - ValueSize(uNew) * 2
                If tooMuchStuff > 380 Then tooMuchStuff = 380 ' so we leave a 'long binary' output in audit instead of mot
                uPrior = SafeValueSize(uPrior, tooMuchStuff)
                Trace.WriteLine(Now.ToString(Sys.TraceTimeFormat) & ": Audit Data Length; P=" & valueSizeP.ToString & "; N=" & valueSizeN.ToString &
                                " reduced to " & ValueSize(uPrior).ToString & " and " & ValueSize(uNew).ToString)
            End If
            ' Non-string values reach the VarChar parameters as text: dates with their offset,
            ' booleans as 1 or 0, GUIDs in upper case.
            If Not TypeOf uPrior Is DBNull AndAlso Not TypeOf uPrior Is String Then _
                uPrior = ColumnValueString(uPrior, String.Empty)
            If Not TypeOf uNew Is DBNull AndAlso Not TypeOf uNew Is String Then _
                uNew = ColumnValueString(uNew, String.Empty)
            oCmd.Parameters(sI & "PV").Value = uPrior
            oCmd.Parameters(sI & "NV").Value = uNew
            i += 1
            If i > chunkThreshold Then
                If lFirstTime Then
                    oCmd.CommandText = builder.ToString
                    ' Before the first full batch, any asynchronous commands still pending on
                    ' the connection are completed, and only then is the command prepared.
                    lSuccess = ExecuteSQLCommand(oCmd, ExecuteCommandFlags.FinalAsynch) And lSuccess
                    If (prepareOK) Then oCmd.Prepare()
                    lFirstTime = False
                End If
                i = 1
                lSuccess = lSuccess AndAlso ExecuteSQLCommand(oCmd, ExecuteCommandFlags.UseAsynch)
                If Not lSuccess Then Exit For
                builder.Length = 0
            End If
        Next oRow
        ' The last short batch runs with only its own lines in the text.
        If i > 1 Then ' not a full batch left, use it anyway
            oCmd.CommandText = builder.ToString      ' use the built command text
            Dim remainingItems As Integer = (i - 1) * 7
            While oCmd.Parameters.Count > remainingItems
                oCmd.Parameters.RemoveAt(remainingItems)
            End While
            lSuccess = lSuccess AndAlso ExecuteSQLCommand(oCmd, ExecuteCommandFlags.UseAsynch)
            oCmd.CommandText = String.Empty
            oCmd.Parameters.Clear()
            i = 1
        End If
        ' Completes the last asynchronous batch so its outcome counts in the return value
        ' before the caller commits.
        lSuccess = ExecuteSQLCommand(oCmd, ExecuteCommandFlags.FinalAsynch) And lSuccess
        oChangeTable.Rows.Clear()
        If DALTraceLevel <> TraceLevel.None Then
            Dim milliseconds As Double = Now.Subtract(mark).TotalMilliseconds
            Dim eachMS As Double = 0
            If rowCount > 0 Then eachMS = milliseconds / rowCount
            Trace.WriteLine(String.Format("{0}: {1} WriteAuditData[ms={3},R={4},ms/r={5:F1}]={6}, {2} ", Now.ToString(Sys.TraceTimeFormat), Me.DSNBaseName, String.Empty, milliseconds, rowCount, eachMS, lSuccess))
        End If
        Return lSuccess
    End Function
#End Region
    '   *** CopyValuesToCommandParams
    '   Used by ApplyCmdToRows AND the simple updaters to move VALUES to the oCmd.Parameters() array
    '   ApplyCmdToRows does not use the audit log. If you want to apply updates to all rows in
    '       a table AND audit the trail of changes, you can use the other call interface to this
    '       method - An ArrayList passed by reference that collects the audit logs until you pick
    '       them up on the other side with a call to AddToAudit with only two paremeteers.
    Public Sub CopyCommandParameterValues(fromCmd As SqlCommand, toCmd As SqlCommand)
        ' Every parameter name in fromCmd must exist in toCmd; only values are copied.
        For Each parmFrom As SqlParameter In fromCmd.Parameters
            toCmd.Parameters(parmFrom.ParameterName).Value = parmFrom.Value
        Next
    End Sub
    Public Sub MoveCommandParameters(fromCmd As SqlCommand, toCmd As SqlCommand)
        For i As Integer = 0 To fromCmd.Parameters.Count - 1
            ' Index 0 each time, since removal shifts the rest down; a parameter must leave
            ' one collection before it can join another.
            Dim parmFrom As SqlParameter = fromCmd.Parameters(0) ' always use first one
            fromCmd.Parameters.RemoveAt(0)                        ' remove it from the source collection
            toCmd.Parameters.Add(parmFrom)
        Next
    End Sub
    ''' <summary>
    ''' Size estimate in characters or bytes, used only to decide audit truncation.
    ''' </summary>
    Public Function ValueSize(ByVal theValue As Object) As Integer
        Dim valueSQLTypeDiscard As SqlDbType
        Return ValueSizeAndType(theValue, valueSQLTypeDiscard)
    End Function
    ''' <summary>
    ''' Sizes are rough estimates: strings and byte arrays by length, GUIDs 40, decimals 30.
    ''' DBNull returns 4 and leaves sqlType unchanged. Long, Double and other types throw.
    ''' </summary>
    Protected Shared Function ValueSizeAndType(ByVal theValue As Object, ByRef sqlType As SqlDbType) As Integer
        If TypeOf theValue Is String Then
            sqlType = SqlDbType.VarChar
            Return CType(theValue, String).Length
        ElseIf TypeOf theValue Is Integer Then
            sqlType = SqlDbType.Int
            Return 4
        ElseIf TypeOf theValue Is Single Then
            sqlType = SqlDbType.Float
            Return 8
        ElseIf TypeOf theValue Is Guid Then
            sqlType = SqlDbType.UniqueIdentifier
            Return 10 * 4
        ElseIf TypeOf theValue Is Date Then
            sqlType = SqlDbType.DateTime
            Return 8
        ElseIf TypeOf theValue Is Boolean Then
            sqlType = SqlDbType.Bit
            Return 1
        ElseIf TypeOf theValue Is Byte() Then
            sqlType = SqlDbType.Variant
            Return CType(theValue, Byte()).Length
        ElseIf theValue.GetType Is GetType(Object) Then
            sqlType = SqlDbType.Variant
            Return 16
        ElseIf TypeOf theValue Is DBNull Then
            Return 4       ' we only care NULL is at least the length of an INT
        ElseIf TypeOf theValue Is Short Then
            sqlType = SqlDbType.SmallInt
            Return 2
        ElseIf TypeOf theValue Is Byte Then
            sqlType = SqlDbType.TinyInt
            Return 1
        ElseIf TypeOf theValue Is Decimal Then
            sqlType = SqlDbType.Decimal
            Return 3 * 10
        Else
            Throw New ApplicationException("Unsupported type in ValueSize:" & theValue.GetType.Name)
        End If
    End Function
    ''' <summary>
    ''' Always returns a String. Byte arrays over maxLen become "(long binary: N)". Strings are
    ''' trimmed and cut only when more than 80 characters over maxLen, so with maxLen 1500 a
    ''' 1580-character value stays whole but 1581 is cut to 1500 plus a note.
    ''' </summary>
    Private Function SafeValueSize(ByVal uValue As Object, ByVal maxLen As Integer) As String
        Dim rValue As String = String.Empty
        If TypeOf uValue Is Byte() Then
            If CType(uValue, Byte()).Length > maxLen Then
                rValue = String.Format("(long binary: {0})", CType(uValue, Byte()).Length)
            Else
                rValue = Strings.ByteArrayToString(CType(uValue, Byte()))
            End If
        ElseIf TypeOf uValue Is String Then
            rValue = CStr(uValue)
            rValue = rValue.Trim
            ' allow a bit extra before we butcher a string for the audit log
            If rValue.Length > (maxLen + 80) Then rValue = "[Too long; truncated last " & (rValue.Length - maxLen).ToString & " bytes]:" & rValue.Substring(0, maxLen)
        End If
        Return rValue
    End Function
#Region "UPDATE ROW  in PLACE"
    '   Saves the changed rows of a table to the table name passed as sqlName.
    '       Designed for small tables with no frills which are non-volatile and require no messaging
    Public Function SaveSimpleTable(fromTable As DataTable, sqlName As String) As SaveResult
        Return SaveSimpleTable(fromTable, sqlName, False)
    End Function
    Public Function SaveSimpleTable(fromTable As DataTable, sqlName As String, refreshTS As Boolean) As SaveResult
        Return SaveSimpleTable(fromTable, sqlName, refreshTS, False)
    End Function
    ''' <summary>
    ''' Returns Updated whenever nothing failed, including when rows were only inserted or
    ''' nothing changed. refreshTS is dropped when the table has no UpdateTS column.
    ''' </summary>
    Public Function SaveSimpleTable(fromTable As DataTable, sqlName As String, refreshTS As Boolean, useExclusiveMode As Boolean) As SaveResult
        Dim success As Boolean = True
        Dim sourceTable As String = sqlName
        Dim tsCol As DataColumn = Nothing
        Try
            If fromTable.Columns.Contains(TimeStampColName) Then
                tsCol = fromTable.Columns(TimeStampColName)
            Else
                ' make refresh option match case of valid timeStamp col in table
                refreshTS = False
            End If
            ' GetChanges hands over a copy with no DataSet, so the ownership check in
            ' SaveChangedRows passes. fromTable.AcceptChanges runs only after every phase
            ' succeeds.
            success = success AndAlso SaveChangedRows(Nothing, fromTable.GetChanges, fromTable.DataSet,
                                                      sourceTable, tsCol, refreshTS, useExclusiveMode)
            If success Then fromTable.AcceptChanges()
        Catch ex As Exception
            success = False
            ' With Nothing this only clears pending audit rows and exclusive mode;
            ' SaveChangedRows has already rolled back its transaction.
            RollbackTransaction(Nothing, fromTable.DataSet)
            ' An earlier SQL message is kept in preference to the exception text.
            If Me.LastSqlResult = "" Then
                b_LastSQLResult = ex.Message
                If ex.InnerException IsNot Nothing Then b_LastSQLResult &= ": " + ex.InnerException.Message
            End If
        End Try
        Return If(Not success, SaveResult.Failed, SaveResult.Updated)
    End Function
    '   *** SharedSQLClasses.(oCmd, fromTable, ByRef SaveMessages, uDefinedTableName, ByRef LastTableError)
    '   <<<< THIS METHOD SHOULD REPLACE UPDATES IN PLACE ON TABLES!>>>>>
    '       I use this because (ApplyTransaction) isn't returning the updated
    '       row correctly yet
    '   Saves the changed rows from a single table,
    '       VARIABLES   fromTable           Table with changes
    '                   ByRefSaveMessages   list of failures from table updater
    '       RETURNS     false if fatal error
    Public Function SaveChangedRows(oCmd As SqlClient.SqlCommand, forTable As DataTable,
            fromDS As DataSet, toSqlTableName As String,
            Optional tsCol As DataColumn = Nothing, Optional refreshTS As Boolean = False,
                                    Optional useExclusiveUpdateMode As Boolean = False) As Boolean
        ' Saves one table's deletes, then its updates, then its inserts, all in one
        ' transaction. Audit rows go into fromDS when auditing is on. Finally commits, writing
        ' the audit rows, only when this call started the transaction. forTable must belong to
        ' fromDS, or to no dataset at all, as a GetChanges copy does. Any exception rolls back
        ' and is rethrown as ApplicationException.
        Dim changeTable As DataTable
        Dim i As Integer
        Dim oRow As DataRow
        Dim uKeyValue As Object = Nothing
        Dim uPrior As Object = Nothing
        Dim lAudit As Boolean = False
        Dim lChanged As Boolean
        Dim c, u, d As Integer
        Dim uRowKey As Object
        Dim oCol As DataColumn
        Dim sWhereClause As String = String.Empty
        Dim sReRead As String = String.Empty
        Dim lSuccess As Boolean = True
        Dim oConnectionFlags As ConnectionFlags = Nothing

        If forTable Is Nothing Then Return True
        If forTable.DataSet IsNot Nothing Then
            If forTable.DataSet IsNot fromDS Then
                Throw New ApplicationException("Table not from specified dataset")
            End If
        End If
        b_LastSQLResult = ""
        Dim sTableName As String = forTable.TableName
        If DALTraceLevel <> TraceLevel.None Then
            Trace.WriteLine(Now.ToString(Sys.TraceTimeFormat) & ": " & Me.DSNBaseName & " SaveChangedRows, for=" & sTableName)
        End If
        Dim builder As New StringBuilder(2500) ' buffer our assignment values until we go to the database with them
        Dim mark As DateTime = Now
        ' Exclusive mode set by ExclusiveUpdateTransaction overrides the argument for this
        ' call.
        If Not useExclusiveUpdateMode AndAlso ExclusiveUpdateMode Then useExclusiveUpdateMode = True
        If oCmd Is Nothing Then
            oCmd = NewCommand()
        ElseIf b_AutoPrepareEnabled Then
            ' With auto-prepare on, the caller's command is cloned so preparing here leaves
            ' the original unprepared.
            oCmd = oCmd.Clone
        End If
        oCmd.CommandType = CommandType.Text
        i = 1
        oCmd.Parameters.Clear()
        '   WHERE CLAUSE is normally keyvalue obtained from datarow, unless deleting
        '   a dependant table (such as a lookup table in an FK) i which case it will
        '   be set to the value of the FK to delete all dependants when the parent goes.
        For Each oCol In forTable.PrimaryKey
            ' A compound key gives "[A] = @P_PKV1 AND [B] = @P_PKV2". Each parameter's
            ' SourceColumn lets CopyValuesToCommandParams fill it from the row.
            sWhereClause &= IIf(sWhereClause.Length > 0, " AND ", String.Empty) & "[" & oCol.ColumnName & "] = @P_PKV" & i.ToString
            AddParameterToCmd(oCmd, "@P_PKV" & i.ToString, MapToDataType(oCol), oCol.ColumnName)
            i += 1
        Next
        If refreshTS Then
            If tsCol Is Nothing Then
                Throw New ApplicationException("Resfresh TS option requires a TS column!")
            End If
            ' Selecting the timestamp straight after the UPDATE returns the new row version in
            ' the same round trip.
            sReRead = vbCrLf & "SELECT [" & tsCol.ColumnName & "] FROM " &
                Me.QualifiedObjectName(toSqlTableName) & " WHERE " & sWhereClause
        End If

        If AuditLog <> AuditLogState.Disabled Then
            ' Fills uKeyValue with the audit table ID and uPrior with the audit user key, and
            ' both are passed on in those roles below. Throws here if the table cannot be
            ' audited.
            SetupAuditForTable(forTable, fromDS, toSqlTableName, uKeyValue, uPrior)
            lAudit = AuditLog <> AuditLogState.Disabled
        End If
        Try
            changeTable = forTable.GetChanges(DataRowState.Deleted)
            If changeTable IsNot Nothing Then
                ' All three phases share this transaction, and the flags from each call are
                ' combined so Finally knows whether to commit and close.
                oConnectionFlags = OpenCommandConnection(oCmd, oConnectionFlags, True)
                oCmd.CommandText = "DELETE FROM " & QualifiedObjectName(toSqlTableName) &
                    " WHERE " & sWhereClause
                d = changeTable.Rows.Count
                Dim cloneCmd As SqlCommand = Nothing
                ' The unprepared clone is kept and swapped back afterwards, so the update
                ' phase does not run a prepared DELETE.
                If (b_AutoPrepareEnabled AndAlso d > PrepareCommandCountThreshold) Then
                    cloneCmd = oCmd.Clone
                    oCmd.Prepare()
                End If
                For Each oRow In changeTable.Rows
                    CopyValuesToCommandParams(oCmd, oRow)
                    ' ReturnRowCount puts the affected-row count into i. A deletion audit row
                    ' is written only when something was actually deleted; deleted rows supply
                    ' their key from the Original version.
                    lSuccess = lSuccess AndAlso ExecuteSQLCommand(oCmd, ExecuteCommandFlags.ReturnRowCount, i)
                    If Not lSuccess Then Exit For
                    If i > 0 AndAlso lAudit Then
                        uRowKey = oRow(forTable.PrimaryKey(0).ColumnName, DataRowVersion.Original)
                        AddToAudit(fromDS, uKeyValue, forTable.PrimaryKey(0).ColumnName, uRowKey, uPrior, uRowKey, Convert.DBNull)
                    End If
                Next
                If cloneCmd IsNot Nothing Then oCmd = cloneCmd
            End If
            changeTable = forTable.GetChanges(DataRowState.Modified)
            If changeTable IsNot Nothing Then
                oConnectionFlags = OpenCommandConnection(oCmd, oConnectionFlags, True)
                If tsCol Is Nothing Then
                    ' force using the timestamp if we can
                    For Each testCol As DataColumn In forTable.Columns
                        ' When no timestamp column is given, the first read-only byte array
                        ' column whose name ends in "ts" is used for the concurrency check.
                        If testCol.DataType Is GetType(Byte()) AndAlso testCol.ReadOnly AndAlso testCol.ColumnName.ToLower.EndsWith("ts") Then
                            ' seen in places where concurency isn't working
                            tsCol = testCol
                            Exit For
                        End If
                    Next
                End If
                GenericUpdateCommand(oCmd, False, toSqlTableName, sWhereClause)
                builder.Length = 0
                ' exclusive update mode timestamp fix
                builder.Append(oCmd.CommandText)
                ' A null timestamp on a row turns the concurrency check off for that row only.
                If tsCol IsNot Nothing AndAlso Not useExclusiveUpdateMode Then
                    oCmd.Parameters.Add("@P_TSV", SqlDbType.Timestamp)
                    ' the ability to 'unlock' the timestamp comparison
                    builder.AppendFormat(" and ([{0}] = @P_TSV or @P_TSV is NULL) ", tsCol.ColumnName)

                End If
                ' Parameters added after this point belong to one row. They are removed after
                ' each row, so only the key and timestamp parameters persist.
                Dim parmPosition As Integer = oCmd.Parameters.Count
                u = changeTable.Rows.Count
                Dim oCmdText As String = builder.ToString
                For Each oRow In changeTable.Rows
                    uRowKey = oRow(forTable.PrimaryKey(0).ColumnName)
                    CopyValuesToCommandParams(oCmd, oRow)
                    If tsCol IsNot Nothing AndAlso Not useExclusiveUpdateMode Then
                        oCmd.Parameters("@P_TSV").Value = oRow.Item(tsCol.ColumnName)
                    End If
                    '   OK, now set the changed values in the table
                    i = 1
                    For Each oCol In changeTable.Columns
                        If Not oCol.ReadOnly AndAlso
                                ColumnValueHasChanged(oRow, oCol, lChanged) Then
                            ' Each changed column goes in ahead of the marker. Two changed
                            ' columns give "SET [Name] = @P1,[Qty] = @P2,$=@", which becomes
                            ' "SET [Name] = @P1,[Qty] = @P2" once the marker is removed.
                            builder.Replace("$=@", "[" & oCol.ColumnName & "] = @P" & i.ToString & ",$=@")
                            oCmd.Parameters.Add("@P" & i.ToString, MapToDataType(oCol))
                            ' lChanged holds whether the new value is null, so a cleared cell
                            ' is sent as DBNull.
                            If lChanged Then
                                oCmd.Parameters("@P" & i.ToString).Value = Convert.DBNull
                            Else
                                oCmd.Parameters("@P" & i.ToString).Value = oRow(oCol)
                            End If
                            If lAudit AndAlso oCol.DataType IsNot GetType(Byte()) Then AddToAudit(fromDS, uKeyValue, oCol.ColumnName, uRowKey, uPrior, oRow(oCol, DataRowVersion.Original), oRow(oCol))
                            i += 1
                        End If
                    Next oCol
                    ' A row with no changed writable column sends no statement and gets no
                    ' audit rows.
                    If oCmd.Parameters.Count <> parmPosition Then
                        'if we didn't add a comma at the end, run the command. This happens before
                        'any subsequent insert command to get the new ID.
                        builder.Replace(",$=@", "")
                        oCmd.CommandText = builder.ToString
                        If refreshTS AndAlso tsCol IsNot Nothing Then
                            Dim refreshedTS As Object = Nothing
                            oCmd.CommandText &= vbCrLf & "IF @@ROWCOUNT > 0" & sReRead
                            ' With refreshTS the update runs synchronously as a scalar, so the
                            ' new timestamp comes back in the same round trip. An update that
                            ' matched no row selects nothing and so raises a conflict.
                            lSuccess = lSuccess AndAlso ExecuteSQLCommand(oCmd, ExecuteCommandFlags.Scalar Or ExecuteCommandFlags.CheckForUpdateConflict, refreshedTS)
                            If lSuccess Then
                                SetROColumn(oRow, tsCol.ColumnName, refreshedTS)
                                ' so tsp is updated in master and stays in sync with the TS - so forTable.Rows.Find(uRowKey) does not incorrectly return a null
                                Dim oMasterRow As DataRow = fromDS.Tables(oRow.Table.TableName).Rows.Find(uRowKey)
                                If oMasterRow IsNot Nothing Then SetROColumn(oMasterRow, tsCol.ColumnName, refreshedTS)
                            End If
                        Else
                            ' Without refreshTS the update may run asynchronously; a zero-row
                            ' result still raises a conflict when the call is completed.
                            lSuccess = lSuccess AndAlso ExecuteSQLCommand(oCmd, ExecuteCommandFlags.CheckForUpdateConflict Or ExecuteCommandFlags.UseAsynch)
                        End If
                        For i = oCmd.Parameters.Count - 1 To parmPosition Step -1
                            oCmd.Parameters.RemoveAt(i)
                        Next
                        oCmd.CommandText = oCmdText
                        builder.Length = 0
                        builder.Append(oCmdText)
                    End If
                    If Not lSuccess Then Exit For
                Next oRow
                ' Completes pending updates so their conflicts surface before the insert phase
                ' starts.
                lSuccess = ExecuteSQLCommand(oCmd, ExecuteCommandFlags.FinalAsynch Or ExecuteCommandFlags.CheckForUpdateConflict) And lSuccess
            End If
            changeTable = forTable.GetChanges(DataRowState.Added)
            If changeTable IsNot Nothing Then
                Dim uResult As Object = Nothing
                Dim oAuditCol As DataColumn = Nothing
                Dim lAuditFound As Boolean
                Dim sideCollection As ArrayList = Nothing ' audit rows collected until the new keys are known
                If lAudit Then
                    ' Audit rows for inserts wait in sideCollection until the real key is
                    ' known.
                    sideCollection = New ArrayList(changeTable.Rows.Count * changeTable.Columns.Count)
                End If
                oConnectionFlags = OpenCommandConnection(oCmd, oConnectionFlags, True)
                oCmd.Parameters.Clear()
                GenericUpdateCommand(oCmd, True, toSqlTableName, String.Empty)
                builder.Length = 0
                builder.Append(oCmd.CommandText)
                ' An identity key turns refreshTS off for inserts, because the new key comes
                ' back from SCOPE_IDENTITY instead.
                For Each oCol In forTable.PrimaryKey     ' find an integer column, if there is one
                    If oCol.AutoIncrement Then
                        lAuditFound = True
                        refreshTS = False
                        oAuditCol = oCol
                        Exit For                        ' if we find one, we're thru
                    End If                              ' which will receive created audit ID value
                Next oCol
                Dim exeFlags As ExecuteCommandFlags = ExecuteCommandFlags.None
                ' Several rows can share a batch only when no per-row result is needed; an
                ' identity key or refreshTS forces one row per statement.
                Dim doPrepare As Boolean = changeTable.Rows.Count > 1
                If lAuditFound Then
                    builder.Append(vbCrLf & "SELECT SCOPE_IDENTITY()")
                    exeFlags = ExecuteCommandFlags.Scalar
                    doPrepare = False
                ElseIf refreshTS Then
                    exeFlags = ExecuteCommandFlags.Scalar
                    doPrepare = False
                    builder.Append(sReRead)
                    If forTable.PrimaryKey.Length <> 1 Then
                        Throw New ApplicationException("RefreshTS option for new rows only supports tables with single part PK")
                    End If
                ElseIf changeTable.Rows.Count > 1 Then
                    exeFlags = ExecuteCommandFlags.UseAsynch
                End If

                ' Insert parameters are numbered from 100, so row r of a batch uses @P(100r)
                ' onward; row 2 uses @P200, @P201 and so on.
                i = 100                         'parameter number for row count starts at 100; row 100
                Dim lPrepareNeeded As Boolean = changeTable.Rows.Count > Me.PrepareCommandCountThreshold
                For Each oCol In changeTable.Columns  ' for each column,
                    ' Read-only, timestamp and identity columns are left for the server to
                    ' fill.
                    If Not oCol.ReadOnly AndAlso oCol IsNot tsCol AndAlso Not oCol.AutoIncrement Then
                        builder.Replace("$$$", "[" & oCol.ColumnName & "],$$$")  'name the column, & make space for more
                        builder.Replace("@@@", "@P" & i.ToString & ",@@@")       ' add parm name to comma separated list of values
                        ' refreshTS reads the row back by key, so the SELECT's @P_PKV1 is
                        ' renamed to the key's own insert parameter.
                        If refreshTS AndAlso forTable.PrimaryKey(0).ColumnName = oCol.ColumnName Then
                            builder.Replace("@P_PKV1", "@P" & i.ToString)
                        End If
                        Dim p As SqlParameter = oCmd.Parameters.Add("@P" & i.ToString, MapToDataType(oCol)) 'add a parameter for this column
                        '   and fix the paramter to use for the value filling
                        If lPrepareNeeded Then
                            ' A prepared command needs fixed parameter sizes, so sizes are
                            ' estimated from the rows being inserted; VarBinary is set to 255.
                            If p.SqlDbType = SqlDbType.VarBinary Then
                                p.Size = 255
                                Trace.WriteLine(String.Format("{0}: {1} SaveChangedRows has estimated size for {2}.{3} at 255 ", Now.ToString(Sys.TraceTimeFormat), Me.DSNBaseName, sTableName, oCol.ColumnName))
                            ElseIf p.SqlDbType = SqlDbType.VarChar Then
                                ' VarChar gets the longest value plus one, and never less than
                                ' 65; a longest value of 120 characters gives Size 121.
                                Dim largestStringSize As Decimal = 64
                                Dim allRows() As DataRow = changeTable.Select(String.Format("LEN( {0} ) > {1}", oCol.ColumnName, largestStringSize), String.Empty)
                                For Each findBig As DataRow In allRows
                                    If Not findBig.IsNull(oCol) Then
                                        Dim evalString As String = CStr(findBig(oCol))
                                        If evalString.Length > largestStringSize Then largestStringSize = evalString.Length
                                        evalString = Nothing
                                    End If
                                Next
                                p.Size = CInt(largestStringSize + 1)
                            ElseIf p.SqlDbType = SqlDbType.Decimal Then
                                Dim defaultPrecision As Integer = 4 ' default for strong typed gnerated tables
                                Dim assumedPrecision As Integer = 19 ' default for strong generic tables
                                Dim assumedscale As Integer = 0
                                ' Precision and scale come from the column's MIN and MAX,
                                ' starting at scale 4 and precision 19. For MIN 0.5 and MAX
                                ' 12345.678 neither limit is exceeded, so the scale stays 4,
                                ' the precision becomes 19 + 4 = 23, and the parameter is
                                ' decimal(23,4).
                                For Each x As Decimal In New Decimal() {CDec(ComputeInTable(changeTable, String.Format("MIN({0})", oCol.ColumnName), String.Empty)),
                                                          CDec(ComputeInTable(changeTable, String.Format("MAX({0})", oCol.ColumnName), String.Empty))}
                                    Dim sx As New SqlTypes.SqlDecimal(x)
                                    If sx.Precision > assumedPrecision OrElse
                                        sx.Scale > defaultPrecision And sx.Precision > (assumedPrecision - (sx.Scale - defaultPrecision)) Then
                                        assumedPrecision = sx.Precision
                                        assumedscale = sx.Scale
                                    End If
                                    If sx.Scale > defaultPrecision Then defaultPrecision = sx.Scale
                                Next
                                If defaultPrecision > assumedscale Then assumedPrecision += (defaultPrecision - assumedscale)
                                p.Precision = CType(assumedPrecision, Byte)
                                p.Scale = CType(defaultPrecision, Byte)
                            End If
                        End If
                        i += 1
                    End If
                Next oCol ' adding parms
                ' Above 99 insertable columns the numbers would run into the next row's range,
                ' so batching is turned off.
                If doPrepare AndAlso i > 199 Then doPrepare = False ' make sure we haven't just made too many parameters
                builder.Replace(",$$$", String.Empty)
                builder.Replace(",@@@", String.Empty)
                Dim insertCmdTemplate As String = builder.ToString
                oCmd.CommandText = insertCmdTemplate
                Dim OriginalSingleCommand As SqlCommand = oCmd.Clone             ' to make batches from
                'Now take our master insert command and build another batch containing
                '   up to 9 new rows.
                Dim batchSize As Integer = If(doPrepare, 9, 1)
                c = changeTable.Rows.Count
                ' Batches hold 9 rows, or fewer when the table has fewer. 23 rows run as 9, 9
                ' and then a rebuilt batch of 5.
                If batchSize = 9 Then
                    If batchSize > c Then batchSize = c
                    MakeCommandBatch(oCmd, OriginalSingleCommand, batchSize, insertCmdTemplate, lPrepareNeeded)
                End If
                If b_AutoPrepareEnabled AndAlso (c / batchSize > Me.PrepareCommandCountThreshold) Then oCmd.Prepare()
                Dim cc As Integer = 0
                Dim irow As Integer = 0
                oRow = Nothing
                uRowKey = 0
                Do While cc < c
                    For rowInBatch As Integer = 1 To batchSize
                        oRow = changeTable.Rows(irow)
                        '   Start set(ting values) of Parameters - iterate thru possible values
                        '       First, set all the commands param values from td data row
                        i = 100 * rowInBatch             ' allow up to 99 changed columns per table
                        ' Only the first key column is used to tag audit rows.
                        uRowKey = oRow(forTable.PrimaryKey(0).ColumnName)
                        For Each oCol In changeTable.Columns
                            If Not oCol.ReadOnly AndAlso oCol IsNot tsCol AndAlso Not oCol.AutoIncrement Then
                                oCmd.Parameters("@P" & i.ToString).Value = oRow(oCol)
                                If lAudit AndAlso Not Convert.IsDBNull(oRow(oCol)) AndAlso oCol.DataType IsNot GetType(Byte()) Then
                                    AddToAudit(sideCollection, fromDS, uKeyValue, oCol.ColumnName, uRowKey, uPrior, Convert.DBNull, oRow(oCol))
                                End If
                                i += 1
                            End If
                        Next oCol
                        irow += 1
                    Next rowInBatch ' REKEY SAME COMMAND WITH NEW VALUES
                    lSuccess = lSuccess AndAlso ExecuteSQLCommand(oCmd, exeFlags, uResult)
                    If Not lSuccess Then Exit Do
                    If lAuditFound Then
                        ' change current row to DEFAULT value for correct db ID
                        Dim oOldRow As DataRow
                        Dim uTestUpdateRow As Object = oRow(oAuditCol.ColumnName)
                        oRow.Table.Columns(oAuditCol.ColumnName).ReadOnly = False
                        ' The server identity replaces the temporary negative key in the copy
                        ' and in the fromDS row still holding that key; ReadOnly on the fromDS
                        ' column is lifted just for the write.
                        oRow(oAuditCol.ColumnName) = uResult
                        oOldRow = fromDS.Tables(oRow.Table.TableName).Rows.Find(uTestUpdateRow)
                        If oOldRow IsNot Nothing Then
                            Dim isRoColumn As Boolean = fromDS.Tables(oRow.Table.TableName).Columns(oAuditCol.ColumnName).ReadOnly
                            If isRoColumn Then fromDS.Tables(oRow.Table.TableName).Columns(oAuditCol.ColumnName).ReadOnly = False
                            oOldRow(oAuditCol.ColumnName) = uResult
                            If isRoColumn Then fromDS.Tables(oRow.Table.TableName).Columns(oAuditCol.ColumnName).ReadOnly = True
                        End If
                        If IsNumeric(uResult) Then
                            ' Only a numeric identity is kept for LastSqlIdentity.
                            b_LastIdentity = CInt(uResult)
                        End If
                    ElseIf lSuccess AndAlso refreshTS Then
                        SetROColumn(oRow, tsCol.ColumnName, uResult)
                        ' so tsp is updated in master and stays in sync with the TS -
                        '   so forTable.Rows.Find(uRowKey) does not incorrectly return a null
                        Dim oMasterRow As DataRow = fromDS.Tables(oRow.Table.TableName).Rows.Find(uRowKey)
                        If oMasterRow IsNot Nothing Then
                            SetROColumn(oMasterRow, tsCol.ColumnName, uResult)
                        End If
                        uResult = uRowKey ' so audit works as expected
                    Else
                        ' A batch of several rows has no single key, so its audit rows keep
                        ' the key each was collected with.
                        If (batchSize > 1) Then uRowKey = Nothing
                        uResult = uRowKey
                    End If
                    If lAudit Then
                        AddToAudit(sideCollection, fromDS, uResult)
                    End If
                    cc += batchSize
                    ' When fewer rows remain than a full batch, pending calls are completed
                    ' and a smaller batch is built for the rest.
                    If cc + batchSize > c Then
                        batchSize = c - cc
                        If batchSize > 0 Then
                            lSuccess = ExecuteSQLCommand(oCmd, ExecuteCommandFlags.FinalAsynch) And lSuccess
                            MakeCommandBatch(oCmd, OriginalSingleCommand, batchSize, insertCmdTemplate, lPrepareNeeded)
                        End If
                    End If
                Loop
                lSuccess = ExecuteSQLCommand(oCmd, ExecuteCommandFlags.FinalAsynch) And lSuccess
            End If
        Catch ex As Exception
            If oCmd.Transaction IsNot Nothing Then oCmd.Transaction.Rollback()
            Throw New ApplicationException("Error while updating database", ex) ' throw exception to calling module
        Finally
            If oCmd.Connection.State = ConnectionState.Open Then
                ' Commits, writing audit rows with it, only when this call began the
                ' transaction; a transaction the caller already held is left open.
                If ((oConnectionFlags And ConnectionFlags.TransNow) = ConnectionFlags.TransNow AndAlso
                                            oCmd.Transaction IsNot Nothing) Then lSuccess = lSuccess AndAlso CommitTransaction(oCmd, fromDS)
                ' The connection is closed only when this call opened it.
                If (oConnectionFlags And ConnectionFlags.OpenedNow) = ConnectionFlags.OpenedNow Then
                    oCmd.Connection.Close()
                End If
            End If
            If DALTraceLevel <> TraceLevel.None Then
                Dim milliseconds As Double = Now.Subtract(mark).TotalMilliseconds
                Dim eachMS As Double = 0
                Dim totRows As Integer = c + d + u
                If totRows > 0 Then eachMS = milliseconds / totRows
                Trace.WriteLine(String.Format("{0}: {1} SaveChangedRows[ms={3},I={7},U={8},D={9},T={4},ms/r={5:F1}]={6}, tbl={2} ", Now.ToString(Sys.TraceTimeFormat), Me.DSNBaseName, sTableName, milliseconds, totRows, eachMS, lSuccess, c, u, d))
            End If
        End Try
        Return lSuccess
    End Function
    Protected Sub MakeCommandBatch(ByRef oCmd As SqlCommand, OriginalCommand As SqlCommand, InsertBatchSize As Integer, SingleCommandTemplate As String, prepareForPrepare As Boolean)
        ' build the insert command batch for multiple inserts.
        Dim builder As New StringBuilder(SingleCommandTemplate, SingleCommandTemplate.Length * InsertBatchSize)
        ' A command that already carries parameters for more rows is rebuilt from a clone of
        ' the single-row original.
        If oCmd.Parameters.Count > OriginalCommand.Parameters.Count Then oCmd = OriginalCommand.Clone
        With oCmd   ' Now clone the original command parameter to the new command (in bulk)
            Dim i, irow As Integer
            For irow = 2 To InsertBatchSize
                For i = 100 To 99 + OriginalCommand.Parameters.Count
                    Dim originalParameter As SqlParameter = .Parameters(String.Format("@P{0}", i))
                    Dim newParameter As SqlParameter = .Parameters.Add(String.Format("@P{0}", i + (irow - 1) * 100), originalParameter.SqlDbType)
                    newParameter.Size = originalParameter.Size
                    If prepareForPrepare Then
                        newParameter.Precision = originalParameter.Precision
                        newParameter.Scale = originalParameter.Scale
                    End If
                Next i
                builder.AppendLine(SingleCommandTemplate.Replace("@P1", "@P" & irow.ToString))
            Next irow
        End With
        oCmd.CommandText = builder.ToString
    End Sub
    '   *** SharedSQLClasses.ApplyCmdToRows(oCMD, keytable, ByRef fromDS, bApplyAudit*True, bPrepareCommand*True, DefinedTableName, bLIdentValue*False)
    '       Takes a passed command and applies it to all rows in oTable (or oData), optionally inserting,
    '       updating or deleting as they go.  The *command* must be set correctly
    '   --> for all the tables.  Command does not update Parent row, so it is NOT AS POWERFUL
    '       as the general update in place save routine, but it is good at deleting a series of child
    '       rows that are not followed as dependant by the table.
    '   RETURNS         true if success
    Public Function ApplyCmdToRows(ByVal oCmd As SqlClient.SqlCommand,
        ByVal ForTable As DataTable, ByVal FromDS As DataSet,
        ByVal sSqlTableName As String,
        Optional ByVal xFlags As ExecuteCommandFlags = ExecuteCommandFlags.ApplyAudit,
        Optional ByVal lIdentValue As Boolean = False) As Boolean
        ' Runs oCmd once per row, filling parameters by SourceColumn. The command text must
        ' already suit every row in the table, since nothing here builds SQL. Deleted rows
        ' supply Original values, and with auditing they get a deletion audit row when the
        ' result is above zero.
        Dim oRow As DataRow
        Dim uPKValue As Object = Nothing
        Dim uAuditUserKey As Object = Nothing
        Dim auditCollection As ArrayList = Nothing
        Dim lAuditCollection As Boolean = False
        Dim uRowKey As Object
        Dim uResultValue As Object = Nothing
        Dim lSuccess As Boolean = True
        Dim oConnectionFlags As ConnectionFlags = Nothing
        Dim sMark As DateTime = Now
        Dim iRowCount As Integer = 0
        Dim xFlagsUsed As ExecuteCommandFlags

        ' simple case. We trust the programmer has enabled the transaction
        If ForTable Is Nothing Then Return True
        If ForTable.DataSet IsNot Nothing Then
            If FromDS IsNot ForTable.DataSet Then
                Throw New ApplicationException("Table not from specified dataset")
            End If
        End If
        If oCmd Is Nothing Then
            Throw New ArgumentException("SQL Command parameter is required.")
        End If
        If DALTraceLevel <> TraceLevel.None Then
            Trace.WriteLine(Now.ToString(Sys.TraceTimeFormat) & ": " & Me.DSNBaseName & " ApplyCmdToRows, for=" & ForTable.TableName)
        End If
        b_LastSQLResult = ""
        iRowCount = ForTable.Rows.Count
        ' Prepare requires auto-prepare on, more than 8 rows, a text command, a size on every
        ' VarChar and a precision on every Decimal, since prepared commands need fixed sizes.
        Dim lPrepareCommand As Boolean = b_AutoPrepareEnabled AndAlso
            iRowCount > 8 AndAlso oCmd.CommandType = CommandType.Text
        If lPrepareCommand Then
            Dim p As SqlParameter
            For Each p In oCmd.Parameters
                If (p.Size <= 0 AndAlso p.SqlDbType = SqlDbType.VarChar) _
                                OrElse (p.Precision = Nothing AndAlso p.SqlDbType = SqlDbType.Decimal) Then
                    If DALTraceLevel <> TraceLevel.None Then
                        Trace.WriteLine(String.Format("{0}: {1} ApplyCmdToRows[]= cannot use prepare because size of {2} is not set ", Now.ToString(Sys.TraceTimeFormat), Me.DSNBaseName, p.ParameterName))
                    End If
                    lPrepareCommand = False
                    Exit For
                End If
            Next p
            ' The command is cloned before preparing so the caller's command stays unprepared.
            If lPrepareCommand Then oCmd = oCmd.Clone()
        End If
        If b_AsyncEnabledConnection Then
            xFlags = xFlags Or ExecuteCommandFlags.UseAsynch
        End If
        If AuditLog <> AuditLogState.Disabled Then
            If (xFlags And ExecuteCommandFlags.ApplyAudit) = ExecuteCommandFlags.ApplyAudit Then
                ' Fills uPKValue with the audit table ID and uAuditUserKey with the user key.
                SetupAuditForTable(ForTable, FromDS, sSqlTableName, uPKValue, uAuditUserKey)
                auditCollection = New ArrayList(ForTable.Rows.Count * ForTable.Columns.Count)
                lAuditCollection = AuditLog <> AuditLogState.Disabled
            End If
        End If
        ' First, get the proper update/insert/delete command in place
        ' For each row, set the parameter values.
        ' Execute the command
        Try
            oConnectionFlags = OpenCommandConnection(oCmd, oConnectionFlags, True)
            If lPrepareCommand Then
                oCmd.Prepare()
            End If
            For Each oRow In ForTable.Rows
                CopyValuesToCommandParams(oCmd, oRow, lAuditCollection, FromDS, auditCollection, uPKValue, uAuditUserKey)
                xFlagsUsed = xFlags And Not ExecuteCommandFlags.UseAsynch
                ' only set the usefull/warmed Asynch flag if we don't want the result AND
                '  the connection is enabled
                If b_AsyncEnabledConnection AndAlso
                        lIdentValue = False AndAlso
                        oRow.RowState <> DataRowState.Deleted Then
                    xFlagsUsed = xFlagsUsed Or ExecuteCommandFlags.UseAsynch
                End If
                lSuccess = lSuccess AndAlso ExecuteSQLCommand(oCmd, xFlagsUsed, uResultValue)
                If lSuccess = False Then Exit For
                If lAuditCollection Then
                    ' With lIdentValue the command's result replaces KeyValue in the collected
                    ' audit rows; otherwise they keep the row's own key.
                    If auditCollection.Count > 0 Then _
                            AddToAudit(auditCollection, FromDS,
                                            IIf(lIdentValue, uResultValue, Nothing))
                    If oRow.RowState = DataRowState.Deleted AndAlso
                                CInt(uResultValue) > 0 Then
                        ' if the row is deleted and some rows were deleted
                        ' the != 0 test allows any related table we delete all records from
                        ' don't have to have their IDs matched - 0 deleted entries follow this pattern
                        uRowKey = oRow(ForTable.PrimaryKey(0).ColumnName, DataRowVersion.Original)
                        AddToAudit(FromDS, uPKValue, ForTable.PrimaryKey(0).ColumnName, uRowKey, uAuditUserKey, uRowKey, Convert.DBNull)                          'add the DELETION Audit record
                    End If
                End If
            Next oRow
            ' flag the final row's asynchronous connection
            If (xFlagsUsed And ExecuteCommandFlags.UseAsynch) <> 0 Then
                ' Completes asynchronous calls still pending before the commit.
                lSuccess = ExecuteSQLCommand(oCmd, ExecuteCommandFlags.FinalAsynch Or (xFlags And ExecuteCommandFlags.CheckForUpdateConflict), uResultValue) And lSuccess
            End If
        Catch ex As Exception
            '   Command failed if we get here.
            If oCmd.Transaction IsNot Nothing Then oCmd.Transaction.Rollback()
            Throw New ApplicationException("Error while updating database", ex) ' throw exception to calling module
        Finally
            If oCmd.Connection.State = ConnectionState.Open Then
                If ((oConnectionFlags And ConnectionFlags.TransNow) = ConnectionFlags.TransNow AndAlso oCmd.Transaction IsNot Nothing) Then lSuccess = lSuccess AndAlso CommitTransaction(oCmd, FromDS)
                If (oConnectionFlags And ConnectionFlags.OpenedNow) = ConnectionFlags.OpenedNow Then
                    oCmd.Connection.Close()
                End If
            End If
            If (DALTraceLevel <> TraceLevel.None) AndAlso (xFlags And ExecuteCommandFlags.None) <> 0 Then
                Dim mSeconds = Now.Subtract(sMark).TotalMilliseconds
                Dim di As Double = 0
                If iRowCount > 0 Then di = mSeconds / iRowCount
                Trace.WriteLine(String.Format("{0}: {1} ApplyCmdToRows[ms={3},r={4},ms/r={5:F1}]={6}, cmd={2} ", Now.ToString(Sys.TraceTimeFormat), Me.DSNBaseName, Left(oCmd.CommandText, 30), mSeconds, iRowCount, di, lSuccess))
            End If
        End Try
        Return lSuccess
    End Function
#End Region
    Protected Sub RollbackTransaction(ByRef theCmd As SqlCommand, ByVal ds As DataSet)
        ' Pending audit rows are dropped so a later commit cannot write them. Asynchronous
        ' calls are completed before the rollback, so none is still in flight.
        Me.ExclusiveUpdateMode = False
        If AuditLog <> AuditLogState.Disabled AndAlso ds IsNot Nothing AndAlso
                ds.Tables.Contains(AuditDataTableName) Then
            ds.Tables(AuditDataTableName).Clear()
        End If
        If theCmd IsNot Nothing Then ExecuteSQLCommand(theCmd, ExecuteCommandFlags.FinalAsynch)
        If theCmd IsNot Nothing AndAlso theCmd.Transaction IsNot Nothing Then
            theCmd.Transaction.Rollback()
            theCmd.Transaction = Nothing
        End If
    End Sub
    Protected Function CommitTransaction(ByRef oCmd As SqlCommand, ByVal ds As DataSet) As Boolean
        Dim lReturn As Boolean = True
        Me.ExclusiveUpdateMode = False
        ' Audit rows are written through the same command and transaction before Commit, so
        ' they commit together with the data.
        If AuditLog <> AuditLogState.Disabled AndAlso ds IsNot Nothing Then lReturn = WriteAuditData(oCmd, ds)         ' write audit output before completing commit
        If oCmd.Transaction IsNot Nothing Then oCmd.Transaction.Commit() : oCmd.Transaction = Nothing
        Return lReturn
    End Function
    ''' <summary>
    ''' Needs a transaction already on oCmd. Until the next commit or rollback, updates skip the
    ''' timestamp predicate, and the caller's transaction is what holds the rows.
    ''' </summary>
    Protected Function ExclusiveUpdateTransaction(ByRef oCmd As SqlCommand) As Boolean
        Dim lReturn As Boolean = True
        'open Transaction until we call CommitTransaction
        If oCmd.Transaction IsNot Nothing Then
            Me.ExclusiveUpdateMode = True
        Else
            Throw New ArgumentException("No current transaction")
        End If
        Return lReturn
    End Function
    Protected Sub CopyValuesToCommandParams(ByVal oCmd As SqlClient.SqlCommand, ByVal oRow As DataRow)
        CopyValuesToCommandParams(oCmd, oRow, False, Nothing, Nothing, Nothing, Nothing)
    End Sub
    Protected Sub CopyValuesToCommandParams(ByVal oCmd As SqlClient.SqlCommand,
        ByVal oRow As DataRow, ByVal withAuditing As Boolean,
        ByVal fromDS As DataSet, ByVal auditCollection As ArrayList,
        ByVal uAuditTableID As Object, ByVal uAuditUserKey As Object)
        ' given a command and a source row, this routine simply gets the
        '   rows values and puts them into the proper command parameters.
        ' the values are only put into command parameters where:
        '   A- the command parameter has a source datacolumn name and
        '   B- the command parameter takes input values!
        ' You can use this method to save a record you just read, without
        '   additional tricks. It saves all values to thte database for
        '   the table row being saved.
        Dim oCol As DataColumn
        Dim oParm As SqlClient.SqlParameter
        Dim uPKValue As Object
        Dim lIsNew As Boolean
        ' Deleted rows have no Current version, so their values are read from Original.
        Dim rowVersion As DataRowVersion =
            If(oRow.RowState = DataRowState.Deleted, DataRowVersion.Original,
                DataRowVersion.Current)
        For Each oParm In oCmd.Parameters
            ' For that parameter, get the proper column value from the row and
            ' put that value into the proper input parameter
            If oParm.SourceColumn <> Nothing Then ' the parameter expects a value from this row
                ' Output and return-value parameters are left untouched.
                If oParm.Direction = ParameterDirection.Input OrElse oParm.Direction = ParameterDirection.InputOutput Then
                    ' ONLY USE COLUMN PROPERTY if direction type not return value
                    oParm.Value = oRow(oParm.SourceColumn, rowVersion)
                End If
            End If
        Next
        ' Audit rows are collected for non-deleted rows only, for writable non-binary columns
        ' that are new or changed, tagged with the table's first key column. New rows record a
        ' null prior value.
        If withAuditing AndAlso oRow.RowState <> DataRowState.Deleted Then
            ' Here, we are going to audit each value changed and put the audit into a temporary
            ' collection of audit entries (AuditCollection), which is stored on the stack by
            ' whomever calls this routine the first time so we can audit each value and
            '       transfer it into AuditData entries before SAVING the data
            Dim oTable As DataTable = oRow.Table
            uPKValue = oRow(oTable.PrimaryKey(0).ColumnName)
            lIsNew = IsRowNew(oRow)
            For Each oParm In oCmd.Parameters    ' find the columns we are going to update with this command
                If oParm.SourceColumn <> Nothing Then
                    If oParm.Direction = ParameterDirection.Input OrElse oParm.Direction = ParameterDirection.InputOutput Then
                        ' oho - it's an active column.. get its info
                        oCol = oRow.Table.Columns(oParm.SourceColumn)
                        If Not oCol.ReadOnly AndAlso
                                oCol.DataType IsNot GetType(Byte()) Then
                            If lIsNew OrElse ColumnValueHasChanged(oRow, oCol) Then
                                ' new or modified row
                                Dim uOldValue As Object
                                If lIsNew Then
                                    uOldValue = Convert.DBNull
                                Else
                                    uOldValue = oRow(oCol, DataRowVersion.Original)
                                End If
                                AddToAudit(auditCollection, fromDS, uAuditTableID,
                                    oCol.ColumnName, uPKValue, uAuditUserKey,
                                    uOldValue, oRow(oCol))
                            End If
                        End If
                    End If
                End If
            Next oParm
        End If
    End Sub
    ''' <summary>
    ''' Strings map to VarChar, not NVarChar; Long, Double and other types throw.
    ''' </summary>
    Protected Function MapToDataType(ByVal oCol As DataColumn) As SqlDbType
        If oCol.DataType Is GetType(String) Then
            Return SqlDbType.VarChar
        ElseIf oCol.DataType Is GetType(Integer) Then
            Return SqlDbType.Int
        ElseIf oCol.DataType Is GetType(Guid) Then
            Return SqlDbType.UniqueIdentifier
        ElseIf oCol.DataType Is GetType(Date) Then
            Return SqlDbType.DateTime
        ElseIf oCol.DataType Is GetType(Boolean) Then
            Return SqlDbType.Bit
        ElseIf oCol.DataType Is GetType(Short) Then
            Return SqlDbType.SmallInt
        ElseIf oCol.DataType Is GetType(Byte) Then
            Return SqlDbType.TinyInt
        ElseIf oCol.DataType Is GetType(Byte()) Then
            Return SqlDbType.VarBinary
        ElseIf oCol.DataType Is GetType(Decimal) Then
            Return SqlDbType.Decimal
        End If
        Throw New ApplicationException("Undefined sql data type " & oCol.DataType.ToString & " for column " & oCol.ColumnName)
    End Function
    Public Shared Function TableToString(ByVal dsTable As DataTable) As String
        ' Merging into a fresh DataSet writes only this table and its schema.
        Dim ds As New DataSet
        Dim sw As New System.IO.StringWriter
        ds.Merge(dsTable)                           ' copy the table
        ds.WriteXml(sw, XmlWriteMode.WriteSchema)
        ds.Dispose()
        Return sw.ToString
    End Function
    Public Shared Function TableToByteArray(ByVal dsTable As DataTable) As Byte()
        ' Easy: Note that this LOSES any <table, ID> mapping, but otherwise
        '       rather neferiously accomplishes its task - convert a table into a <table printable> byte array
        '       without *ever creating a file*.  This at least shows the whole picture in a database if you get
        '       this far!
        Dim ds As New DataSet
        Dim mStream As New System.IO.MemoryStream(64000)
        ds.Merge(dsTable)                           ' copy the table
        ds.WriteXml(mStream, XmlWriteMode.WriteSchema)
        ds.Dispose()
        Return mStream.ToArray
    End Function
    Public Shared Sub TableFromBuffer(ByVal dsInto As DataSet, ByVal bData As Byte())
        Dim dsTemp As New DataSet
        Dim mStream As New System.IO.MemoryStream(bData)

        ' AcceptChanges makes the loaded rows Unchanged, so they merge in without becoming
        ' pending inserts.
        dsTemp.ReadXml(mStream)                 ' contains the table structure AND the data in the table
        dsTemp.AcceptChanges()
        dsInto.Merge(dsTemp)                            ' should merge the data and table name.
        dsTemp.Dispose()
    End Sub
    Public Shared Sub TableFromBuffer(ByVal dsInto As DataSet, ByVal bData As String)
        Dim dsTemp As New DataSet
        Dim sr As New System.IO.StringReader(bData)
        dsTemp.ReadXml(sr)                 ' contains the table structure AND the data in the table
        dsTemp.AcceptChanges()
        dsInto.Merge(dsTemp)                            ' should merge the data and table name.
        dsTemp.Dispose()
    End Sub
    Public Shared Function ToJson(sourceRow As DataRow) As String
        Dim collection As New Dictionary(Of String, Object)
        For Each Col As DataColumn In sourceRow.Table.Columns
            ' Null columns are left out of the JSON.
            If Not sourceRow.IsNull(Col) Then
                collection.Add(Col.ColumnName, sourceRow(Col))
            End If
        Next
        Return Strings.ToJson(collection)
    End Function
#End Region
#Region " IDisposable Support "
    Public Sub Dispose()
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
    Protected Overridable Sub Dispose(disposing As Boolean)
        'note that this Protected Overridable Sub is the one called in a Component Type class
        Return
    End Sub
#End Region
End Class
