' Gives typed, column-by-column access to the cells of SOVPeriodAmount and
' BudgetChangesSinceSnapshot rows in the WXData data set. Each property reads or writes one cell
' through the DataRow indexer, keyed by a DataColumn object taken from the row's cached typed
' table, and converts the stored Object to Decimal, Integer or String with CType. The cached table
' is set in the row constructor, so every accessor relies on the row having been built by its
' owning table. Columns whose getter has a Try can also have Is…Null and Set…Null members. Call
' Is…Null before reading such a column, because reading a DBNull cell throws StrongTypingException
' instead of returning a default.
Option Strict Off
Option Explicit On

Partial Public Class WXData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SOVPeriodAmountRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads and writes the WorkAmount cell as a Decimal. The getter reports an empty cell as
        ''' StrongTypingException, so code that may meet DBNull here should call IsWorkAmountNull
        ''' first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WorkAmount() As Decimal
            Get
                ' The Try turns the InvalidCastException from the cast into a typed-data-set
                ' exception. For example, after SetWorkAmountNull a read lands in the Catch
                ' instead of returning 0.
                Try 
                    ' CType from Object goes through the Visual Basic runtime conversion. A boxed
                    ' value of another numeric type, or even a numeric string, is converted to
                    ' Decimal, but DBNull.Value is not and raises InvalidCastException.
                    Return CType(Me(Me.tableSOVPeriodAmount.WorkAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The caught exception becomes the inner exception, so the underlying cast
                    ' failure stays visible. Any InvalidCastException from the cast is reported
                    ' with this DBNull message.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkAmount' in table 'SOVPeriodAmount' is DBNull.", e)
                End Try
            End Get
            Set
                ' The DataRow indexer converts the boxed value to the column's DataType and raises
                ' ColumnChanging and ColumnChanged on the table. It also moves an attached
                ' Unchanged row to Modified, so writing an identical value still marks the row as
                ' changed.
                Me(Me.tableSOVPeriodAmount.WorkAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RetentionAmount has no Try around its cast. A DBNull cell here reaches the caller as a
        ''' plain InvalidCastException rather than a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RetentionAmount() As Decimal
            Get
                ' The Decimal conversion succeeds for any convertible boxed value. It fails only
                ' when the cell holds something the runtime cannot convert, such as DBNull.Value.
                Return CType(Me(Me.tableSOVPeriodAmount.RetentionAmountColumn),Decimal)
            End Get
            Set
                ' Goes through the same indexer write path as WorkAmount: type conversion,
                ' column-change events and a RowState update.
                Me(Me.tableSOVPeriodAmount.RetentionAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StoredAmount follows the unguarded pattern, so callers get InvalidCastException directly
        ''' if the cell is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StoredAmount() As Decimal
            Get
                ' The column object comes from the typed table, so renaming the column in the
                ' schema does not change this lookup.
                Return CType(Me(Me.tableSOVPeriodAmount.StoredAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableSOVPeriodAmount.StoredAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StoredRetention is read and written like RetentionAmount, with no null translation on
        ''' the getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StoredRetention() As Decimal
            Get
                Return CType(Me(Me.tableSOVPeriodAmount.StoredRetentionColumn),Decimal)
            End Get
            Set
                ' Writing a Decimal can never store DBNull. Clearing a cell takes an explicit
                ' DBNull assignment like the one in SetWorkAmountNull.
                Me(Me.tableSOVPeriodAmount.StoredRetentionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with the guarded WorkAmount getter. It returns True exactly when reading
        ''' WorkAmount would throw because the cell is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWorkAmountNull() As Boolean
            ' DataRow.IsNull only inspects the cell and performs no conversion, so it does not
            ' throw on an empty cell the way the typed getter does.
            Return Me.IsNull(Me.tableSOVPeriodAmount.WorkAmountColumn)
        End Function
        
        ''' <summary>
        ''' Example: after WorkAmount = 250D, IsWorkAmountNull returns False and the getter returns
        ''' 250. After this call IsWorkAmountNull returns True and the getter throws
        ''' StrongTypingException until a value is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWorkAmountNull()
            ' Convert.DBNull is the same object as DBNull.Value. Storing it goes through the
            ' indexer, so it raises the same column-change events as a normal write.
            Me(Me.tableSOVPeriodAmount.WorkAmountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BudgetChangesSinceSnapshotRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DataRowBuilder has no public constructor, so instances of this row come from the owning
        ''' DataTable, for example through NewRow. The Friend modifier further limits direct
        ''' construction to this assembly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first, because it attaches the row to its table and
            ' the next line reads Me.Table.
            MyBase.New(rb)
            ' Caches the typed table once so each accessor can reach its DataColumn properties
            ' directly. The cast throws InvalidCastException if the builder's table is not a
            ' BudgetChangesSinceSnapshotDataTable.
            Me.tableBudgetChangesSinceSnapshot = CType(Me.Table,BudgetChangesSinceSnapshotDataTable)
        End Sub
        
        ''' <summary>
        ''' WBCode has no Try around its cast. A DBNull cell fails Conversions.ToString with
        ''' InvalidCastException instead of returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WBCode() As String
            Get
                Return CType(Me(Me.tableBudgetChangesSinceSnapshot.WBCodeColumn),String)
            End Get
            Set
                ' The indexer converts the string to the column's DataType and raises the table's
                ' column-change events before storing it.
                Me(Me.tableBudgetChangesSinceSnapshot.WBCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' WBAcct is unguarded in the same way as WBCode, so a DBNull cell surfaces as
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WBAcct() As String
            Get
                Return CType(Me(Me.tableBudgetChangesSinceSnapshot.WBAcctColumn),String)
            End Get
            Set
                Me(Me.tableBudgetChangesSinceSnapshot.WBAcctColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PostedAmt is guarded and paired with IsPostedAmtNull and SetPostedAmtNull. Example:
        ''' assigning 1200.50D makes the getter return 1200.50. After SetPostedAmtNull the getter
        ''' throws StrongTypingException, with the cast failure as its inner exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PostedAmt() As Decimal
            Get
                Try 
                    ' A boxed Double or Integer in the cell would be converted to Decimal here
                    ' rather than rejected. Only values the runtime cannot convert reach the
                    ' Catch.
                    Return CType(Me(Me.tableBudgetChangesSinceSnapshot.PostedAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostedAmt' in table 'BudgetChangesSinceSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a Decimal always stores a value. Use SetPostedAmtNull to return the
                ' cell to DBNull.
                Me(Me.tableBudgetChangesSinceSnapshot.PostedAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PostedQty shares PostedAmt's guard. Check IsPostedQtyNull before reading whenever the
        ''' cell may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PostedQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBudgetChangesSinceSnapshot.PostedQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostedQty' in table 'BudgetChangesSinceSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetChangesSinceSnapshot.PostedQtyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnpostedAmt uses the same guarded pattern, with IsUnpostedAmtNull and SetUnpostedAmtNull
        ''' as its null members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UnpostedAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBudgetChangesSinceSnapshot.UnpostedAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnpostedAmt' in table 'BudgetChangesSinceSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetChangesSinceSnapshot.UnpostedAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnpostedQty is guarded the same way. Its null check is IsUnpostedQtyNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UnpostedQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBudgetChangesSinceSnapshot.UnpostedQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnpostedQty' in table 'BudgetChangesSinceSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetChangesSinceSnapshot.UnpostedQtyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FACPostedAmt is read and written as a Decimal with a DBNull guard. Its null members are
        ''' IsFACPostedAmtNull and SetFACPostedAmtNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FACPostedAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBudgetChangesSinceSnapshot.FACPostedAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FACPostedAmt' in table 'BudgetChangesSinceSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetChangesSinceSnapshot.FACPostedAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FACPostedQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBudgetChangesSinceSnapshot.FACPostedQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FACPostedQty' in table 'BudgetChangesSinceSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetChangesSinceSnapshot.FACPostedQtyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FACUnpostedAmt follows the same guarded Decimal pattern as the other amount columns of
        ''' this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FACUnpostedAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBudgetChangesSinceSnapshot.FACUnpostedAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FACUnpostedAmt' in table 'BudgetChangesSinceSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetChangesSinceSnapshot.FACUnpostedAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FACUnpostedQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBudgetChangesSinceSnapshot.FACUnpostedQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FACUnpostedQty' in table 'BudgetChangesSinceSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetChangesSinceSnapshot.FACUnpostedQtyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RevCnt converts the cell to Integer through the Visual Basic runtime, which rounds
        ''' fractional values. A boxed Decimal 3.6 would be returned as 4, while DBNull ends in
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RevCnt() As Integer
            Get
                Try 
                    ' Conversions.ToInteger also raises OverflowException for values outside the
                    ' Integer range. That exception is not caught here, so it reaches the caller
                    ' unchanged.
                    Return CType(Me(Me.tableBudgetChangesSinceSnapshot.RevCntColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RevCnt' in table 'BudgetChangesSinceSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetChangesSinceSnapshot.RevCntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RevMask is read as an Integer with the same DBNull guard as RevCnt. The getter returns
        ''' the stored value as is, with no interpretation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RevMask() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBudgetChangesSinceSnapshot.RevMaskColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RevMask' in table 'BudgetChangesSinceSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetChangesSinceSnapshot.RevMaskColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FirstDocNo is a string column, but it still throws on DBNull instead of returning
        ''' Nothing. Test IsFirstDocNoNull before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirstDocNo() As String
            Get
                Try 
                    ' Conversions.ToString returns strings unchanged and converts other
                    ' convertible values to text, but it rejects DBNull.Value with
                    ' InvalidCastException.
                    Return CType(Me(Me.tableBudgetChangesSinceSnapshot.FirstDocNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstDocNo' in table 'BudgetChangesSinceSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetChangesSinceSnapshot.FirstDocNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TargetEAC and the Target members after it are guarded Decimals. Each one reports an
        ''' empty cell with a StrongTypingException that names its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TargetEAC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBudgetChangesSinceSnapshot.TargetEACColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TargetEAC' in table 'BudgetChangesSinceSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetChangesSinceSnapshot.TargetEACColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TargetQTY is paired with IsTargetQTYNull at the end of the class for pre-read checks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TargetQTY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBudgetChangesSinceSnapshot.TargetQTYColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TargetQTY' in table 'BudgetChangesSinceSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetChangesSinceSnapshot.TargetQTYColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TargetFAC uses the guarded getter. Writing it stores the value through the indexer like
        ''' every other setter in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TargetFAC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBudgetChangesSinceSnapshot.TargetFACColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TargetFAC' in table 'BudgetChangesSinceSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetChangesSinceSnapshot.TargetFACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TargetFACQTY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBudgetChangesSinceSnapshot.TargetFACQTYColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TargetFACQTY' in table 'BudgetChangesSinceSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetChangesSinceSnapshot.TargetFACQTYColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TargetActual follows the guarded Decimal pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TargetActual() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBudgetChangesSinceSnapshot.TargetActualColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TargetActual' in table 'BudgetChangesSinceSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetChangesSinceSnapshot.TargetActualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TargetActQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBudgetChangesSinceSnapshot.TargetActQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TargetActQty' in table 'BudgetChangesSinceSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetChangesSinceSnapshot.TargetActQtyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TargetOpenCMT is guarded the same way. A DBNull cell gives a StrongTypingException
        ''' naming TargetOpenCMT.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TargetOpenCMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBudgetChangesSinceSnapshot.TargetOpenCMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TargetOpenCMT' in table 'BudgetChangesSinceSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetChangesSinceSnapshot.TargetOpenCMTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TargetCMTQty is the last typed property of this row and is guarded like the other Target
        ''' members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TargetCMTQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBudgetChangesSinceSnapshot.TargetCMTQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TargetCMTQty' in table 'BudgetChangesSinceSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBudgetChangesSinceSnapshot.TargetCMTQtyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when PostedAmt holds DBNull. Reading PostedAmt succeeds only when this
        ''' returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPostedAmtNull() As Boolean
            Return Me.IsNull(Me.tableBudgetChangesSinceSnapshot.PostedAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPostedAmtNull()
            ' Clears PostedAmt through the indexer, so column-change events fire and an attached
            ' Unchanged row becomes Modified.
            Me(Me.tableBudgetChangesSinceSnapshot.PostedAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for PostedQty. DataRow.IsNull inspects the cell without converting it, so it
        ''' does not throw on an empty cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPostedQtyNull() As Boolean
            Return Me.IsNull(Me.tableBudgetChangesSinceSnapshot.PostedQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPostedQtyNull()
            Me(Me.tableBudgetChangesSinceSnapshot.PostedQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for UnpostedAmt, the counterpart of the guarded UnpostedAmt getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUnpostedAmtNull() As Boolean
            Return Me.IsNull(Me.tableBudgetChangesSinceSnapshot.UnpostedAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUnpostedAmtNull()
            ' After this call UnpostedAmt throws StrongTypingException until a Decimal is assigned
            ' again.
            Me(Me.tableBudgetChangesSinceSnapshot.UnpostedAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUnpostedQtyNull() As Boolean
            Return Me.IsNull(Me.tableBudgetChangesSinceSnapshot.UnpostedQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUnpostedQtyNull()
            Me(Me.tableBudgetChangesSinceSnapshot.UnpostedQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for FACPostedAmt. Test it before reading FACPostedAmt on rows where that cell
        ''' may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFACPostedAmtNull() As Boolean
            Return Me.IsNull(Me.tableBudgetChangesSinceSnapshot.FACPostedAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFACPostedAmtNull()
            Me(Me.tableBudgetChangesSinceSnapshot.FACPostedAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFACPostedQtyNull() As Boolean
            Return Me.IsNull(Me.tableBudgetChangesSinceSnapshot.FACPostedQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFACPostedQtyNull()
            ' Clears FACPostedQty. Its getter then fails until a new value is written.
            Me(Me.tableBudgetChangesSinceSnapshot.FACPostedQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFACUnpostedAmtNull() As Boolean
            Return Me.IsNull(Me.tableBudgetChangesSinceSnapshot.FACUnpostedAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFACUnpostedAmtNull()
            Me(Me.tableBudgetChangesSinceSnapshot.FACUnpostedAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFACUnpostedQtyNull() As Boolean
            Return Me.IsNull(Me.tableBudgetChangesSinceSnapshot.FACUnpostedQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFACUnpostedQtyNull()
            Me(Me.tableBudgetChangesSinceSnapshot.FACUnpostedQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for RevCnt. A True result means reading RevCnt would throw rather than return
        ''' 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRevCntNull() As Boolean
            Return Me.IsNull(Me.tableBudgetChangesSinceSnapshot.RevCntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRevCntNull()
            Me(Me.tableBudgetChangesSinceSnapshot.RevCntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRevMaskNull() As Boolean
            Return Me.IsNull(Me.tableBudgetChangesSinceSnapshot.RevMaskColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRevMaskNull()
            ' Clears RevMask. Afterwards IsRevMaskNull returns True and the RevMask getter throws
            ' StrongTypingException.
            Me(Me.tableBudgetChangesSinceSnapshot.RevMaskColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFirstDocNoNull() As Boolean
            ' Null test for FirstDocNo. It is needed even though the column is a string, because
            ' the getter does not map DBNull to Nothing.
            Return Me.IsNull(Me.tableBudgetChangesSinceSnapshot.FirstDocNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFirstDocNoNull()
            Me(Me.tableBudgetChangesSinceSnapshot.FirstDocNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTargetEACNull() As Boolean
            Return Me.IsNull(Me.tableBudgetChangesSinceSnapshot.TargetEACColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTargetEACNull()
            ' Example: after TargetEAC = 500D, this call makes IsTargetEACNull return True, and
            ' reading TargetEAC then throws StrongTypingException.
            Me(Me.tableBudgetChangesSinceSnapshot.TargetEACColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTargetQTYNull() As Boolean
            ' Null test for TargetQTY. It checks the cell through the cached table's column object
            ' like the other Is…Null members.
            Return Me.IsNull(Me.tableBudgetChangesSinceSnapshot.TargetQTYColumn)
        End Function
        
    End Class
    
End Class
