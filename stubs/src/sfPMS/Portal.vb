' Replacement for the web data portal's site data, sign-in sessions and lookups (part of the
' sfPMS stand-in server). Users, doc types, settings, rules, descriptions and permits come from
' App_Data/sfPMS-site.xml, which ships with the stub.
Imports System.IO
Imports System.Web.Hosting
Imports Bradenex.DashboardRemoteInterface.WebDataPortal

Public Module Portal

    Private ReadOnly Lock As New Object
    Private b_Site As DataSet
    Private ReadOnly Sessions As New Dictionary(Of String, DataRow)
    Private ReadOnly LastResults As New Dictionary(Of String, String)

    Public ReadOnly Property DataFolder As String
        Get
            Dim root As String = HostingEnvironment.ApplicationPhysicalPath
            If String.IsNullOrEmpty(root) Then root = AppDomain.CurrentDomain.BaseDirectory
            Return Path.Combine(root, "App_Data")
        End Get
    End Property

    Public ReadOnly Property Site As DataSet
        Get
            SyncLock Lock
                If b_Site Is Nothing Then
                    Dim ds As New DataSet
                    ds.ReadXml(Path.Combine(DataFolder, "sfPMS-site.xml"))
                    b_Site = ds
                End If
                Return b_Site
            End SyncLock
        End Get
    End Property

    ''' <summary>Checks the salted password hash the client sends; returns a new session id or "".</summary>
    Public Function Authenticate(ByVal uid As String, ByVal key As String) As String
        If uid Is Nothing Then Return String.Empty
        For Each u As DataRow In Site.Tables("User").Rows
            If String.Compare(CStr(u("UID")), uid.Trim, True) = 0 Then
                Dim expected As String = UtilityToolkit.IO.HashForString(CStr(u("Password")), uid.ToLower.Trim & "@")
                If expected <> key Then Return String.Empty
                Dim sid As String = Guid.NewGuid.ToString("N")
                SyncLock Lock
                    Sessions(sid) = u
                End SyncLock
                Return sid
            End If
        Next
        Return String.Empty
    End Function

    Public Function UserFor(ByVal sessionId As String) As DataRow
        If String.IsNullOrEmpty(sessionId) Then Return Nothing
        SyncLock Lock
            Dim u As DataRow = Nothing
            Sessions.TryGetValue(sessionId, u)
            Return u
        End SyncLock
    End Function

    Public Function UserKey(ByVal user As DataRow) As Guid
        Return New Guid(CStr(user("UserKey")))
    End Function

    Public Sub EndSession(ByVal sessionId As String)
        SyncLock Lock
            Sessions.Remove(sessionId)
        End SyncLock
    End Sub

    Public Sub SetLastResult(ByVal sessionId As String, ByVal msg As String)
        SyncLock Lock
            LastResults(If(sessionId, String.Empty)) = msg
        End SyncLock
    End Sub

    Public Function LastResult(ByVal sessionId As String) As String
        SyncLock Lock
            Dim msg As String = String.Empty
            LastResults.TryGetValue(If(sessionId, String.Empty), msg)
            Return msg
        End SyncLock
    End Function

    Private Function Lookup(ByVal table As String, ByVal ParamArray pairs() As String) As DataRow
        For Each r As DataRow In Site.Tables(table).Rows
            Dim ok As Boolean = True
            For i As Integer = 0 To pairs.Length - 1 Step 2
                Dim have As String = If(r.Table.Columns.Contains(pairs(i)) AndAlso Not r.IsNull(pairs(i)), CStr(r(pairs(i))), String.Empty)
                If String.Compare(have, If(pairs(i + 1), String.Empty), True) <> 0 Then ok = False
            Next
            If ok Then Return r
        Next
        Return Nothing
    End Function

    Public Function SiteSetting(ByVal name As String) As String
        Dim r As DataRow = Lookup("Setting", "Name", name)
        Return If(r Is Nothing, String.Empty, CStr(r("Value")))
    End Function

    Public Function Describe(ByVal resultName As String, ByVal keyValue As String) As String
        Dim r As DataRow = Lookup("Description", "ResultName", resultName, "KeyValue", keyValue)
        Return If(r Is Nothing, String.Empty, CStr(r("Value")))
    End Function

    ''' <summary>A rule for this filter value, else the rule that names no filter.</summary>
    Public Function Rule(ByVal ruleName As String, ByVal testKey As String, ByVal filterValue As String) As String
        Dim r As DataRow = Lookup("Rule", "RuleName", ruleName, "TestKey", testKey, "FilterValue", filterValue)
        If r Is Nothing Then r = Lookup("Rule", "RuleName", ruleName, "TestKey", testKey, "FilterValue", String.Empty)
        Return If(r Is Nothing, String.Empty, CStr(r("Value")))
    End Function

    Public Function Permits(ByVal ucModule As String, ByVal ucFunction As String) As Integer
        Dim r As DataRow = Lookup("Permit", "Module", ucModule, "Function", ucFunction)
        Return If(r Is Nothing, 0, CInt(r("Flags")))
    End Function

    ''' <summary>Copies the values of the columns both rows have.</summary>
    Public Sub CopyColumns(ByVal fromRow As DataRow, ByVal toRow As DataRow, ByVal ParamArray skip() As String)
        For Each col As DataColumn In fromRow.Table.Columns
            If Array.IndexOf(skip, col.ColumnName) >= 0 OrElse Not toRow.Table.Columns.Contains(col.ColumnName) Then Continue For
            Dim target As DataColumn = toRow.Table.Columns(col.ColumnName)
            If target.Expression.Length > 0 OrElse fromRow.IsNull(col) Then Continue For
            Try
                toRow(target) = If(target.DataType Is col.DataType, fromRow(col), Convert(fromRow(col), target.DataType))
            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is ArgumentException
                ' a column of the same name but of another kind is left as it is
            End Try
        Next
    End Sub

    Private Function Convert(ByVal value As Object, ByVal toType As Type) As Object
        If toType Is GetType(Guid) Then Return New Guid(value.ToString)
        If toType Is GetType(String) Then Return value.ToString
        Return System.Convert.ChangeType(value, toType, Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>Sets a column when the table has it.</summary>
    Public Sub SetIf(ByVal row As DataRow, ByVal column As String, ByVal value As Object)
        If row.Table.Columns.Contains(column) Then row(column) = If(value, DBNull.Value)
    End Sub

    Public Function NewRow(ByVal table As DataTable) As DataRow
        Dim r As DataRow = table.NewRow
        UtilityToolkit.DataAccessLayerBase.DefaultColumnValues(r, table)
        Return r
    End Function

    ''' <summary>The doc type list (and the other code tables the site data holds) as LVData.</summary>
    Public Function CodeTables() As DataSet
        Dim lv As New LVData
        lv.EnforceConstraints = False
        For Each dt As DataRow In Site.Tables("DocTypes").Rows
            Dim r As DataRow = NewRow(lv.Tables("DocTypeList"))
            CopyColumns(dt, r)
            lv.Tables("DocTypeList").Rows.Add(r)
        Next
        lv.AcceptChanges()
        Return lv
    End Function

    ''' <summary>"catinfo": the doc types as PMData.DocTypeList; other kinds give an empty set.</summary>
    Public Function GetDataSet(ByVal sID As String, ByVal sType As String) As DataSet
        If String.Compare(sType, "catinfo", True) <> 0 Then Return New DataSet("Empty")
        Dim pm As New PMData
        pm.EnforceConstraints = False
        For Each dt As DataRow In Site.Tables("DocTypes").Rows
            Dim r As DataRow = NewRow(pm.Tables("DocTypeList"))
            CopyColumns(dt, r)
            pm.Tables("DocTypeList").Rows.Add(r)
        Next
        pm.AcceptChanges()
        Return pm
    End Function

End Module
