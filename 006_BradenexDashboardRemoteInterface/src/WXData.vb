' Defines two typed DataTable classes nested inside the WXData DataSet. The first,
' SOVCommitmentLineMapDataTable, holds commitment line mappings with their amounts and Guid keys;
' the second, SOVPeriodAmountDataTable, holds per-period amounts by SOV line number. Each table
' caches its DataColumn objects in private fields. In the first table, InitClass creates the
' columns and sets these fields, while InitVars sets them again by name lookup after a clone or
' deserialization. New rows come from the base NewRow, which calls NewRowFromBuilder to create the
' typed row class. The base change and delete notifications are passed on as typed events, and
' GetTypedTableSchema supplies the XML schema used when a table is serialized on its own.
Option Strict Off
Option Explicit On

Partial Public Class WXData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SOVCommitmentLineMapDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references: InitClass assigns them when it creates each column, and
        ''' InitVars assigns them again by name, so any code that reads these fields depends on one
        ''' of those two having run.
        ''' </summary>
        Private columnRowType As Global.System.Data.DataColumn
        
        Private columnLineDescription As Global.System.Data.DataColumn
        
        Private columnExpenseAmount As Global.System.Data.DataColumn
        
        Private columnWorkAmount As Global.System.Data.DataColumn
        
        Private columnStoredAmount As Global.System.Data.DataColumn
        
        Private columnSubtotalCode As Global.System.Data.DataColumn
        
        Private columnRetentionPct As Global.System.Data.DataColumn
        
        Private columnLineID As Global.System.Data.DataColumn
        
        Private columnIsMapped As Global.System.Data.DataColumn
        
        Private columnSourceCount As Global.System.Data.DataColumn
        
        Private columnParentItemKey As Global.System.Data.DataColumn
        
        Private columnscDocItemKey As Global.System.Data.DataColumn
        
        Private columnScDocKey As Global.System.Data.DataColumn
        
        Private columnciKey As Global.System.Data.DataColumn
        
        Private columncoDITKey As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Raised from OnRowChanging after the base handlers run, while the proposed change has not
        ''' yet been committed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SOVCommitmentLineMapRowChanging As SOVCommitmentLineMapRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged once an add or a change has been applied to the row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SOVCommitmentLineMapRowChanged As SOVCommitmentLineMapRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before the row's state becomes Deleted, while its current
        ''' values can still be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SOVCommitmentLineMapRowDeleting As SOVCommitmentLineMapRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the row's state is Deleted; reading current values of
        ''' e.Row at that point throws DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SOVCommitmentLineMapRowDeleted As SOVCommitmentLineMapRowChangeEventHandler
        
        ''' <summary>
        ''' The row must have been created by this table's NewRow. Rows.Add throws ArgumentException
        ''' if the row belongs to another table or is already in this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSOVCommitmentLineMapRow(ByVal row As SOVCommitmentLineMapRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a complete row from positional values and appends it, returning the attached row
        ''' so the caller can keep a reference to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSOVCommitmentLineMapRow( _
                    ByVal RowType As String,  _
                    ByVal LineDescription As String,  _
                    ByVal ExpenseAmount As Decimal,  _
                    ByVal WorkAmount As Decimal,  _
                    ByVal StoredAmount As Decimal,  _
                    ByVal SubtotalCode As String,  _
                    ByVal RetentionPct As Decimal,  _
                    ByVal LineID As String,  _
                    ByVal IsMapped As Boolean,  _
                    ByVal SourceCount As Integer,  _
                    ByVal ParentItemKey As System.Guid,  _
                    ByVal scDocItemKey As System.Guid,  _
                    ByVal ScDocKey As System.Guid,  _
                    ByVal ciKey As System.Guid,  _
                    ByVal coDITKey As System.Guid) As SOVCommitmentLineMapRow
            ' NewRow calls NewRowFromBuilder, which is why the cast to the typed row class
            ' succeeds.
            Dim rowSOVCommitmentLineMapRow As SOVCommitmentLineMapRow = CType(Me.NewRow,SOVCommitmentLineMapRow)
            ' ItemArray assigns by position, so this order must match the column order created in
            ' InitClass: RowType goes to column 0, LineDescription to column 1, and so on up to
            ' coDITKey at column 14. Reordering one list without the other would put values in the
            ' wrong columns or fail on conversion, for example a Guid landing in a Decimal column.
            Dim columnValuesArray() As Object = New Object() {RowType, LineDescription, ExpenseAmount, WorkAmount, StoredAmount, SubtotalCode, RetentionPct, LineID, IsMapped, SourceCount, ParentItemKey, scDocItemKey, ScDocKey, ciKey, coDITKey}
            ' Column constraints are checked as the values are assigned, so a LineID longer than
            ' 48 characters or a SubtotalCode longer than 8 throws here, before the row is added.
            rowSOVCommitmentLineMapRow.ItemArray = columnValuesArray
            ' Adding the row runs OnRowChanging and then OnRowChanged below, each with the action
            ' Add.
            Me.Rows.Add(rowSOVCommitmentLineMapRow)
            Return rowSOVCommitmentLineMapRow
        End Function
        
        ''' <summary>
        ''' Yields untyped DataRow objects from Rows, so a For Each loop over this table has to cast
        ''' each element to get SOVCommitmentLineMapRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone copies the schema into a fresh instance obtained from CreateInstance,
            ' but that instance's private column fields are still unset. InitVars rebinds them by
            ' name so the clone refers to its own columns rather than to Nothing.
            Dim cln As SOVCommitmentLineMapDataTable = CType(MyBase.Clone,SOVCommitmentLineMapDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning the typed class lets base operations such as Clone produce this table type
        ''' instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SOVCommitmentLineMapDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name in the existing Columns collection. A name that is not
        ''' found leaves its field as Nothing, so a column renamed in InitClass must be renamed here
        ''' as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRowType = MyBase.Columns("RowType")
            Me.columnLineDescription = MyBase.Columns("LineDescription")
            Me.columnExpenseAmount = MyBase.Columns("ExpenseAmount")
            Me.columnWorkAmount = MyBase.Columns("WorkAmount")
            Me.columnStoredAmount = MyBase.Columns("StoredAmount")
            Me.columnSubtotalCode = MyBase.Columns("SubtotalCode")
            Me.columnRetentionPct = MyBase.Columns("RetentionPct")
            Me.columnLineID = MyBase.Columns("LineID")
            Me.columnIsMapped = MyBase.Columns("IsMapped")
            Me.columnSourceCount = MyBase.Columns("SourceCount")
            Me.columnParentItemKey = MyBase.Columns("ParentItemKey")
            Me.columnscDocItemKey = MyBase.Columns("scDocItemKey")
            Me.columnScDocKey = MyBase.Columns("ScDocKey")
            Me.columnciKey = MyBase.Columns("ciKey")
            Me.columncoDITKey = MyBase.Columns("coDITKey")
        End Sub
        
        ''' <summary>
        ''' Creates the fifteen columns in the exact order that AddSOVCommitmentLineMapRow's
        ''' positional array expects, and then applies their constraints.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRowType = New Global.System.Data.DataColumn("RowType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowType)
            Me.columnLineDescription = New Global.System.Data.DataColumn("LineDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineDescription)
            Me.columnExpenseAmount = New Global.System.Data.DataColumn("ExpenseAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpenseAmount)
            Me.columnWorkAmount = New Global.System.Data.DataColumn("WorkAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkAmount)
            Me.columnStoredAmount = New Global.System.Data.DataColumn("StoredAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoredAmount)
            Me.columnSubtotalCode = New Global.System.Data.DataColumn("SubtotalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubtotalCode)
            Me.columnRetentionPct = New Global.System.Data.DataColumn("RetentionPct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetentionPct)
            Me.columnLineID = New Global.System.Data.DataColumn("LineID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineID)
            Me.columnIsMapped = New Global.System.Data.DataColumn("IsMapped", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMapped)
            Me.columnSourceCount = New Global.System.Data.DataColumn("SourceCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceCount)
            Me.columnParentItemKey = New Global.System.Data.DataColumn("ParentItemKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentItemKey)
            Me.columnscDocItemKey = New Global.System.Data.DataColumn("scDocItemKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnscDocItemKey)
            Me.columnScDocKey = New Global.System.Data.DataColumn("ScDocKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScDocKey)
            Me.columnciKey = New Global.System.Data.DataColumn("ciKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnciKey)
            Me.columncoDITKey = New Global.System.Data.DataColumn("coDITKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoDITKey)
            ' Only RowType and IsMapped reject DBNull; every other column can hold DBNull, and
            ' code reading those columns must allow for it.
            Me.columnRowType.AllowDBNull = false
            ' Length limits for the string columns are 32 for RowType, 200 for LineDescription, 8
            ' for SubtotalCode and 48 for LineID. Assigning a longer value throws instead of
            ' truncating it.
            Me.columnRowType.MaxLength = 32
            Me.columnLineDescription.MaxLength = 200
            Me.columnSubtotalCode.MaxLength = 8
            Me.columnLineID.MaxLength = 48
            Me.columnIsMapped.AllowDBNull = false
            ' coDITKey can be set while a row is still detached, for example through ItemArray
            ' before Rows.Add. Changing it on a row that is already in the table throws
            ' ReadOnlyException.
            Me.columncoDITKey.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row holding the column defaults; it is not part of Rows until it is
        ''' passed to AddSOVCommitmentLineMapRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSOVCommitmentLineMapRow() As SOVCommitmentLineMapRow
            Return CType(Me.NewRow,SOVCommitmentLineMapRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this, which is what makes rows created through NewRow instances of
        ''' the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SOVCommitmentLineMapRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells DataTable which row class to use when it builds row arrays, such as the results of
        ''' Select.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SOVCommitmentLineMapRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so handlers on the untyped RowChanged event see the change
        ''' before the typed event fires.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SOVCommitmentLineMapRowChanged(Me, New SOVCommitmentLineMapRowChangeEvent(CType(e.Row,SOVCommitmentLineMapRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The base call runs first, so an exception from an untyped RowChanging handler stops the
        ''' change before the typed event is raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SOVCommitmentLineMapRowChanging(Me, New SOVCommitmentLineMapRowChangeEvent(CType(e.Row,SOVCommitmentLineMapRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' By this point the row's state is Deleted; typed handlers can still read its Original
        ''' version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SOVCommitmentLineMapRowDeleted(Me, New SOVCommitmentLineMapRowChangeEvent(CType(e.Row,SOVCommitmentLineMapRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The base handlers run first, and the typed event follows while the row is still
        ''' readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SOVCommitmentLineMapRowDeleting(Me, New SOVCommitmentLineMapRowChangeEvent(CType(e.Row,SOVCommitmentLineMapRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and detaches it in one step, so no Deleted row remains
        ''' pending for a later update. Calling Delete on the row instead keeps it pending.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSOVCommitmentLineMapRow(ByVal row As SOVCommitmentLineMapRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the schema type for this table: a sequence made of any number of XML Schema
        ''' elements followed by one required diffgram element, with fixed attributes carrying the
        ''' DataSet namespace and the table type name. The whole WXData schema is added to xs unless
        ''' an identical schema is already registered there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A temporary WXData instance supplies both the namespace and the serializable schema.
            Dim ds As WXData = New WXData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 and MaxOccurs Decimal.MaxValue let the inline schema appear any number
            ' of times, including none. The diffgram element below keeps the default MaxOccurs of
            ' 1 and is required once.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixing the namespace attribute to the DataSet's own namespace ties serialized data
            ' to this DataSet's schema.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SOVCommitmentLineMapDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Several schemas can share one target namespace, so a namespace match alone does not
            ' prove the schema is already present. Each candidate is written out and compared with
            ' this schema byte by byte.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 lets one buffer be reused for each candidate, while s1
                        ' keeps this schema's bytes.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot be equal, so the byte comparison
                        ' runs only for candidates of the same size.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance while their bytes agree. For example, two
                            ' 500-byte schemas that differ at byte 120 stop with Position at 121,
                            ' so the check below fails and the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already registered and is not added a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams, including on the early Return inside
                    ' the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or when no candidate matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SOVPeriodAmountDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references for this table, exposed through the Column properties below.
        ''' </summary>
        Private columnSOVLineNumber As Global.System.Data.DataColumn
        
        Private columnFirstSC As Global.System.Data.DataColumn
        
        Private columnSourceCount As Global.System.Data.DataColumn
        
        Private columnExpenseAmount As Global.System.Data.DataColumn
        
        Private columnWorkAmount As Global.System.Data.DataColumn
        
        Private columnRetentionAmount As Global.System.Data.DataColumn
        
        Private columnStoredAmount As Global.System.Data.DataColumn
        
        Private columnStoredRetention As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit surround InitClass so that the column setup counts as a single
        ''' initialization of the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before the columns are built, so the table already has its
            ' name when InitClass runs.
            Me.TableName = "SOVPeriodAmount"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table without creating any columns.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the source
        ''' DataSet's values, so settings the source inherits from its DataSet are not fixed on this
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, which means two cultures with the same name
            ' count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data, and InitVars then
        ''' binds the private fields to those restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The Column properties expose the column objects themselves, so callers can use them as
        ''' row indexers or in Select and Compute without repeating name strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SOVLineNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSOVLineNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FirstSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SourceCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExpenseAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpenseAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WorkAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RetentionAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetentionAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StoredAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoredAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StoredRetentionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoredRetention
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) keeps this property out of design-time property grids; the value always
        ''' equals Rows.Count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at a zero-based index. An index outside 0 to Count - 1 throws from the
        ''' Rows indexer, and the cast fails for any row that is not a SOVPeriodAmountRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SOVPeriodAmountRow
            Get
                Return CType(Me.Rows(index),SOVPeriodAmountRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterpart of RowChanging for this table, raised before a change to a
        ''' SOVPeriodAmountRow is committed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SOVPeriodAmountRowChanging As SOVPeriodAmountRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of RowChanged for this table, raised after a change to a
        ''' SOVPeriodAmountRow is applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SOVPeriodAmountRowChanged As SOVPeriodAmountRowChangeEventHandler
        
    End Class
    
End Class
