' Defines a typed table, nested in a DataSet subclass, that holds project commitment detail rows
' and gives callers typed access to its columns and rows. Each column property returns a
' DataColumn field that InitVars fills by looking the column up by name, so those properties only
' work after InitVars has run against a populated Columns collection. Rows enter in one of two
' ways: the overload that attaches a ready-made typed row, or the overload that builds a row from
' 62 positional values through ItemArray. Clone relies on CreateInstance to produce the typed
' subclass, then calls InitVars so the copy's cached columns refer to its own schema.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class PMData
    Inherits DataSet
    
    Partial Public Class ProjectCommitDetailDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Returns the cached field instead of searching Columns by name on each call. It is
        ''' Nothing until InitVars has run, or when no column named fiscalno exists, and indexing a
        ''' row with it then fails.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fiscalnoColumn() As DataColumn
            Get
                Return Me.columnfiscalno
            End Get
        End Property
        
        ''' <summary>
        ''' The positional Add overload takes gl_acct and gl_subacct as two separate String
        ''' arguments, the 30th and 31st of its values. If the schema follows that order, they land
        ''' in ordinals 29 and 30.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gl_acctColumn() As DataColumn
            Get
                Return Me.columngl_acct
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gl_subacctColumn() As DataColumn
            Get
                Return Me.columngl_subacct
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lupd_datetimeColumn() As DataColumn
            Get
                ' The positional Add overload takes lupd_datetime as a Date, which is a value
                ' type, so a caller cannot pass DBNull for it there. Passing Nothing supplies
                ' Date.MinValue, so a null has to be set on the returned row afterwards.
                Return Me.columnlupd_datetime
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lupd_progColumn() As DataColumn
            Get
                Return Me.columnlupd_prog
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property lupd_userColumn() As DataColumn
            Get
                Return Me.columnlupd_user
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property part_numberColumn() As DataColumn
            Get
                Return Me.columnpart_number
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pjt_entityColumn() As DataColumn
            Get
                Return Me.columnpjt_entity
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property po_dateColumn() As DataColumn
            Get
                Return Me.columnpo_date
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property projectColumn() As DataColumn
            Get
                Return Me.columnproject
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property promise_dateColumn() As DataColumn
            Get
                ' promise_date, po_date and request_date are each Date parameters of the
                ' positional Add overload. Like lupd_datetime, they always receive a concrete date
                ' through that path.
                Return Me.columnpromise_date
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property purchase_order_numColumn() As DataColumn
            Get
                Return Me.columnpurchase_order_num
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property request_dateColumn() As DataColumn
            Get
                Return Me.columnrequest_date
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property system_cdColumn() As DataColumn
            Get
                Return Me.columnsystem_cd
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tr_commentColumn() As DataColumn
            Get
                Return Me.columntr_comment
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tr_statusColumn() As DataColumn
            Get
                Return Me.columntr_status
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property unitsColumn() As DataColumn
            Get
                ' units is a Double parameter of the positional Add overload, so passing Nothing
                ' there supplies 0 rather than a missing value.
                Return Me.columnunits
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property unit_of_measureColumn() As DataColumn
            Get
                Return Me.columnunit_of_measure
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property user1Column() As DataColumn
            Get
                ' The user columns do not share one type in the Add overload. user1 and user2 are
                ' Strings, while user3 and user4 are Doubles, so the common prefix says nothing
                ' about what a column accepts.
                Return Me.columnuser1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property user2Column() As DataColumn
            Get
                Return Me.columnuser2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property user3Column() As DataColumn
            Get
                Return Me.columnuser3
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property user4Column() As DataColumn
            Get
                Return Me.columnuser4
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vendor_numColumn() As DataColumn
            Get
                Return Me.columnvendor_num
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property voucher_lineColumn() As DataColumn
            Get
                Return Me.columnvoucher_line
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property voucher_numColumn() As DataColumn
            Get
                ' voucher_num is passed as a String, but voucher_line and detail_num are Integers.
                ' Integer values get the same value-type treatment in the Add overload: Nothing
                ' becomes 0.
                Return Me.columnvoucher_num
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tstampColumn() As DataColumn
            Get
                ' The Add overload takes tstamp as a Byte array. It is the only array-typed value
                ' among the positional arguments.
                Return Me.columntstamp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property emp_nameColumn() As DataColumn
            Get
                Return Me.columnemp_name
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nameColumn() As DataColumn
            Get
                ' This is a data column called name and is separate from the table's own
                ' TableName. It is also distinct from emp_name, which is a second String column.
                Return Me.columnname
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property descrColumn() As DataColumn
            Get
                Return Me.columndescr
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocMasterKeyColumn() As DataColumn
            Get
                ' DocMasterKey is a Guid parameter of the positional Add overload. Because Guid is
                ' a value type, that overload cannot leave this column null.
                Return Me.columnDocMasterKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocTitleColumn() As DataColumn
            Get
                Return Me.columnDocTitle
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Acct_TypeColumn() As DataColumn
            Get
                Return Me.columnAcct_Type
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Acct_TranClassColumn() As DataColumn
            Get
                Return Me.columnAcct_TranClass
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Acct_ClassColumn() As DataColumn
            Get
                ' Acct_Type, Acct_TranClass and Acct_Class are the last three values in the Add
                ' overload's array, so in schema order they must be the final three columns.
                Return Me.columnAcct_Class
            End Get
        End Property
        
        ''' <summary>
        ''' Count equals Rows.Count. Rows still holds rows marked Deleted until AcceptChanges, so
        ''' this can be larger than the number of rows a DataView shows. Browsable(False) keeps the
        ''' property out of design-time property grids.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' As the default property, this lets table(i) return a typed row. An index outside 0 to
        ''' Count-1 raises an exception from the row collection. The cast assumes every row is a
        ''' ProjectCommitDetailRow, the same assumption both Add overloads make.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProjectCommitDetailRow
            Get
                Return CType(Me.Rows(index),ProjectCommitDetailRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjectCommitDetailRowChanging As ProjectCommitDetailRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjectCommitDetailRowChanged As ProjectCommitDetailRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjectCommitDetailRowDeleting As ProjectCommitDetailRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjectCommitDetailRowDeleted As ProjectCommitDetailRowChangeEventHandler
        
        ''' <summary>
        ''' DataRowCollection.Add throws ArgumentException when the row already belongs to this
        ''' table or another one, so the row should be a detached row from this table's NewRow. A
        ''' constraint violation also throws, and the row is then not added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddProjectCommitDetailRow(ByVal row As ProjectCommitDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row and attaches it in one call. Apart from tstamp, every argument that is not
        ''' a String is a value type, so numeric, date, integer and Guid columns always get a
        ''' concrete value through this overload, never DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddProjectCommitDetailRow( _
                    ByVal acct As String,  _
                    ByVal amount As Double,  _
                    ByVal BaseCuryId As String,  _
                    ByVal batch_id As String,  _
                    ByVal batch_type As String,  _
                    ByVal bill_batch_id As String,  _
                    ByVal cd_id01 As String,  _
                    ByVal cd_id02 As String,  _
                    ByVal cd_id03 As String,  _
                    ByVal cd_id04 As String,  _
                    ByVal cd_id05 As String,  _
                    ByVal cd_id06 As Double,  _
                    ByVal cd_id07 As Double,  _
                    ByVal cd_id08 As Date,  _
                    ByVal cd_id09 As Date,  _
                    ByVal cd_id10 As Integer,  _
                    ByVal cpnyId As String,  _
                    ByVal crtd_datetime As Date,  _
                    ByVal crtd_prog As String,  _
                    ByVal crtd_user As String,  _
                    ByVal CuryEffDate As Date,  _
                    ByVal CuryId As String,  _
                    ByVal CuryMultDiv As String,  _
                    ByVal CuryRate As Double,  _
                    ByVal CuryRateType As String,  _
                    ByVal CuryTranamt As Double,  _
                    ByVal data1 As String,  _
                    ByVal detail_num As Integer,  _
                    ByVal fiscalno As String,  _
                    ByVal gl_acct As String,  _
                    ByVal gl_subacct As String,  _
                    ByVal lupd_datetime As Date,  _
                    ByVal lupd_prog As String,  _
                    ByVal lupd_user As String,  _
                    ByVal part_number As String,  _
                    ByVal pjt_entity As String,  _
                    ByVal po_date As Date,  _
                    ByVal project As String,  _
                    ByVal promise_date As Date,  _
                    ByVal purchase_order_num As String,  _
                    ByVal request_date As Date,  _
                    ByVal system_cd As String,  _
                    ByVal tr_comment As String,  _
                    ByVal tr_status As String,  _
                    ByVal units As Double,  _
                    ByVal unit_of_measure As String,  _
                    ByVal user1 As String,  _
                    ByVal user2 As String,  _
                    ByVal user3 As Double,  _
                    ByVal user4 As Double,  _
                    ByVal vendor_num As String,  _
                    ByVal voucher_line As Integer,  _
                    ByVal voucher_num As String,  _
                    ByVal tstamp() As Byte,  _
                    ByVal emp_name As String,  _
                    ByVal name As String,  _
                    ByVal descr As String,  _
                    ByVal DocMasterKey As System.Guid,  _
                    ByVal DocTitle As String,  _
                    ByVal Acct_Type As String,  _
                    ByVal Acct_TranClass As String,  _
                    ByVal Acct_Class As String) As ProjectCommitDetailRow
            ' NewRow creates a detached row that carries this table's schema and column defaults.
            ' The cast assumes this table's NewRow produces the typed row class, and the row is
            ' not in Rows until the Add below.
            Dim rowProjectCommitDetailRow As ProjectCommitDetailRow = CType(Me.NewRow,ProjectCommitDetailRow)
            ' ItemArray assigns by position: element 0 goes to column ordinal 0, and so on. acct
            ' lands in ordinal 0 and Acct_Class in ordinal 61 only if the schema's columns are in
            ' exactly this order. Reordering either side moves values into the wrong columns, or
            ' makes type conversion fail. An array longer than the column count throws
            ' ArgumentException.
            Dim columnValuesArray() As Object = New Object() {acct, amount, BaseCuryId, batch_id, batch_type, bill_batch_id, cd_id01, cd_id02, cd_id03, cd_id04, cd_id05, cd_id06, cd_id07, cd_id08, cd_id09, cd_id10, cpnyId, crtd_datetime, crtd_prog, crtd_user, CuryEffDate, CuryId, CuryMultDiv, CuryRate, CuryRateType, CuryTranamt, data1, detail_num, fiscalno, gl_acct, gl_subacct, lupd_datetime, lupd_prog, lupd_user, part_number, pjt_entity, po_date, project, promise_date, purchase_order_num, request_date, system_cd, tr_comment, tr_status, units, unit_of_measure, user1, user2, user3, user4, vendor_num, voucher_line, voucher_num, tstamp, emp_name, name, descr, DocMasterKey, DocTitle, Acct_Type, Acct_TranClass, Acct_Class}
            ' Setting ItemArray converts each value to its column's DataType. A value that cannot
            ' be converted throws while the row is still detached, so a failed call leaves the
            ' table unchanged.
            rowProjectCommitDetailRow.ItemArray = columnValuesArray
            ' Adding attaches the row with RowState Added and runs the table's constraint checks,
            ' such as unique keys. A violation throws here, and the row is then not part of the
            ' table.
            Me.Rows.Add(rowProjectCommitDetailRow)
            ' Returns the same instance that is now in Rows, so later edits through it change the
            ' table's row directly, including setting nulls that this overload's value-type
            ' parameters could not express.
            Return rowProjectCommitDetailRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the underlying rows as Object. A For Each over the table therefore needs
            ' a typed loop variable to reach ProjectCommitDetailRow members. Each item is the same
            ' row object that Item returns for that index.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone copies the schema without the data and gets the new table from
            ' CreateInstance, which is why this cast to the typed table succeeds.
            Dim cln As ProjectCommitDetailDataTable = CType(MyBase.Clone,ProjectCommitDetailDataTable)
            ' Repoints the clone's cached column fields at the clone's own Columns. Without this
            ' step, the typed column properties on the copy would not return the copy's columns.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this whenever it needs a blank table of the same type, as in
            ' Clone and Copy. Returning a plain DataTable here would make the cast in Clone fail.
            Return New ProjectCommitDetailDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup uses the DataColumnCollection string indexer, which returns Nothing
            ' instead of throwing when no column has that name. A schema without a column
            ' therefore leaves the matching field Nothing, with no error raised here. Call this
            ' again whenever columns are added, removed or replaced.
            Me.columnacct = MyBase.Columns("acct")
            Me.columnamount = MyBase.Columns("amount")
            Me.columnBaseCuryId = MyBase.Columns("BaseCuryId")
            Me.columnbatch_id = MyBase.Columns("batch_id")
            Me.columnbatch_type = MyBase.Columns("batch_type")
            Me.columnbill_batch_id = MyBase.Columns("bill_batch_id")
            Me.columncd_id01 = MyBase.Columns("cd_id01")
            Me.columncd_id02 = MyBase.Columns("cd_id02")
            Me.columncd_id03 = MyBase.Columns("cd_id03")
            Me.columncd_id04 = MyBase.Columns("cd_id04")
            Me.columncd_id05 = MyBase.Columns("cd_id05")
            Me.columncd_id06 = MyBase.Columns("cd_id06")
            Me.columncd_id07 = MyBase.Columns("cd_id07")
            Me.columncd_id08 = MyBase.Columns("cd_id08")
            Me.columncd_id09 = MyBase.Columns("cd_id09")
            Me.columncd_id10 = MyBase.Columns("cd_id10")
            Me.columncpnyId = MyBase.Columns("cpnyId")
            Me.columncrtd_datetime = MyBase.Columns("crtd_datetime")
            Me.columncrtd_prog = MyBase.Columns("crtd_prog")
            Me.columncrtd_user = MyBase.Columns("crtd_user")
            Me.columnCuryEffDate = MyBase.Columns("CuryEffDate")
            Me.columnCuryId = MyBase.Columns("CuryId")
            Me.columnCuryMultDiv = MyBase.Columns("CuryMultDiv")
            Me.columnCuryRate = MyBase.Columns("CuryRate")
            Me.columnCuryRateType = MyBase.Columns("CuryRateType")
            Me.columnCuryTranamt = MyBase.Columns("CuryTranamt")
            Me.columndata1 = MyBase.Columns("data1")
            Me.columndetail_num = MyBase.Columns("detail_num")
            Me.columnfiscalno = MyBase.Columns("fiscalno")
            Me.columngl_acct = MyBase.Columns("gl_acct")
            Me.columngl_subacct = MyBase.Columns("gl_subacct")
            Me.columnlupd_datetime = MyBase.Columns("lupd_datetime")
            Me.columnlupd_prog = MyBase.Columns("lupd_prog")
            Me.columnlupd_user = MyBase.Columns("lupd_user")
            Me.columnpart_number = MyBase.Columns("part_number")
            Me.columnpjt_entity = MyBase.Columns("pjt_entity")
            Me.columnpo_date = MyBase.Columns("po_date")
            Me.columnproject = MyBase.Columns("project")
            Me.columnpromise_date = MyBase.Columns("promise_date")
            Me.columnpurchase_order_num = MyBase.Columns("purchase_order_num")
            Me.columnrequest_date = MyBase.Columns("request_date")
            Me.columnsystem_cd = MyBase.Columns("system_cd")
            Me.columntr_comment = MyBase.Columns("tr_comment")
            Me.columntr_status = MyBase.Columns("tr_status")
            Me.columnunits = MyBase.Columns("units")
            Me.columnunit_of_measure = MyBase.Columns("unit_of_measure")
            Me.columnuser1 = MyBase.Columns("user1")
            Me.columnuser2 = MyBase.Columns("user2")
            Me.columnuser3 = MyBase.Columns("user3")
            Me.columnuser4 = MyBase.Columns("user4")
            Me.columnvendor_num = MyBase.Columns("vendor_num")
            Me.columnvoucher_line = MyBase.Columns("voucher_line")
            Me.columnvoucher_num = MyBase.Columns("voucher_num")
            Me.columntstamp = MyBase.Columns("tstamp")
            Me.columnemp_name = MyBase.Columns("emp_name")
            Me.columnname = MyBase.Columns("name")
            Me.columndescr = MyBase.Columns("descr")
            Me.columnDocMasterKey = MyBase.Columns("DocMasterKey")
            Me.columnDocTitle = MyBase.Columns("DocTitle")
            Me.columnAcct_Type = MyBase.Columns("Acct_Type")
            Me.columnAcct_TranClass = MyBase.Columns("Acct_TranClass")
            ' Acct_Class is the 62nd lookup, matching the 62 values the positional Add overload
            ' writes through ItemArray. A new column needs a field, a lookup here and a position
            ' in that array, all consistent with the schema's column order.
            Me.columnAcct_Class = MyBase.Columns("Acct_Class")
        End Sub
        
    End Class
    
End Class
