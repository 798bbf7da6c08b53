' Two data-access classes, both built on a shared base class, move data between SQL Server and
' DataSets. sfRepairDataLayer loads a document through a stored procedure whose result sets fill
' named tables. It saves changed rows table by table inside one transaction and turns each DataSet
' table name into a database table name through a cached lookup. SiteDAL loads and saves the
' document template list held in a ConfigControl dataset and writes a template's binary content by
' key. When a merge fails, SiteDAL logs a constraint report before rethrowing.
Imports Bradenex.SWSClient
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.Data.Common

Public Class sfRepairDataLayer
	Inherits UtilityToolkit.DataAccessLayerBase

	''' <summary>
	''' Cache from lowercased DataSet table name to database table name, shared by every instance
	''' and filled only by MapMemberNametoTableName.
	''' </summary>
	Shared ResolvedMemberNameMappings As New Collections.Hashtable(20)

	''' <summary>
	''' Sets the base-class configuration flag at construction; SiteDAL makes the same call only
	''' through SetDirectConnection.
	''' </summary>
	Sub New()
        Me.SetConfigurationFlag()
    End Sub


	Public Sub GetDoc(ByVal ds As DataSet, ByVal docKey As Guid, ByVal docRev As Guid)
		Dim adp As SqlClient.SqlDataAdapter = NewAdapter()

		With adp
			.SelectCommand.CommandText = "[dbo].[p_getDocMaster]"
			.SelectCommand.Parameters.Add( _
				New SqlParameter("@pDocMasterKey", SqlDbType.UniqueIdentifier, 16))

			' Guid.Empty means no revision was asked for, so @pDocRevKey is left out of the call
			' entirely.
			If Not docRev.Equals(Guid.Empty) Then
				AddParameterToCmd(.SelectCommand, "@pDocRevKey", SqlDbType.UniqueIdentifier, "", docRev)
			End If

			.SelectCommand.CommandType = CommandType.StoredProcedure

			' The mappings are positional: the first result set fills DocMasterDetail, the second
			' DocRoute, and so on. The procedure must return its sets in exactly this order, or
			' rows land in the wrong tables.
			.TableMappings.AddRange(New DataTableMapping() _
					{New DataTableMapping("Table", "DocMasterDetail"), _
					New DataTableMapping("Table1", "DocRoute"), _
					New DataTableMapping("Table2", "DocAttachedFile"), _
					New DataTableMapping("Table3", "DocRevisionList"), _
					New DataTableMapping("Table4", "DocRevision"), _
					New DataTableMapping("Table5", "DocRevItem"), _
					New DataTableMapping("Table6", "DocItem"), _
					New DataTableMapping("Table7", "DocItemTask"), _
					New DataTableMapping("Table8", "DocItemComment"), _
					New DataTableMapping("Table9", "DocDates"), _
					New DataTableMapping("Table10", "DocAddr"), _
					New DataTableMapping("Table11", "DocMeetingAttendee"), _
					New DataTableMapping("Table12", "DocInstruction"), _
					New DataTableMapping("Table13", "DocCompliance"), _
					New DataTableMapping("Table14", "DocAlert"), _
					New DataTableMapping("Table15", "CommentList"), _
					New DataTableMapping("Table16", "DocInclusion") _
					})

		End With

		' Turned off before the merge so related tables can be filled in any order without raising
		' constraint errors. Nothing here turns it back on.
		ds.EnforceConstraints = False

		Me.PrepareDataAdapter(adp)

		' set up the procedure call
		adp.SelectCommand.Parameters("@pDocMasterKey").Value = docKey

		' make the call.  Results will be automagically stowed in ds.
		MergeDataSets(ds, Me.RunDataAdapter(adp), False, Nothing)

		' accept all changes so there's nothing to update.
		ds.AcceptChanges()

	End Sub

	Public Function SaveData(ByVal ds As DataSet) As Boolean
		' GetChanges returns Nothing when no row changed, so the early return reports success
		' without opening a connection.
		Dim changes As DataSet = ds.GetChanges()

		' Cleared first because the Catch block records a message only while the last result is
		' still empty.
		b_LastSQLResult = String.Empty

		If changes Is Nothing Then
			Return True
		End If

		' first make a command
		Dim cmd As SqlClient.SqlCommand = NewCommand(False)
		Dim success As Boolean = True

		cmd.CommandType = CommandType.Text
		cmd.Parameters.Clear()

		' open the command for query
		Dim flags As ConnectionFlags = Me.OpenCommandConnection(cmd, ConnectionFlags.None, True)

		Try
			' scan all the tables in our set and save the changed rows of each.
			Dim tsCol As DataColumn

			For Each table As DataTable In changes.Tables
				' A table without a key gets its first column as key. If that column holds
				' duplicate values among the changed rows, the assignment throws and the Catch
				' block rolls back.
				If table.PrimaryKey.Length = 0 Then
					table.PrimaryKey = New DataColumn() {table.Columns(0)}
				End If

				tsCol = FindTsCol(table)
				' AndAlso skips the save once an earlier table has failed. Names are lowercased
				' before mapping; for example, "DocItemComment" becomes "docitemcomment" and then
				' "xsfcomment".
				success = success AndAlso SaveChangedRows(cmd, table, changes, MapMemberNametoTableName(table.TableName.ToLower()), tsCol, False, False)

				If Not success Then
					Exit For
				End If
			Next

			' Commits only if every table saved, and otherwise rolls back.
			If success Then
				cmd.Transaction.Commit()
			ElseIf cmd.Transaction IsNot Nothing Then
				cmd.Transaction.Rollback()
			End If

		Catch ex As Exception
			' Guarded because the exception may be raised before any transaction exists on the
			' command.
			If cmd.Transaction IsNot Nothing Then
				cmd.Transaction.Rollback()
			End If

			Trace.WriteLine(Now.ToLongTimeString & ": <!> DAL Exception: " & ex.ToString)
			success = False
			' The message joins outer and inner exception text, as in "outer message: inner
			' message".
			If LastSqlResult = "" Then
				b_LastSQLResult = ex.Message
				If Not ex.InnerException Is Nothing Then
					b_LastSQLResult += ": " & ex.InnerException.Message
				End If
			End If

		Finally
			' A connection that was already open on entry is left open for the caller.
			If (flags And ConnectionFlags.OpenedNow) = ConnectionFlags.OpenedNow Then
				cmd.Connection.Close()
				cmd.Connection = Nothing
			End If
		End Try

		Return success

	End Function

	''' <summary>
	''' Returns the first column whose lowercased name ends in "ts" and whose type is Byte(), such
	''' as UpdateTS. As a side effect it marks that column ReadOnly, and it returns Nothing when no
	''' column qualifies.
	''' </summary>
	Public Function FindTsCol(ByVal inTable As DataTable) As DataColumn
		For Each col As DataColumn In inTable.Columns
			If col.ColumnName.ToLower.EndsWith("ts") AndAlso col.DataType Is GetType(Byte()) Then
				col.ReadOnly = True
				Return col
			End If
		Next

		Return Nothing

	End Function

	''' <summary>
	''' Expects lowercase input, since every Case label is lowercase. Examples: "docroute" drops its
	''' first three letters and becomes "xsfroute". "userdetail" drops six trailing letters and
	''' becomes "xsfuser". "userroles" becomes "xsfuserrole", and "commentlist" becomes
	''' "xsfcomment". "sprlinedetails" keeps its name with no prefix. Any unlisted name is traced
	''' and prefixed with "xsf".
	''' </summary>
	Public Function MapMemberNametoTableName(ByVal sMember As String) As String
		If ResolvedMemberNameMappings.Contains(sMember) Then
			Return CStr(ResolvedMemberNameMappings.Item(sMember))
		End If
		Dim result As String

		Select Case sMember
			Case "docmasterdetail"
				result = "xsfdocheader"
			Case "docdates", "routelistmaster", "docitem", "docaddr", "docrevision", "docitemtask", "partconfig", "alerttype", "docalert", "docrevitem", "docinstruction", "doctypesubcodes", "codelist"
				result = "xsf" & sMember
			Case "doccompliance", "docmeetingattendee", "docroute", "docinclusion"
				result = "xsf" & sMember.Substring(3)
			Case "routelistdetail", "userdetail", "projectdetail"
				result = "xsf" & sMember.Substring(0, sMember.Length - 6)
			Case "userroles", "ruleitems"
				result = "xsf" & sMember.Substring(0, sMember.Length - 1)
			Case "compliancetypelist", "commentlist", "docdatetypelist", "doccsiunilist", "docreferencelist", "eventagentlist", "eventsubscriptionlist", "filelist", "ucrolelist"
				result = "xsf" & sMember.Substring(0, sMember.Length - 4)
			Case "userdetailnotify"
				result = "xsfusernotify"
			Case "routerulelist"
				result = "xsfroutespecial"
			Case "useralert"
				result = "xsfalert"
			Case "docitemcomment"
				result = "xsfcomment"
			Case "fileversionhistory"
				result = "xsffileversion"
			Case "projectchgmarkup"
				result = "xsfchgmarkup"
			Case "templatedefinitions"
				result = "xsfdoctemplate"
			Case "projectteamlist"
				result = "xsfuserproject"
			Case "docattachedfile"
				result = "xsffileattach"
			Case "flexkeyinfo"
				result = "xsfflexkeysegments"
			Case "sprlinedetails"
				result = "sprlinedetails"

			Case Else
				Dim errmsg As String = "PageClass.MapMemberNameToTableName has no mapping for " & sMember
				Trace.WriteLine(errmsg)
				result = "xsf" & sMember.ToLower
		End Select

		' The first cache lookup runs without the lock. Checking again inside the lock stops two
		' threads that both missed from both calling Add, which throws on a duplicate key.
		SyncLock ResolvedMemberNameMappings
			If Not ResolvedMemberNameMappings.Contains(sMember) Then
				ResolvedMemberNameMappings.Add(sMember, result)
			End If
		End SyncLock

		Return result

	End Function

End Class

Public Class SiteDAL
    Inherits UtilityToolkit.DataAccessLayerBase

    ''' <summary>
    ''' Leaves the configuration flag unset; callers that want it must call SetDirectConnection.
    ''' </summary>
    Public Sub New()

    End Sub


    Public Sub SetDirectConnection()
        Me.SetConfigurationFlag()
    End Sub

    ''' <summary>
    ''' The outer joins keep templates that lack a doc type, code or user. SiteName falls back to
    ''' the doc type, and TTName falls back to the raw TemplateType. The result counts rows after
    ''' the merge, so rows already present in ds also count toward True.
    ''' </summary>
    Public Function LoadSiteTemplateList(ByVal ds As ConfigControl) As Boolean
        Dim tablename As String = ds.xsfDocTemplate.TableName

        Dim adp As SqlClient.SqlDataAdapter = NewAdapter()
        With adp
            .TableMappings.Add(New DataTableMapping("Table", tablename))

            .SelectCommand.CommandText = "SELECT TemplateKey, t.DocTypeKey, ISNULL(dt.sitename, dt.doctype) as SiteName, u.UserName, " & _
               "t.FromUser, TemplateName, t.Description, t.Active, t.DivisionID, TemplateType,  t.Subtype, t.SourceID, t.binType, t.Created, t.Updated, ISNULL(cl.Descript,t.TemplateType) as TTName, " & _
               " t.UpdateTS " & _
               "     FROM dbo.xsfDocTemplate t " & _
               "         LEFT OUTER JOIN dbo.xsfDocType dt on dt.DocTypeKey = t.DocTypeKey " & _
               "         LEFT OUTER JOIN dbo.xsfCodeList cl on cl.setname = 'TemplateType' and cl.code = t.TemplateType " & _
               "         LEFT OUTER JOIN dbo.xsfUser u on u.UserKey = t.FromUser"
            .SelectCommand.CommandType = CommandType.Text

        End With

        Me.PrepareDataAdapter(adp)

        ' make the call.  Results will be automagically stowed in ds.
        MergeDataSets(ds, Me.RunDataAdapter(adp), True, Nothing)

        Return ds.Tables(tablename).Rows.Count > 0

    End Function

    Public Function SaveTemplateList(ByVal ds As ConfigControl) As Boolean
        ' Whatever SaveSimpleTable returns is converted with CInt, and any nonzero value counts as
        ' success.
        Return CInt(Me.SaveSimpleTable(ds.xsfDocTemplate, "xsfDocTemplate")) <> 0
    End Function


    ''' <summary>
    ''' Logs a report over all tables of the target set, then rethrows, so the merge still fails and
    ''' the Boolean is never returned.
    ''' </summary>
    Protected Overrides Function OnMergeException(ByRef intoDs As System.Data.DataSet, ByVal fromDS As System.Data.DataSet, ByVal theException As System.Data.ConstraintException) As Boolean
        HuntDownConstraintError(intoDs, "")
        Throw theException
    End Function

    ''' <summary>
    ''' Any error during the analysis is traced and swallowed so it does not replace the original
    ''' exception. Each "~" in the report becomes a line break.
    ''' </summary>
    Public Shared Sub HuntDownConstraintError(ByVal ds As DataSet, Optional ByVal tableList As String = "")
        Dim detail As String = String.Empty
        Try
            detail = FindConstraintError(ds, tableList, Nothing)
            Trace.WriteLine(Now.ToLongTimeString & ": Constraint Violation Report: " & vbCrLf _
            & detail.Replace("~", vbCrLf))
        Catch ex As Exception
            Trace.WriteLine(Now.ToLongTimeString & ": Constraint Violation Analysis caused exception: " & ex.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' Replaces one template's binary content by key, also setting FromUser to a fixed key and both
    ''' timestamps to server time. The result comes from ExecuteSQLCommand, and the Finally block
    ''' closes the connection whether or not the update succeeded.
    ''' </summary>
    Public Function StoreDocTemplateData(ByVal TemplateKey As Guid, ByVal binData As Byte()) As Boolean

        Dim cmd As SqlClient.SqlCommand = Me.NewCommand(False)
        Dim success As Boolean = True
        Dim DBReturnInfo() As Byte = Nothing ' Not used for this operation

        Try

            AddParameterToCmd(cmd, "@pKey", SqlDbType.UniqueIdentifier, "", TemplateKey)
            AddParameterToCmd(cmd, "@pBin", SqlDbType.Image, "BinData", binData)

            cmd.CommandText = "UPDATE dbo.xsfDocTemplate SET binData = @pBin , FromUser = '6F62DD86-91F1-4B73-98F5-34BDA6BDBA08', Created = GETDATE() , Updated = GETDATE() WHERE TemplateKey = @pKey "

            success = Me.ExecuteSQLCommand(cmd, ExecuteCommandFlags.None, DBReturnInfo)

        Catch ex As Exception
            If cmd.Transaction IsNot Nothing Then
                cmd.Transaction.Rollback()
            End If

            success = False
            If LastSqlResult = "" Then
                b_LastSQLResult = ex.Message
                If Not ex.InnerException Is Nothing Then
                    b_LastSQLResult += ": " & ex.InnerException.Message
                End If
            End If

        Finally
            cmd.Connection.Close()
            cmd.Connection = Nothing
        End Try

        Return success

    End Function


End Class
