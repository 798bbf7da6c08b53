Imports Bradenex.DashboardRemoteInterface.WebDataPortal

Namespace Global.Bradenex.DashboardRemoteInterface

''' <summary>
''' Merges sparse data sets (tables that carry only some of their columns, or only the rows that
''' changed) into full typed data sets, row by row on the primary key.
''' </summary>
Public NotInheritable Class SparseMerge

  Private Shared dsDynamicColumns As DataSet
  Private Shared dsStaticTables As DataSet

  Private Sub New()
  End Sub

  ''' <summary>True until the typed schemas used to complete unknown tables are handed in.</summary>
  Public Shared ReadOnly Property NeedCrossCheckers() As Boolean
    Get
      Return dsDynamicColumns Is Nothing OrElse dsStaticTables Is Nothing
    End Get
  End Property

  Public Shared Sub SetCrossCheckers(ByVal dynamicColumnChecker As PMData, ByVal staticTableChecker As LVData)
    dsDynamicColumns = dynamicColumnChecker
    dsStaticTables = staticTableChecker
  End Sub

  ''' <summary>
  ''' Fills each empty table of targetDS from the table of the same name in sourceLV.
  ''' </summary>
  Public Shared Sub SparseSerializationRecovery(ByVal targetDS As DataSet, ByVal sourceLV As LVData)
    If targetDS Is Nothing OrElse sourceLV Is Nothing Then Return
    For Each target As DataTable In targetDS.Tables
      If target.Rows.Count = 0 AndAlso sourceLV.Tables.Contains(target.TableName) Then
        MergeTable(target, sourceLV.Tables(target.TableName))
      End If
    Next
  End Sub

  ''' <summary>
  ''' Merges every table of fromDS into intoDS: rows found by primary key are updated in the
  ''' columns the source carries, other rows are added. A table intoDS lacks is added with the
  ''' typed schema of the cross checkers when they know it, else as sent.
  ''' </summary>
  Public Shared Sub SmartSparseMerge(ByRef intoDS As DataSet, ByVal fromDS As DataSet)
    If fromDS Is Nothing Then Return
    If intoDS Is Nothing Then intoDS = New DataSet(fromDS.DataSetName)
    Dim enforce As Boolean = intoDS.EnforceConstraints
    intoDS.EnforceConstraints = False
    Try
      For Each source As DataTable In fromDS.Tables
        If Not intoDS.Tables.Contains(source.TableName) Then
          Dim template As DataTable = Nothing
          For Each checker As DataSet In New DataSet() {dsStaticTables, dsDynamicColumns}
            If template Is Nothing AndAlso checker IsNot Nothing AndAlso checker.Tables.Contains(source.TableName) Then template = checker.Tables(source.TableName).Clone
          Next
          If template Is Nothing Then template = source.Clone
          intoDS.Tables.Add(template)
        End If
        MergeTable(intoDS.Tables(source.TableName), source)
      Next
    Finally
      intoDS.EnforceConstraints = enforce
    End Try
  End Sub

  Private Shared Sub MergeTable(ByVal target As DataTable, ByVal source As DataTable)
    Dim commonCols As New List(Of DataColumn)
    For Each col As DataColumn In source.Columns
      If target.Columns.Contains(col.ColumnName) Then commonCols.Add(col)
    Next
    Dim keyCols() As DataColumn = target.PrimaryKey
    Dim hasKey As Boolean = keyCols.Length > 0 AndAlso keyCols.All(Function(k) source.Columns.Contains(k.ColumnName))
    target.BeginLoadData()
    Try
      For Each sourceRow As DataRow In source.Rows
        If sourceRow.RowState = DataRowState.Deleted Then Continue For
        Dim targetRow As DataRow = Nothing
        If hasKey Then targetRow = target.Rows.Find(keyCols.Select(Function(k) sourceRow(k.ColumnName)).ToArray)
        Dim isNew As Boolean = targetRow Is Nothing
        If isNew Then targetRow = target.NewRow
        For Each col As DataColumn In commonCols
          Dim targetCol As DataColumn = target.Columns(col.ColumnName)
          If targetCol.ReadOnly AndAlso Not isNew Then Continue For
          If targetCol.Expression.Length > 0 Then Continue For
          targetRow(targetCol) = sourceRow(col)
        Next
        If isNew Then target.Rows.Add(targetRow)
      Next
    Finally
      target.EndLoadData()
    End Try
    target.AcceptChanges()
  End Sub

End Class

End Namespace
