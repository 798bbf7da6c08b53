' Defines two strongly typed tables inside the LVData DataSet: a catalog of table names keyed by
' an auto-numbered integer, and a list of roles keyed by a Guid with a parent-role reference,
' flags and read-only tallies. Each table creates its columns and constraints in InitClass and
' keeps its own references to them in private fields. InitVars re-reads those fields by column
' name whenever the column set is rebuilt, after Clone and after deserialization. Typed add and
' find helpers wrap the base row collection. The row-event overrides call the base handler first
' and then raise a matching typed event. GetTypedTableSchema publishes an XML schema that refers
' to the DataSet's schema and registers that schema in the caller's set only once.
Option Strict Off
Option Explicit On

Partial Public Class LVData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SysCatalogDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached reference to the TableID column. InitClass sets it when the columns are built and
        ''' InitVars sets it again after cloning, so it always points into this instance's own
        ''' Columns collection.
        ''' </summary>
        Private columnTableID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName column. InitClass makes it non-null and unique across the table.
        ''' </summary>
        Private columnTableName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' LongName column: an optional string with no constraint.
        ''' </summary>
        Private columnLongName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableDescr column: an optional string with no constraint.
        ''' </summary>
        Private columnTableDescr As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The four typed row events below are raised only from the OnRow* overrides. Each carries
        ''' the row cast to SysCatalogRow together with the original DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SysCatalogRowChanging As SysCatalogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SysCatalogRowChanged As SysCatalogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SysCatalogRowDeleting As SysCatalogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SysCatalogRowDeleted As SysCatalogRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddSysCatalogRow(ByVal TableName As String, ByVal LongName As String, ByVal TableDescr As String) As SysCatalogRow
            ' NewRow goes through NewRowFromBuilder, so the object it returns is a SysCatalogRow
            ' and this cast cannot fail.
            Dim rowSysCatalogRow As SysCatalogRow = CType(Me.NewRow,SysCatalogRow)
            ' The slots follow the column order in InitClass: TableID, TableName, LongName,
            ' TableDescr. Nothing in the first slot lets the auto-increment TableID column supply
            ' its next value instead of taking one from the caller.
            Dim columnValuesArray() As Object = New Object() {Nothing, TableName, LongName, TableDescr}
            rowSysCatalogRow.ItemArray = columnValuesArray
            ' Adding is where the constraints are checked. A TableName that is Nothing or already
            ' present makes Add throw, and the row stays detached.
            Me.Rows.Add(rowSysCatalogRow)
            Return rowSysCatalogRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTableID(ByVal TableID As Integer) As SysCatalogRow
            ' Rows.Find only works because InitClass marks the TableID constraint as the primary
            ' key. It returns Nothing when no row has that ID.
            Return CType(Me.Rows.Find(New Object() {TableID}),SysCatalogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' The enumerator yields plain DataRow objects, so callers must cast each one to
            ' SysCatalogRow themselves.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone builds the copy through CreateInstance. InitVars then re-reads each
            ' column by name so the clone's fields refer to the columns it actually holds, not to
            ' this table's columns.
            Dim cln As SysCatalogDataTable = CType(MyBase.Clone,SysCatalogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this when cloning or copying, so each copy is a
            ' SysCatalogDataTable rather than a plain DataTable.
            Return New SysCatalogDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The lookups go by name and return Nothing for any missing column. A column renamed
            ' in InitClass must be renamed here too, or its field silently becomes Nothing.
            Me.columnTableID = MyBase.Columns("TableID")
            Me.columnTableName = MyBase.Columns("TableName")
            Me.columnLongName = MyBase.Columns("LongName")
            Me.columnTableDescr = MyBase.Columns("TableDescr")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added fixes their ItemArray positions, and
            ' AddSysCatalogRow depends on that order.
            Me.columnTableID = New Global.System.Data.DataColumn("TableID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTableID)
            Me.columnTableName = New Global.System.Data.DataColumn("TableName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTableName)
            Me.columnLongName = New Global.System.Data.DataColumn("LongName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongName)
            Me.columnTableDescr = New Global.System.Data.DataColumn("TableDescr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTableDescr)
            ' The TableName constraint is unique but not the primary key (False). The TableID
            ' constraint passes True and becomes the primary key, which FindByTableID relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("SysCatalogTableName", New Global.System.Data.DataColumn() {Me.columnTableName}, false))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("sysCatalogTableID", New Global.System.Data.DataColumn() {Me.columnTableID}, true))
            ' AutoIncrement keeps the default seed and step, so TableID values run 0, 1, 2 in the
            ' order rows are added. ReadOnly stops an ID from being changed once its row is in the
            ' table.
            Me.columnTableID.AutoIncrement = true
            Me.columnTableID.AllowDBNull = false
            Me.columnTableID.ReadOnly = true
            Me.columnTableID.Unique = true
            ' TableName must be present and distinct. Adding a second row named "Orders" throws
            ' from Rows.Add, and the first row is left unchanged.
            Me.columnTableName.AllowDBNull = false
            Me.columnTableName.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSysCatalogRow() As SysCatalogRow
            ' The returned row is detached. It belongs to no collection, and no constraint is
            ' checked, until it is passed to Rows.Add.
            Return CType(Me.NewRow,SysCatalogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this factory, which is why every row in this table is a
            ' SysCatalogRow and the casts in this class hold.
            Return New SysCatalogRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type to use when it creates typed row arrays.
            Return GetType(SysCatalogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so listeners on the untyped RowChanged event see the
            ' change before typed subscribers do. SysCatalogRowChangedEvent is the hidden field
            ' behind the event, and checking it skips building event arguments when nobody
            ' listens.
            MyBase.OnRowChanged(e)
            If (Not (Me.SysCatalogRowChangedEvent) Is Nothing) Then
                RaiseEvent SysCatalogRowChanged(Me, New SysCatalogRowChangeEvent(CType(e.Row,SysCatalogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' RowChanging fires before the change is committed. An exception thrown by a
            ' subscriber propagates out of the call that was changing the row.
            MyBase.OnRowChanging(e)
            If (Not (Me.SysCatalogRowChangingEvent) Is Nothing) Then
                RaiseEvent SysCatalogRowChanging(Me, New SysCatalogRowChangeEvent(CType(e.Row,SysCatalogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' After a deletion, the row passed along is in the Deleted state, so its current
            ' values can no longer be read through the typed properties.
            MyBase.OnRowDeleted(e)
            If (Not (Me.SysCatalogRowDeletedEvent) Is Nothing) Then
                RaiseEvent SysCatalogRowDeleted(Me, New SysCatalogRowChangeEvent(CType(e.Row,SysCatalogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the row is marked deleted, so handlers can still read the row's values
            ' here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.SysCatalogRowDeletingEvent) Is Nothing) Then
                RaiseEvent SysCatalogRowDeleting(Me, New SysCatalogRowChangeEvent(CType(e.Row,SysCatalogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSysCatalogRow(ByVal row As SysCatalogRow)
            ' Rows.Remove takes the row out of the collection at once instead of only marking it
            ' Deleted. No pending deletion is left for a later update to act on.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The complex type holds a sequence with two wildcards, one for schema content and one
            ' for a diffgram. It also carries fixed attributes that name the DataSet namespace and
            ' this table type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh LVData is created only to read its Namespace and its serializable schema.
            Dim ds As LVData = New LVData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' Decimal.MaxValue as MaxOccurs stands for an unbounded number of occurrences of the
            ' schema wildcard.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram wildcard must appear exactly once, because MinOccurs is 1 and MaxOccurs
            ' keeps its default of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SysCatalogDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema is added to the caller's set at most once. The checks below stop
            ' a byte-identical copy from being registered again.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Existing schemas are compared only when the set already holds that target namespace.
            ' Otherwise execution falls straight through to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Our schema is written to s1 once. Each candidate with the same namespace is
                    ' written in turn to s2 for a byte-by-byte comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated first to keep bytes
                        ' from the previous schema out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared before any bytes are read. A 1200-byte schema is
                        ' never scanned against a 1180-byte one.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test. The loop stops early at the
                            ' first byte that differs, so s1 only reaches its end when every byte
                            ' matched.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' An identical schema is already registered, so the type is returned
                            ' without adding a duplicate to the set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no registered schema matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class UCRoleListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached reference to the Guid key column, which is the table's primary key and is
        ''' non-null.
        ''' </summary>
        Private columnUCRoleKey As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ReportsTo is a Guid column with no null restriction, so a row may hold DBNull here.
        ''' </summary>
        Private columnReportsTo As Global.System.Data.DataColumn
        
        Private columnRoleName As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ConditionsAllowed is an integer that must be set before the row is added, because nulls
        ''' are refused.
        ''' </summary>
        Private columnConditionsAllowed As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' AllowUnconditional is non-null but defaults to False, so new rows already hold a value.
        ''' </summary>
        Private columnAllowUnconditional As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Active is non-null and has no default, so every row must set it before Rows.Add.
        ''' </summary>
        Private columnActive As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' UpdateTS holds a byte array and is read-only once the row belongs to the table.
        ''' </summary>
        Private columnUpdateTS As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' This field and the three count columns below are read-only integers whose values are
        ''' fixed when the row is added.
        ''' </summary>
        Private columnRoleMemberCount As Global.System.Data.DataColumn
        
        Private columnRoleRouteCount As Global.System.Data.DataColumn
        
        Private columnRoleCapabilityCount As Global.System.Data.DataColumn
        
        Private columnRoleEmbedCount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit wrap InitClass, so the columns and constraints are built as
            ' one initialization and validated together when EndInit runs.
            MyBase.New
            Me.TableName = "UCRoleList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet. Values the table merely inherits therefore keep following the DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names instead of by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, with no comparison to the
            ' DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from serialized data, and InitVars then
            ' points the cached fields at them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' This property and the ones after it return the cached column fields. They can be used in
        ''' expressions, sorting or row indexing without looking columns up by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UCRoleKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUCRoleKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReportsToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportsTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RoleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoleName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConditionsAllowedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConditionsAllowed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AllowUnconditionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowUnconditional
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
        Public ReadOnly Property UpdateTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateTS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RoleMemberCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoleMemberCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RoleRouteCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoleRouteCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RoleCapabilityCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoleCapabilityCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RoleEmbedCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoleEmbedCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until changes are accepted, so it can
                ' exceed the number of rows that still hold readable values.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As UCRoleListRow
            Get
                ' The index is zero-based and must be below Count. A value outside that range
                ' throws from the row collection.
                Return CType(Me.Rows(index),UCRoleListRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events mirror the base row events and are raised with the row cast to
        ''' UCRoleListRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UCRoleListRowChanging As UCRoleListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UCRoleListRowChanged As UCRoleListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UCRoleListRowDeleting As UCRoleListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UCRoleListRowDeleted As UCRoleListRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddUCRoleListRow(ByVal row As UCRoleListRow)
            ' The row must come from this table's NewRow and must not already belong to a table.
            ' Rows.Add checks the key, the non-null columns and uniqueness.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddUCRoleListRow(ByVal UCRoleKey As System.Guid, ByVal ReportsTo As System.Guid, ByVal RoleName As String, ByVal Description As String, ByVal ConditionsAllowed As Integer, ByVal AllowUnconditional As Boolean, ByVal Active As Boolean, ByVal UpdateTS() As Byte, ByVal RoleMemberCount As Integer, ByVal RoleRouteCount As Integer, ByVal RoleCapabilityCount As Integer, ByVal RoleEmbedCount As Integer) As UCRoleListRow
            Dim rowUCRoleListRow As UCRoleListRow = CType(Me.NewRow,UCRoleListRow)
            ' The values follow the column order in InitClass. The read-only UpdateTS and count
            ' columns accept values here because ReadOnly only blocks changes after the row is in
            ' the table.
            Dim columnValuesArray() As Object = New Object() {UCRoleKey, ReportsTo, RoleName, Description, ConditionsAllowed, AllowUnconditional, Active, UpdateTS, RoleMemberCount, RoleRouteCount, RoleCapabilityCount, RoleEmbedCount}
            rowUCRoleListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUCRoleListRow)
            Return rowUCRoleListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByUCRoleKey(ByVal UCRoleKey As System.Guid) As UCRoleListRow
            ' UCRoleKey is the primary key, so Find looks up one Guid and returns Nothing when no
            ' row has it.
            Return CType(Me.Rows.Find(New Object() {UCRoleKey}),UCRoleListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' InitVars re-reads each column by name so the clone's fields refer to the clone's own
            ' Columns collection.
            Dim cln As UCRoleListDataTable = CType(MyBase.Clone,UCRoleListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base Clone and copy paths call this so that copies stay typed as
            ' UCRoleListDataTable.
            Return New UCRoleListDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The names must match those used in InitClass, or the matching field becomes Nothing
            ' and its column property returns Nothing.
            Me.columnUCRoleKey = MyBase.Columns("UCRoleKey")
            Me.columnReportsTo = MyBase.Columns("ReportsTo")
            Me.columnRoleName = MyBase.Columns("RoleName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnConditionsAllowed = MyBase.Columns("ConditionsAllowed")
            Me.columnAllowUnconditional = MyBase.Columns("AllowUnconditional")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
            Me.columnRoleMemberCount = MyBase.Columns("RoleMemberCount")
            Me.columnRoleRouteCount = MyBase.Columns("RoleRouteCount")
            Me.columnRoleCapabilityCount = MyBase.Columns("RoleCapabilityCount")
            Me.columnRoleEmbedCount = MyBase.Columns("RoleEmbedCount")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Column order here sets the ItemArray positions that AddUCRoleListRow relies on.
            Me.columnUCRoleKey = New Global.System.Data.DataColumn("UCRoleKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUCRoleKey)
            Me.columnReportsTo = New Global.System.Data.DataColumn("ReportsTo", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportsTo)
            Me.columnRoleName = New Global.System.Data.DataColumn("RoleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoleName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnConditionsAllowed = New Global.System.Data.DataColumn("ConditionsAllowed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConditionsAllowed)
            Me.columnAllowUnconditional = New Global.System.Data.DataColumn("AllowUnconditional", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowUnconditional)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            Me.columnRoleMemberCount = New Global.System.Data.DataColumn("RoleMemberCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoleMemberCount)
            Me.columnRoleRouteCount = New Global.System.Data.DataColumn("RoleRouteCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoleRouteCount)
            Me.columnRoleCapabilityCount = New Global.System.Data.DataColumn("RoleCapabilityCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoleCapabilityCount)
            Me.columnRoleEmbedCount = New Global.System.Data.DataColumn("RoleEmbedCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoleEmbedCount)
            ' True makes this constraint the primary key on UCRoleKey. Rows.Find and
            ' FindByUCRoleKey need this constraint.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PMDataKey31", New Global.System.Data.DataColumn() {Me.columnUCRoleKey}, true))
            Me.columnUCRoleKey.AllowDBNull = false
            Me.columnUCRoleKey.Unique = true
            ' Unlike TableName in the catalog table, RoleName must be present but need not be
            ' unique, so two roles may share a name.
            Me.columnRoleName.AllowDBNull = false
            Me.columnConditionsAllowed.AllowDBNull = false
            Me.columnAllowUnconditional.AllowDBNull = false
            ' The False default means NewRow starts with AllowUnconditional set. Active and
            ' ConditionsAllowed have no default and must be assigned before Rows.Add, or the add
            ' fails on a null value.
            Me.columnAllowUnconditional.DefaultValue = CType(false,Boolean)
            Me.columnActive.AllowDBNull = false
            ' Once a row is in the table, assigning any of these read-only columns throws. Their
            ' values must be in place before Rows.Add, as AddUCRoleListRow does.
            Me.columnUpdateTS.ReadOnly = true
            Me.columnRoleMemberCount.ReadOnly = true
            Me.columnRoleRouteCount.ReadOnly = true
            Me.columnRoleCapabilityCount.ReadOnly = true
            Me.columnRoleEmbedCount.ReadOnly = true
        End Sub
        
    End Class
    
End Class
