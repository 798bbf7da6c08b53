' Gives each ProjectTranDetail row typed access to its columns. Every property reads the row's own
' DataRow indexer with a column object taken from tableProjectTranDetail, converts the stored
' Object to the declared type, and rethrows a failed conversion as a StrongTypingException. Each
' setter writes the value back through the same indexer. A typed getter cannot hand back DBNull,
' so the Is...Null and Set...Null methods let callers test or clear their columns without going
' through a conversion. All members depend on tableProjectTranDetail being set and holding these
' column objects; if it is Nothing, every call fails with NullReferenceException. With Option
' Strict Off the conversions and assignments compile without explicit narrowing checks, while
' Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports System.Diagnostics

Partial Public Class WXData
    Inherits DataSet
    
    Partial Public Class ProjectTranDetailRow
        Inherits DataRow
        
        ''' <summary>
        ''' voucher_num sets the shape that every typed property in this class repeats. The debugger
        ''' steps over it, and it is marked as produced by the TypedDataSetGenerator, so a hand edit
        ''' to one property should keep the same read, convert and wrap steps as its siblings.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property voucher_num() As String
            Get
                ' The Try covers only the conversion. Other exceptions pass to the caller
                ' unchanged, such as reading a deleted row or using a column object that does not
                ' belong to this row's table.
                Try 
                    ' Worked case: a stored "A100" comes back as "A100". A stored DBNull makes
                    ' VB's conversion to String throw InvalidCastException, which the Catch below
                    ' turns into the typed exception.
                    Return CType(Me(Me.tableProjectTranDetail.voucher_numColumn),String)
                Catch e As InvalidCastException
                    ' StrongTypingException derives from DataException and keeps the
                    ' InvalidCastException as its inner exception, so the original cause stays
                    ' visible. Callers that can meet empty columns should test for DBNull before
                    ' reading instead of relying on this throw.
                    Throw New StrongTypingException("The value for column 'voucher_num' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter goes through DataRow's indexer, so it raises the table's
                ' ColumnChanging and ColumnChanged events. Inside BeginEdit the value is held as a
                ' proposed value. The indexer throws if the row is deleted or if the value cannot
                ' be stored in the column's type. Nothing here checks the value first.
                Me(Me.tableProjectTranDetail.voucher_numColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property emp_name() As String
            Get
                Try 
                    ' An empty string stored in the column returns normally as "", and only DBNull
                    ' leads to the exception. So "" and no value are two different states for
                    ' anyone reading emp_name.
                    Return CType(Me(Me.tableProjectTranDetail.emp_nameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'emp_name' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.emp_nameColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property name() As String
            Get
                Try 
                    ' The lookup uses a DataColumn reference rather than a name string, which
                    ' skips the search by name that the string overload of the indexer would do on
                    ' each read.
                    Return CType(Me(Me.tableProjectTranDetail.nameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'name' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.nameColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property equip_id() As String
            Get
                Try 
                    ' When an edit is open on the row, the indexer's default version is the
                    ' proposed one. A value just written by the setter therefore reads back at
                    ' once, even before EndEdit.
                    Return CType(Me(Me.tableProjectTranDetail.equip_idColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'equip_id' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.equip_idColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property invtid() As String
            Get
                Try 
                    ' The getter applies no trimming or padding, so trailing spaces or mixed case
                    ' in the stored text come back exactly as stored.
                    Return CType(Me(Me.tableProjectTranDetail.invtidColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'invtid' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.invtidColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lotsernbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.lotsernbrColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'lotsernbr' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.lotsernbrColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property siteid() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.siteidColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'siteid' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.siteidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' tr_id11 through tr_id21 repeat the String pattern for eleven columns. Each reads and
        ''' writes only its own column object, so changing one property leaves the others untouched.
        ''' Each exception message names its own column.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id11() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id11Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tr_id11' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id11Column) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id12() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id12Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tr_id12' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id12Column) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id13() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id13Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tr_id13' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id13Column) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id14() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id14Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tr_id14' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id14Column) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id15() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id15Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tr_id15' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id15Column) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id16() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id16Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tr_id16' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id16Column) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id17() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id17Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tr_id17' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id17Column) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id18() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id18Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tr_id18' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id18Column) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id19() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id19Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tr_id19' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id19Column) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id20() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id20Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tr_id20' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id20Column) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id21() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_id21Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tr_id21' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_id21Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' tr_id22 is the only Date property in this class. Date is a value type, so the getter
        ''' never returns Nothing. A missing value can only surface as the StrongTypingException
        ''' below, never as a default date.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_id22() As Date
            Get
                Try 
                    ' A stored DateTime comes back unchanged. A DBNull in the column makes the
                    ' conversion throw InvalidCastException, which is caught in the same way as
                    ' for the String columns.
                    Return CType(Me(Me.tableProjectTranDetail.tr_id22Column),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tr_id22' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a Date boxes a copy into the row. Later changes to the caller's
                ' variable do not reach the column.
                Me(Me.tableProjectTranDetail.tr_id22Column) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_status2() As String
            Get
                Try 
                    ' tr_status2 and tr_status3 are separate String columns. No link between them
                    ' is enforced here, and setting one neither checks nor updates the other.
                    Return CType(Me(Me.tableProjectTranDetail.tr_status2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tr_status2' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_status2Column) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tr_status3() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.tr_status3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'tr_status3' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.tr_status3Column) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property whseloc() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.whselocColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'whseloc' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.whselocColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Descr() As String
            Get
                Try 
                    ' Descr and DocTitle return their text as stored. Neither getter substitutes a
                    ' placeholder for DBNull, so code that shows them has to test for DBNull
                    ' before reading.
                    Return CType(Me(Me.tableProjectTranDetail.DescrColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Descr' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.DescrColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsXTS returns a Boolean, but a DBNull in this column does not read as False. It raises
        ''' the StrongTypingException, so callers that want False for a missing value must test for
        ''' DBNull themselves.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsXTS() As Boolean
            Get
                Try 
                    ' With Option Strict Off, CType to Boolean uses VB's runtime conversion. A
                    ' stored Boolean passes through as is, while DBNull throws
                    ' InvalidCastException and lands in the Catch.
                    Return CType(Me(Me.tableProjectTranDetail.IsXTSColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'IsXTS' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.IsXTSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DocMasterKey holds a System.Guid, which is a structure. A read either yields a Guid or
        ''' throws; it never yields Nothing.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocMasterKey() As System.Guid
            Get
                Try 
                    ' CType to Guid unboxes the stored object. A boxed Guid succeeds, and DBNull
                    ' throws InvalidCastException, which the Catch wraps.
                    Return CType(Me(Me.tableProjectTranDetail.DocMasterKeyColumn),System.Guid)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DocMasterKey' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                ' Guid.Empty is written as an ordinary value, not as DBNull. A row holding
                ' Guid.Empty reads back without an exception.
                Me(Me.tableProjectTranDetail.DocMasterKeyColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.DocTitleColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DocTitle' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.DocTitleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The three Acct_ properties follow the same String pattern. Each exception message names
        ''' its own column, so the text shows which of them held DBNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Acct_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.Acct_TypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acct_Type' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.Acct_TypeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Acct_TranClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.Acct_TranClassColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acct_TranClass' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.Acct_TranClassColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Acct_Class() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectTranDetail.Acct_ClassColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Acct_Class' in table 'ProjectTranDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectTranDetail.Acct_ClassColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The null tests from here on cover columns that have no typed property in this class.
        ''' Each calls DataRow.IsNull on the column object, which returns True only when the default
        ''' version holds DBNull. No conversion is involved, so no StrongTypingException can arise.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsacctNull() As Boolean
            Return Me.IsNull(Me.tableProjectTranDetail.acctColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetacctNull()
            ' Convert.DBNull is the same object as DBNull.Value, so after this call IsacctNull
            ' returns True. The write goes through the indexer like any other, so it raises the
            ' same column-change events. The column's AllowDBNull setting decides whether DBNull
            ' is accepted.
            Me(Me.tableProjectTranDetail.acctColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isalloc_flagNull() As Boolean
            ' Worked case: a row from NewRow takes each column's DefaultValue, which is DBNull
            ' unless the column sets another default. So this returns True until something is
            ' assigned.
            Return Me.IsNull(Me.tableProjectTranDetail.alloc_flagColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setalloc_flagNull()
            Me(Me.tableProjectTranDetail.alloc_flagColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsamountNull() As Boolean
            ' Zero and DBNull are different here. An amount stored as 0 makes this return False,
            ' and only the absence of any value returns True.
            Return Me.IsNull(Me.tableProjectTranDetail.amountColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetamountNull()
            ' Inside BeginEdit, the DBNull written here stays a proposed value until EndEdit, and
            ' CancelEdit restores the previous value.
            Me(Me.tableProjectTranDetail.amountColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBaseCuryIdNull() As Boolean
            Return Me.IsNull(Me.tableProjectTranDetail.BaseCuryIdColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBaseCuryIdNull()
            Me(Me.tableProjectTranDetail.BaseCuryIdColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbatch_idNull() As Boolean
            ' Each test is independent. Checking batch_id says nothing about batch_type or
            ' bill_batch_id, which have their own pairs below.
            Return Me.IsNull(Me.tableProjectTranDetail.batch_idColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbatch_idNull()
            ' Only the named column is cleared. The other batch columns and the rest of the row
            ' keep their values.
            Me(Me.tableProjectTranDetail.batch_idColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbatch_typeNull() As Boolean
            Return Me.IsNull(Me.tableProjectTranDetail.batch_typeColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbatch_typeNull()
            Me(Me.tableProjectTranDetail.batch_typeColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbill_batch_idNull() As Boolean
            Return Me.IsNull(Me.tableProjectTranDetail.bill_batch_idColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbill_batch_idNull()
            Me(Me.tableProjectTranDetail.bill_batch_idColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCpnyIdNull() As Boolean
            Return Me.IsNull(Me.tableProjectTranDetail.CpnyIdColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCpnyIdNull()
            Me(Me.tableProjectTranDetail.CpnyIdColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscrtd_datetimeNull() As Boolean
            ' IsNull compares only against DBNull, not against a minimum or default value. A
            ' column holding any real value, even the smallest its type allows, reports False.
            Return Me.IsNull(Me.tableProjectTranDetail.crtd_datetimeColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcrtd_datetimeNull()
            Me(Me.tableProjectTranDetail.crtd_datetimeColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscrtd_progNull() As Boolean
            Return Me.IsNull(Me.tableProjectTranDetail.crtd_progColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcrtd_progNull()
            Me(Me.tableProjectTranDetail.crtd_progColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscrtd_userNull() As Boolean
            ' Like the other tests, this only reads. It changes neither RowState nor any column
            ' value, and calling it repeatedly gives the same answer until the column is written.
            Return Me.IsNull(Me.tableProjectTranDetail.crtd_userColumn)
        End Function
        
    End Class
    
End Class
