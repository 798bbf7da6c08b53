' Gives typed access to rows of the PMData data set. Each property reads or writes one column
' through the DataColumn objects held by the row's typed table, so callers get String, Decimal or
' Integer values instead of Object. A ProjectKPIRow is created by its table through a
' DataRowBuilder, and its constructor caches that table. Every property then indexes the row with
' one of the table's columns. Reading a column that holds DBNull fails: the Decimal getters from
' Actual_amt through BTD rethrow as StrongTypingException, while Project, the three CO amounts and
' the four Days counts let the InvalidCastException through. ProjectDetailRow adds a null test and
' reset for StatusText, and it follows the ProjectPrograms relation to its child rows.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data



Partial Public Class PMData
    Inherits DataSet
    
    Partial Public Class ProjectDetailRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed table whose StatusTextColumn the two null helpers use to find their column. Both
        ''' dereference it without a check, so it must refer to this row's ProjectDetailDataTable
        ''' before either helper is called.
        ''' </summary>
        Private tableProjectDetail As ProjectDetailDataTable
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these members when Just My Code is
        ''' enabled, so stepping into a property lands back in the caller unless that option is
        ''' turned off.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStatusTextNull() As Boolean
            ' DataRow.IsNull compares the column's current value with DBNull. Callers can test
            ' this before converting StatusText to String, because a CType of DBNull to String
            ' throws.
            Return Me.IsNull(Me.tableProjectDetail.StatusTextColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStatusTextNull()
            ' Stores DBNull (Convert.DBNull is the same object as DBNull.Value), not Nothing or an
            ' empty string, so IsStatusTextNull returns True afterwards. The write goes through
            ' the row indexer, so it raises the table's column-change events and moves an
            ' Unchanged row to Modified.
            Me(Me.tableProjectDetail.StatusTextColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetProjectProgramRows() As ProjectProgramRow()
            ' DataRelationCollection's string indexer returns Nothing for a name it doesn't hold.
            ' A data set without a relation named ProjectPrograms therefore yields an empty array
            ' here rather than an exception.
            If (Me.Table.ChildRelations("ProjectPrograms") Is Nothing) Then
                ' An upper bound of -1 creates a zero-length array, so callers can loop over the
                ' result without first checking for Nothing.
                Return New ProjectProgramRow(-1) {}
            Else
                ' The relation is looked up by name a second time. CType here is an array
                ' reference conversion, not an element-by-element conversion, so it succeeds only
                ' if GetChildRows returned an array created with ProjectProgramRow as its element
                ' type.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ProjectPrograms")),ProjectProgramRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ProjectKPIRow
        Inherits DataRow
        
        ''' <summary>
        ''' Friend limits construction to this assembly. DataRowBuilder has no public constructor,
        ''' and a DataTable supplies one when it creates a row, so rows come from the table through
        ''' NewRow or a load, never from a bare New.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor must run first. It binds the row to the builder's table, and
            ' Me.Table is not available until it has run.
            MyBase.New(rb)
            ' Caches the owning table as its typed class so each property reaches its column
            ' object directly, without a lookup by name. If the builder's table is not a
            ' ProjectKPIDataTable, this cast throws InvalidCastException and no row is created.
            Me.tableProjectKPI = CType(Me.Table,ProjectKPIDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Project() As String
            Get
                ' Under Option Strict Off, CType from the Object indexer uses Visual Basic's
                ' runtime conversion. A DBNull here throws InvalidCastException, and this getter
                ' lets it reach the caller unwrapped, unlike the Decimal getters further down that
                ' use a Try block.
                Return CType(Me(Me.tableProjectKPI.ProjectColumn),String)
            End Get
            Set
                ' Writing through the column indexer lets the DataColumn check the value against
                ' its settings and raises ColumnChanging and ColumnChanged. Between BeginEdit and
                ' EndEdit the value is held as the proposed version, not the current one.
                Me(Me.tableProjectKPI.ProjectColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovedCO() As Decimal
            Get
                ' This getter has no Try block, so a DBNull surfaces as InvalidCastException. For
                ' example, a stored 1250.75D comes back as 1250.75, while a DBNull throws.
                Return CType(Me(Me.tableProjectKPI.ApprovedCOColumn),Decimal)
            End Get
            Set
                ' Decimal is a value type, so this setter always stores a number. Putting DBNull
                ' into the column takes a direct assignment of DBNull.Value to the row indexer.
                Me(Me.tableProjectKPI.ApprovedCOColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommittedCO() As Decimal
            Get
                ' The indexer reads the current version. On a row whose state is Deleted it throws
                ' DeletedRowInaccessibleException before any conversion is attempted.
                Return CType(Me(Me.tableProjectKPI.CommittedCOColumn),Decimal)
            End Get
            Set
                Me(Me.tableProjectKPI.CommittedCOColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PendingCO() As Decimal
            Get
                ' PendingCO is the last of the three CO amounts read without a Try block. Whether
                ' a caller sees InvalidCastException or StrongTypingException on DBNull therefore
                ' depends on which property it reads.
                Return CType(Me(Me.tableProjectKPI.PendingCOColumn),Decimal)
            End Get
            Set
                Me(Me.tableProjectKPI.PendingCOColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Actual_amt() As Decimal
            Get
                ' The Try block is what sets this getter apart. The cast failure is caught and
                ' rethrown as StrongTypingException, with the original exception as
                ' InnerException, so callers can catch one data-specific exception type.
                Try 
                    ' For example, a stored 4800.00D returns 4800.00. A DBNull makes the runtime
                    ' conversion throw InvalidCastException, which the Catch below turns into
                    ' StrongTypingException.
                    Return CType(Me(Me.tableProjectKPI.Actual_amtColumn),Decimal)
                Catch e As System.InvalidCastException
                    ' Only InvalidCastException is caught. Other exceptions from the indexer, such
                    ' as DeletedRowInaccessibleException on a deleted row, pass through unchanged.
                    Throw New System.Data.StrongTypingException("The value for column 'Actual_amt' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                ' A write here does not stop a later read from throwing if the column returns to
                ' DBNull, for example when RejectChanges restores an original DBNull value.
                Me(Me.tableProjectKPI.Actual_amtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Committed_amt() As Decimal
            Get
                Try 
                    ' Every Decimal getter from Actual_amt through BTD repeats this pattern,
                    ' differing only in its column property and the column name in its message.
                    Return CType(Me(Me.tableProjectKPI.Committed_amtColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Committed_amt' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.Committed_amtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrentContract() As Decimal
            Get
                Try 
                    ' The message names the column and table as literal text. Renaming a column
                    ' means updating this string as well as the column property.
                    Return CType(Me(Me.tableProjectKPI.CurrentContractColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'CurrentContract' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.CurrentContractColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrentBudget() As Decimal
            Get
                Try 
                    ' A column holding 0 returns 0 without error. Zero and DBNull are distinct,
                    ' and only DBNull reaches the Catch.
                    Return CType(Me(Me.tableProjectKPI.CurrentBudgetColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'CurrentBudget' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.CurrentBudgetColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CurrentForecast() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectKPI.CurrentForecastColumn),Decimal)
                Catch e As System.InvalidCastException
                    ' The caught exception becomes InnerException, so the runtime's own conversion
                    ' message stays available alongside the fixed text.
                    Throw New System.Data.StrongTypingException("The value for column 'CurrentForecast' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.CurrentForecastColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OriginalBudget() As Decimal
            Get
                Try 
                    ' Decimal keeps its scale through boxing and unboxing, so a stored 150000.50D
                    ' reads back as 150000.50, not 150000.5.
                    Return CType(Me(Me.tableProjectKPI.OriginalBudgetColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'OriginalBudget' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.OriginalBudgetColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OriginalSC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectKPI.OriginalSCColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'OriginalSC' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.OriginalSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovedSC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectKPI.ApprovedSCColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ApprovedSC' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.ApprovedSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PendingSC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectKPI.PendingSCColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'PendingSC' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.PendingSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCPayReqRetention() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectKPI.SCPayReqRetentionColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'SCPayReqRetention' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                ' Each setter writes only its own column. No setter here recomputes or checks any
                ' other column, so keeping amounts consistent with each other is left to the code
                ' that assigns them.
                Me(Me.tableProjectKPI.SCPayReqRetentionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCPayReqTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectKPI.SCPayReqTotalColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'SCPayReqTotal' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.SCPayReqTotalColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCPayReqPaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectKPI.SCPayReqPaidColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'SCPayReqPaid' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.SCPayReqPaidColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChargesToDate() As Decimal
            Get
                Try 
                    ' These getters convert on every read and cache nothing. A value changed
                    ' through the indexer, or through another reference to the same row, shows on
                    ' the next read.
                    Return CType(Me(Me.tableProjectKPI.ChargesToDateColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ChargesToDate' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.ChargesToDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCPPRRetention() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectKPI.SCPPRRetentionColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'SCPPRRetention' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.SCPPRRetentionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCPPRTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectKPI.SCPPRTotalColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'SCPPRTotal' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.SCPPRTotalColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCRemainingPay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectKPI.SCRemainingPayColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'SCRemainingPay' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.SCRemainingPayColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalAR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectKPI.TotalARColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'TotalAR' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.TotalARColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR30() As Decimal
            Get
                Try 
                    ' AR30, AR60 and AR90 are separate columns, and this class does no arithmetic
                    ' between them or with TotalAR. Any sum or comparison is done by the caller.
                    Return CType(Me(Me.tableProjectKPI.AR30Column),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'AR30' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.AR30Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR60() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectKPI.AR60Column),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'AR60' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.AR60Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR90() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectKPI.AR90Column),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'AR90' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.AR90Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OldAR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectKPI.OldARColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'OldAR' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.OldARColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalUB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectKPI.TotalUBColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'TotalUB' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.TotalUBColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UB30() As Decimal
            Get
                Try 
                    ' UB30, UB60 and UB90 follow the same arrangement as the AR columns: three
                    ' independent reads, each with its own DBNull check and message.
                    Return CType(Me(Me.tableProjectKPI.UB30Column),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'UB30' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.UB30Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UB60() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectKPI.UB60Column),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'UB60' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.UB60Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UB90() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectKPI.UB90Column),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'UB90' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.UB90Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OldUB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectKPI.OldUBColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'OldUB' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.OldUBColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalAP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectKPI.TotalAPColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'TotalAP' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.TotalAPColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectKPI.TotalCostColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'TotalCost' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.TotalCostColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APRetention() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectKPI.APRetentionColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'APRetention' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.APRetentionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Retention() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProjectKPI.RetentionColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Retention' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.RetentionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BTD() As Decimal
            Get
                Try 
                    ' BTD is the last getter with the StrongTypingException wrapper. The Integer
                    ' properties below return the raw conversion result.
                    Return CType(Me(Me.tableProjectKPI.BTDColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'BTD' in table 'ProjectKPI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectKPI.BTDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ApprovedCODays() As Integer
            Get
                ' This Integer getter has no Try block, so a DBNull throws InvalidCastException
                ' straight to the caller. Read it only where the column is known to be filled.
                Return CType(Me(Me.tableProjectKPI.ApprovedCODaysColumn),Integer)
            End Get
            Set
                ' The Integer is boxed and handed to the row indexer, which applies the same
                ' column validation and change events as the other setters.
                Me(Me.tableProjectKPI.ApprovedCODaysColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommittedCODays() As Integer
            Get
                Return CType(Me(Me.tableProjectKPI.CommittedCODaysColumn),Integer)
            End Get
            Set
                Me(Me.tableProjectKPI.CommittedCODaysColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PendingCODays() As Integer
            Get
                ' Like ApprovedCODays and CommittedCODays, this count offers no null check of its
                ' own here. A caller that must handle DBNull can test the row with IsNull and
                ' PendingCODaysColumn before reading.
                Return CType(Me(Me.tableProjectKPI.PendingCODaysColumn),Integer)
            End Get
            Set
                Me(Me.tableProjectKPI.PendingCODaysColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InProcessCODays() As Integer
            Get
                ' InProcessCODays has no amount property of the same prefix in this class. The
                ' other three Days counts share a prefix with ApprovedCO, CommittedCO and
                ' PendingCO.
                Return CType(Me(Me.tableProjectKPI.InProcessCODaysColumn),Integer)
            End Get
            Set
                Me(Me.tableProjectKPI.InProcessCODaysColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
