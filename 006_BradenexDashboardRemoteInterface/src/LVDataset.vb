' Defines two strongly typed tables of the LVData dataset: DocTypeSubcodes rows keyed by
' DocSubtypeKey and CodeList rows keyed by CodeValueKey, each key a Guid primary key. A table
' built with New gets its columns, key constraint and null rules from InitClass. A cloned or
' deserialized table already has its columns, so InitVars only rebinds the column fields by name,
' and the column properties rely on one of the two having run. Rows come from NewRow, which the
' overridden NewRowFromBuilder turns into the typed row class; the Add methods fill them by
' position, and Rows.Find on the primary key finds them again. Base row events are forwarded as
' typed events after the base handlers run, and GetTypedTableSchema describes the DocTypeSubcodes
' table for XML serialization while keeping a single copy of the dataset schema in the caller's
' schema set.
Option Strict Off
Option Explicit On

Partial Public Class LVData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocTypeSubcodesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the row through NewRow, so it is the typed class made by NewRowFromBuilder, then
        ''' fills it by position: the array order must match the column order set up in InitClass,
        ''' DocSubtypeKey first and Active last. Rows.Add then applies the table's rules, so a
        ''' DocSubtypeKey already in the table raises a ConstraintException and the row is not
        ''' added, and the non-null and length rules from InitClass are enforced at the same point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDocTypeSubcodesRow(ByVal DocSubtypeKey As System.Guid, ByVal DocTypeKey As System.Guid, ByVal SetName As String, ByVal Code As String, ByVal Description As String, ByVal NextSet As String, ByVal CodeFlag As Boolean, ByVal Active As Boolean) As DocTypeSubcodesRow
            Dim rowDocTypeSubcodesRow As DocTypeSubcodesRow = CType(Me.NewRow,DocTypeSubcodesRow)
            Dim columnValuesArray() As Object = New Object() {DocSubtypeKey, DocTypeKey, SetName, Code, Description, NextSet, CodeFlag, Active}
            rowDocTypeSubcodesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocTypeSubcodesRow)
            Return rowDocTypeSubcodesRow
        End Function
        
        ''' <summary>
        ''' Rows.Find works only because InitClass makes DocSubtypeKey the primary key; when no row
        ''' has the key it returns Nothing, so callers must check the result before using it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDocSubtypeKey(ByVal DocSubtypeKey As System.Guid) As DocTypeSubcodesRow
            Return CType(Me.Rows.Find(New Object() {DocSubtypeKey}),DocTypeSubcodesRow)
        End Function
        
        ''' <summary>
        ''' Hands out the DataRowCollection enumerator, so For Each over the table yields the stored
        ''' rows, and rows created by this table are DocTypeSubcodesRow objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema, not the rows, into a fresh instance obtained from
        ''' CreateInstance; InitVars then looks up the clone's columns by name so that its column
        ''' fields point at the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocTypeSubcodesDataTable = CType(MyBase.Clone,DocTypeSubcodesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base Clone produce this typed table rather than a plain DataTable; the cast in
        ''' Clone depends on it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocTypeSubcodesDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each column field to an existing column by name instead of creating columns, for
        ''' tables whose columns are already present; a name missing from Columns leaves that field
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocSubtypeKey = MyBase.Columns("DocSubtypeKey")
            Me.columnDocTypeKey = MyBase.Columns("DocTypeKey")
            Me.columnSetName = MyBase.Columns("SetName")
            Me.columnCode = MyBase.Columns("Code")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnNextSet = MyBase.Columns("NextSet")
            Me.columnCodeFlag = MyBase.Columns("CodeFlag")
            Me.columnActive = MyBase.Columns("Active")
        End Sub
        
        ''' <summary>
        ''' Creates the eight columns in the order that the value array in AddDocTypeSubcodesRow
        ''' relies on, then the key constraint and per-column rules; inserting, removing or
        ''' reordering a column here means changing that array too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDocSubtypeKey = New Global.System.Data.DataColumn("DocSubtypeKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocSubtypeKey)
            Me.columnDocTypeKey = New Global.System.Data.DataColumn("DocTypeKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocTypeKey)
            Me.columnSetName = New Global.System.Data.DataColumn("SetName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetName)
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnNextSet = New Global.System.Data.DataColumn("NextSet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNextSet)
            Me.columnCodeFlag = New Global.System.Data.DataColumn("CodeFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeFlag)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            ' The final True makes this unique constraint the table's primary key, which
            ' FindByDocSubtypeKey needs, since Rows.Find throws MissingPrimaryKeyException on a
            ' table without one.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PMDataKey41", New Global.System.Data.DataColumn() {Me.columnDocSubtypeKey}, true))
            Me.columnDocSubtypeKey.AllowDBNull = false
            Me.columnDocSubtypeKey.Unique = true
            ' NextSet is the only column left nullable; every other column, both Booleans
            ' included, must hold a value before a row can be added.
            Me.columnDocTypeKey.AllowDBNull = false
            Me.columnSetName.AllowDBNull = false
            Me.columnCode.AllowDBNull = false
            Me.columnDescription.AllowDBNull = false
            ' Caps Description at 62 characters for string values stored in this column.
            Me.columnDescription.MaxLength = 62
            Me.columnCodeFlag.AllowDBNull = false
            Me.columnActive.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row carrying this table's schema; it is not in Rows until added, and
        ''' its non-null columns must be filled first or the add fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDocTypeSubcodesRow() As DocTypeSubcodesRow
            Return CType(Me.NewRow,DocTypeSubcodesRow)
        End Function
        
        ''' <summary>
        ''' DataTable.NewRow calls this to make each row, which is why the casts to
        ''' DocTypeSubcodesRow in NewDocTypeSubcodesRow and AddDocTypeSubcodesRow succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocTypeSubcodesRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row class to the base table, which uses it when it builds arrays of rows, so
        ''' those arrays match the rows made by NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocTypeSubcodesRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so plain RowChanged subscribers hear of the change before
        ''' the typed event fires, and the typed event carries the same row and action with the row
        ''' cast to DocTypeSubcodesRow. The Nothing test on the event's backing field only skips
        ''' building the argument object, because raising an event with no handlers does nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DocTypeSubcodesRowChangedEvent) Is Nothing) Then
                RaiseEvent DocTypeSubcodesRowChanged(Me, New DocTypeSubcodesRowChangeEvent(CType(e.Row,DocTypeSubcodesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change takes effect, with the same order as OnRowChanged: base
        ''' handlers first, then typed subscribers if there are any.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DocTypeSubcodesRowChangingEvent) Is Nothing) Then
                RaiseEvent DocTypeSubcodesRowChanging(Me, New DocTypeSubcodesRowChangeEvent(CType(e.Row,DocTypeSubcodesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By this point the row is in the Deleted state, so handlers that read its current column
        ''' values get a DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DocTypeSubcodesRowDeletedEvent) Is Nothing) Then
                RaiseEvent DocTypeSubcodesRowDeleted(Me, New DocTypeSubcodesRowChangeEvent(CType(e.Row,DocTypeSubcodesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked deleted, so handlers can still read its values here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DocTypeSubcodesRowDeletingEvent) Is Nothing) Then
                RaiseEvent DocTypeSubcodesRowDeleting(Me, New DocTypeSubcodesRowChangeEvent(CType(e.Row,DocTypeSubcodesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that change at once, so the row ends up detached
        ''' and will not show as a deletion in GetChanges; the row's own Delete method leaves the
        ''' removal tracked instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDocTypeSubcodesRow(ByVal row As DocTypeSubcodesRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the complex type that stands for this table in XML: a lax wildcard for XML Schema
        ''' content followed by a required diffgram wildcard, plus fixed namespace and tableTypeName
        ''' attributes. It also puts the whole dataset's schema into xs. A fresh LVData is created
        ''' only to read its namespace and schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As LVData = New LVData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema part appear any number
            ' of times, including not at all, since Decimal.MaxValue is how a schema particle
            ' expresses unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram part must appear at least once; its MaxOccurs keeps the default of one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace is read from the dataset instance, so it matches the target
            ' namespace of the schema added below.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DocTypeSubcodesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A duplicate check is needed only when xs already holds schemas under the dataset's
            ' target namespace; otherwise the schema is simply added at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is serialized once into s1; each existing schema under that
                    ' namespace is then serialized into s2, which SetLength(0) empties before each
                    ' reuse, so the two can be compared byte by byte.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first so the byte loop runs only for candidates of
                        ' the same size; both positions are rewound because Write leaves each
                        ' stream at its end.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each step reads one byte from each stream and the loop stops at the
                            ' end of s1 or at the first unequal pair; for two 500-byte streams
                            ' whose 120th bytes differ, it stops with s1.Position at 120, short of
                            ' 500, and that candidate is passed over.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match: that schema is already in
                            ' xs, so the type is returned without adding dsSchema a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on every path out of the Try, including the early
                    ' Return above and any exception thrown while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no matching copy of the dataset schema, or no schema at all
            ' under its namespace; afterwards the set holds it.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CodeListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' These column fields are set by InitClass for a table built from scratch and by InitVars
        ''' after cloning or deserialization; the column properties below return them as they stand,
        ''' so they are Nothing until one of those has run.
        ''' </summary>
        Private columnCodeValueKey As Global.System.Data.DataColumn
        
        Private columnSetName As Global.System.Data.DataColumn
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnDescript As Global.System.Data.DataColumn
        
        Private columnActive As Global.System.Data.DataColumn
        
        Private columnOnAdd As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table CodeList and builds its schema between BeginInit and EndInit, so the
        ''' columns and key constraint are set up as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CodeList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table but creates no columns, so the column
        ''' fields stay Nothing until InitVars runs. Case sensitivity, locale and namespace are
        ''' copied only when they differ from those of the source table's DataSet, so matching
        ''' values go on being inherited from the DataSet this table joins; the source must belong
        ''' to a DataSet, because table.DataSet is read without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name, so two culture objects for the same culture count as
            ' equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they differ.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores columns and rows from the serialized data, so InitClass is
        ''' not called here; InitVars only reattaches the fields to the restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodeValueKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodeValueKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SetNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescript
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OnAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnAdd
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) keeps this out of designer property grids; the value is Rows.Count at
        ''' the moment it is read.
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
        ''' Zero-based positional access cast to CodeListRow; an index outside 0 to Count - 1 makes
        ''' the underlying collection throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CodeListRow
            Get
                Return CType(Me.Rows(index),CodeListRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the DataTable row events, raised from the OnRow overrides below
        ''' with the row already cast to CodeListRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CodeListRowChanging As CodeListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CodeListRowChanged As CodeListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CodeListRowDeleting As CodeListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CodeListRowDeleted As CodeListRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewCodeListRow; the add enforces the unique key and the non-null
        ''' rules, and it refuses a row that already belongs to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCodeListRow(ByVal row As CodeListRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Fills the row by position in the column order from InitClass. Calling it twice with the
        ''' same CodeValueKey adds the first row and throws ConstraintException on the second,
        ''' leaving Count at 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCodeListRow(ByVal CodeValueKey As System.Guid, ByVal SetName As String, ByVal Code As String, ByVal Descript As String, ByVal Active As Boolean, ByVal OnAdd As Boolean) As CodeListRow
            Dim rowCodeListRow As CodeListRow = CType(Me.NewRow,CodeListRow)
            Dim columnValuesArray() As Object = New Object() {CodeValueKey, SetName, Code, Descript, Active, OnAdd}
            rowCodeListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCodeListRow)
            Return rowCodeListRow
        End Function
        
        ''' <summary>
        ''' Depends on the primary key set in InitClass and returns Nothing when no row has this
        ''' key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCodeValueKey(ByVal CodeValueKey As System.Guid) As CodeListRow
            Return CType(Me.Rows.Find(New Object() {CodeValueKey}),CodeListRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows directly, so For Each over the table yields its rows, which come from
        ''' NewRowFromBuilder as CodeListRow objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema without rows into an instance from CreateInstance;
        ''' InitVars then points the column fields at the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CodeListDataTable = CType(MyBase.Clone,CodeListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Makes the base copy operations produce a CodeListDataTable, which the cast in Clone
        ''' requires.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CodeListDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up existing columns by name after cloning or deserialization; a column missing
        ''' from the table leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodeValueKey = MyBase.Columns("CodeValueKey")
            Me.columnSetName = MyBase.Columns("SetName")
            Me.columnCode = MyBase.Columns("Code")
            Me.columnDescript = MyBase.Columns("Descript")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnOnAdd = MyBase.Columns("OnAdd")
        End Sub
        
        ''' <summary>
        ''' Column order here must match the value array in the six-argument AddCodeListRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodeValueKey = New Global.System.Data.DataColumn("CodeValueKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeValueKey)
            Me.columnSetName = New Global.System.Data.DataColumn("SetName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetName)
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnDescript = New Global.System.Data.DataColumn("Descript", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescript)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnOnAdd = New Global.System.Data.DataColumn("OnAdd", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnAdd)
            ' True marks CodeValueKey as the primary key, which FindByCodeValueKey depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodeValueKey}, true))
            Me.columnCodeValueKey.AllowDBNull = false
            Me.columnCodeValueKey.Unique = true
            ' Unlike DocTypeSubcodes, the Active and OnAdd Booleans may be DBNull here; only the
            ' key, SetName, Code and Descript are required, and Descript has no length cap.
            Me.columnSetName.AllowDBNull = false
            Me.columnCode.AllowDBNull = false
            Me.columnDescript.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row that AddCodeListRow(row) can take once its required columns
        ''' are filled.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCodeListRow() As CodeListRow
            Return CType(Me.NewRow,CodeListRow)
        End Function
        
        ''' <summary>
        ''' DataTable.NewRow calls this, which makes the cast in NewCodeListRow and AddCodeListRow
        ''' valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CodeListRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports CodeListRow as the row class the base table uses when it builds row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CodeListRow)
        End Function
        
        ''' <summary>
        ''' Base handlers run first; the typed event is built and raised only when it has
        ''' subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CodeListRowChangedEvent) Is Nothing) Then
                RaiseEvent CodeListRowChanged(Me, New CodeListRowChangeEvent(CType(e.Row,CodeListRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change takes effect, in the same order as OnRowChanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CodeListRowChangingEvent) Is Nothing) Then
                RaiseEvent CodeListRowChanging(Me, New CodeListRowChangeEvent(CType(e.Row,CodeListRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is already Deleted here, so typed handlers cannot read its current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CodeListRowDeletedEvent) Is Nothing) Then
                RaiseEvent CodeListRowDeleted(Me, New CodeListRowChangeEvent(CType(e.Row,CodeListRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row is still intact, so its values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CodeListRowDeletingEvent) Is Nothing) Then
                RaiseEvent CodeListRowDeleting(Me, New CodeListRowChangeEvent(CType(e.Row,CodeListRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
