' Gives calling code a typed view of one record of the DocItemTask table inside the PMData
' DataSet, so callers work with String, Decimal, Short, Integer, Boolean, Guid and Date values
' instead of Object. Each property is a thin pass-through. The getter reads the row's indexer
' using a column object from the owning table field and converts the result. The setter writes
' back through the same indexer, where DataRow applies column typing, constraints and change
' tracking. Most getters turn a DBNull cell into a StrongTypingException that names the column,
' but four let the raw conversion error escape.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class PMData
    Inherits DataSet


    Partial Public Class DocItemTaskRow
        Inherits DataRow

        ''' <summary>
        ''' Holds the owning typed table, and every accessor below reads its column object
        ''' (LaborClassColumn, UOMColumn and so on) from this field. If it is Nothing, each property
        ''' fails with NullReferenceException before any cell is read. Passing a DataColumn object
        ''' to the indexer, rather than a column name, avoids a name lookup on every access.
        ''' </summary>
        Private tableDocItemTask As DocItemTaskDataTable

        ''' <summary>
        ''' Pattern shared by every nullable property in this class. CType on the Object returned by
        ''' the indexer calls the runtime conversion, which throws InvalidCastException when the
        ''' cell holds DBNull. The Catch rethrows that as StrongTypingException. Exceptions of any
        ''' other type reach the caller unchanged, for example DeletedRowInaccessibleException when
        ''' the row has been deleted.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LaborClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.LaborClassColumn),String)
                Catch e As InvalidCastException
                    ' The message text always mentions DBNull. The caught exception is passed as
                    ' the inner exception, so its type and stack trace are still available for
                    ' diagnosis.
                    Throw New StrongTypingException("The value for column 'LaborClass' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events and moves an Unchanged row to Modified, so the change is picked up by a
                ' later update of the table. DataRow, not this setter, enforces the column's
                ' ReadOnly flag and MaxLength.
                Me(Me.tableDocItemTask.LaborClassColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The text is returned exactly as stored, with no trimming or case folding here, so "ea"
        ''' and "EA" read back as different values.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UOM() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.UOMColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UOM' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.UOMColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' To read a cell that may be empty without relying on the exception, call IsNull on the
        ''' row with the same column object before reading this property.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RetentionMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.RetentionMethodColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'RetentionMethod' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.RetentionMethodColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vendor() As String
            Get
                Try 
                    ' An empty string in this column is a real value and reads back as "". Only
                    ' DBNull triggers the StrongTypingException path.
                    Return CType(Me(Me.tableDocItemTask.VendorColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Vendor' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.VendorColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.ProjectReferenceColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ProjectReference' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.ProjectReferenceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This getter has no Try block, unlike the nullable ones above. A DBNull cell therefore
        ''' surfaces as a plain InvalidCastException with no column name, and code that catches only
        ''' StrongTypingException will not intercept it.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemPercent() As Short
            Get
                Return CType(Me(Me.tableDocItemTask.ItemPercentColumn),Short)
            End Get
            Set
                ' No range check happens in either direction, so assigning 150 or -5 is handed to
                ' the row unchanged; any limit has to come from a column constraint or from
                ' callers.
                Me(Me.tableDocItemTask.ItemPercentColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The Decimal is returned with the scale it was stored with, so a cell holding 12.50 reads
        ''' back as 12.50D rather than as a rounded or floating-point value.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.QuantityColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Quantity' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.QuantityColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The amount columns are independent cells. Setting one never recalculates another inside
        ''' this row class.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RevenueAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.RevenueAmountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'RevenueAmount' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.RevenueAmountColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rate() As Decimal
            Get
                Try 
                    ' Rate is read on its own. With Quantity 10 and Rate 25.00, nothing here
                    ' produces 250.00: RevenueAmount keeps whatever value was last assigned until
                    ' other code sets it.
                    Return CType(Me(Me.tableDocItemTask.RateColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Rate' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.RateColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExpenseAmount() As Decimal
            Get
                Try 
                    ' A DBNull in one amount column does not affect reads of the others. Only the
                    ' property for the empty column throws.
                    Return CType(Me(Me.tableDocItemTask.ExpenseAmountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ExpenseAmount' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.ExpenseAmountColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StoredAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.StoredAmountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'StoredAmount' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.StoredAmountColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WorkAmount() As Decimal
            Get
                Try 
                    ' Code that sums several amounts, for example WorkAmount plus StoredAmount,
                    ' stops at the first empty cell it reads, because that getter throws before
                    ' the addition happens.
                    Return CType(Me(Me.tableDocItemTask.WorkAmountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'WorkAmount' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.WorkAmountColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' RetentionAmount and SMRetentionAmount are separate columns. Writing either one leaves
        ''' the other untouched, so keeping them consistent is the caller's job.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RetentionAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.RetentionAmountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'RetentionAmount' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.RetentionAmountColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SMRetentionAmount() As Decimal
            Get
                Try 
                    ' On a DBNull cell, the rethrow identifies the column as 'SMRetentionAmount',
                    ' which distinguishes it from the RetentionAmount failure above.
                    Return CType(Me(Me.tableDocItemTask.SMRetentionAmountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SMRetentionAmount' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.SMRetentionAmountColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SOVWork() As Decimal
            Get
                Try 
                    ' SOVWork and SOVMaterials are read and written separately. No total of the
                    ' two is kept or checked here.
                    Return CType(Me(Me.tableDocItemTask.SOVWorkColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SOVWork' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.SOVWorkColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SOVMaterials() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.SOVMaterialsColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SOVMaterials' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.SOVMaterialsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' MarkupRate is read without consulting MarkupControl, so a rate is returned whether or
        ''' not that flag is set.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MarkupRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.MarkupRateColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MarkupRate' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.MarkupRateColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.csAmountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'csAmount' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a Decimal goes through the row's conversion to the column's DataType.
                ' A value the column cannot hold is rejected by DataRow with an exception, not
                ' silently altered here.
                Me(Me.tableDocItemTask.csAmountColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.csValueColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'csValue' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.csValueColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.csQtyColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'csQty' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.csQtyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CType from Object to Integer uses run-time conversion. If the cell ever held a
        ''' fractional number such as 2.5, it would come back as 2 by banker's rounding rather than
        ''' failing.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.csNumberColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'csNumber' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.csNumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Like ItemPercent, this Boolean getter has no Try block. A DBNull cell throws
        ''' InvalidCastException, and False is never substituted, so an unset flag cannot be
        ''' mistaken for False.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MarkupControl() As Boolean
            Get
                Return CType(Me(Me.tableDocItemTask.MarkupControlColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocItemTask.MarkupControlColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csCheck() As Boolean
            Get
                Return CType(Me(Me.tableDocItemTask.csCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocItemTask.csCheckColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csFlag() As Boolean
            Get
                ' The flag is read independently of csCheck and MarkupControl. Nothing here makes
                ' the three flags depend on each other.
                Return CType(Me(Me.tableDocItemTask.csFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocItemTask.csFlagColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Note and csNote are separate columns. Writing one never copies text into the other.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.NoteColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Note' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.NoteColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.csNoteColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'csNote' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.csNoteColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.csCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'csCode' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.csCodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The String properties from here to csString240 all follow the LaborClass pattern and do
        ''' no length check themselves. DataRow throws when text exceeds a column's MaxLength, if
        ''' one is set.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString016() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.csString016Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'csString016' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.csString016Column) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString030() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.csString030Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'csString030' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.csString030Column) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString040() As String
            Get
                Try 
                    ' Because the getter only converts, an over-long value cannot be read back
                    ' truncated. Any such value was already rejected when the setter wrote it.
                    Return CType(Me(Me.tableDocItemTask.csString040Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'csString040' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.csString040Column) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString050() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.csString050Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'csString050' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.csString050Column) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString060() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.csString060Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'csString060' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.csString060Column) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString080() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.csString080Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'csString080' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.csString080Column) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString100() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.csString100Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'csString100' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.csString100Column) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString120() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.csString120Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'csString120' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.csString120Column) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csString240() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.csString240Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'csString240' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.csString240Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Converting to System.Guid is an unbox with no text parsing, so the cell must already
        ''' hold a Guid object. Any InvalidCastException is reported with the DBNull message.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csContactKey() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.csContactKeyColumn),System.Guid)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'csContactKey' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.csContactKeyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The Guid is returned by value, so changing the returned copy does not alter the row.
        ''' Only the setter writes a new key into the cell.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csKey() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.csKeyColumn),System.Guid)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'csKey' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.csKeyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The DateTime is returned as stored, including its time part and Kind. No conversion to
        ''' local time or UTC happens in this getter.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.csDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'csDate' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocItemTask.csDateColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property csWhen() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocItemTask.csWhenColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'csWhen' in table 'DocItemTask' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any change to the Kind of the assigned DateTime is governed by the column's
                ' DateTimeMode in DataRow, not by this setter, which only forwards the value.
                Me(Me.tableDocItemTask.csWhenColumn) = value
            End Set
        End Property
    End Class

End Class
