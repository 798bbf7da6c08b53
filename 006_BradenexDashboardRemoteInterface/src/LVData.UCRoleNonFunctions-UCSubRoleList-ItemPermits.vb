' Defines part of the typed DataSet LVData: one schema method for the UCRoleNonFunctions table,
' the full UCSubRoleList table of four Guid columns, and the constructors and column accessors of
' the ItemPermits table. For each table, the public constructor builds columns and constraints
' through InitClass inside BeginInit/EndInit. Deserialization and Clone instead call InitVars,
' which rebinds the cached column fields by name to columns the base class has already rebuilt.
' Typed row events are raised after the base DataTable handlers run. GetTypedTableSchema describes
' a table to XML serialization and registers the dataset schema in the caller's schema set only
' when an identical copy is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections
Imports System.Data
Imports System.Data.SqlClient
Imports System.Web.Services.Protocols
Imports System.Collections.Generic
Imports System.Runtime.CompilerServices
Imports System.Web.Services

Partial Public Class LVData
    Inherits DataSet
    
    Partial Public Class UCRoleNonFunctionsDataTable
        Inherits DataTable
        
        ''' <summary>
        ''' Builds the complex type that stands for this table in XML: a sequence of any number of
        ''' XML Schema elements followed by exactly one diffgram element, plus fixed namespace and
        ''' tableTypeName attributes. It also makes sure the whole LVData schema is present in xs,
        ''' and always returns the same type object whether or not it added anything.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A new LVData instance is used only to read the dataset namespace and its
            ' serializable schema; no data is loaded into it.
            Dim ds As LVData = New LVData()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 together with MaxOccurs Decimal.MaxValue lets the inline schema part be
            ' absent or repeated without limit.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs is set to 1 and MaxOccurs keeps its default, so exactly one diffgram block
            ' is expected after the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixing the attribute to the dataset namespace ties the table type to the LVData
            ' schema that is added to xs below.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "UCRoleNonFunctionsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already holds schemas for the same target namespace is a duplicate
            ' check needed; otherwise the code goes straight to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1, and each candidate in xs is
                    ' then serialized into s2 for a byte comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write stops bytes from a longer earlier
                        ' candidate from remaining in the stream.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte loop for candidates that cannot
                        ' be identical.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty because the condition itself reads one byte
                            ' from each stream and advances both positions.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the comparison has consumed all of s1, the candidate counts as
                            ' the same schema, so the type is returned without adding dsSchema a
                            ' second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no registered schema matched; the dataset
            ' schema is added so the returned type's namespace can be resolved.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class UCSubRoleListDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field caches a DataColumn of this table. InitClass sets them when a table is
        ''' created, and InitVars sets them after deserialization or Clone, so the typed accessors
        ''' avoid lookups by name.
        ''' </summary>
        Private columnSubRoleKey As DataColumn
        
        Private columnUCRoleKey As DataColumn
        
        Private columnSubUCRoleKey As DataColumn
        
        Private columnDocType As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass so that the columns and both unique
            ' constraints are set up as one initialization.
            MyBase.New
            Me.TableName = "UCSubRoleList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies table-level settings from an existing table without creating any columns.
            ' table must belong to a DataSet, because each comparison reads table.DataSet.
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when they differ from the
            ' owning DataSet's values; otherwise this table keeps its defaults.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two culture objects with the same
            ' name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores columns and rows from the serialized data, so InitVars
            ' rebinds the fields; calling InitClass here would try to add the same columns again.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubRoleKeyColumn() As DataColumn
            Get
                Return Me.columnSubRoleKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UCRoleKeyColumn() As DataColumn
            Get
                Return Me.columnUCRoleKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubUCRoleKeyColumn() As DataColumn
            Get
                Return Me.columnSubUCRoleKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocTypeColumn() As DataColumn
            Get
                Return Me.columnDocType
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides this shortcut for Rows.Count from designer property grids.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As UCSubRoleListRow
            Get
                ' The cast works because NewRowFromBuilder makes this table create
                ' UCSubRoleListRow instances. An index outside 0 to Count - 1 raises the Rows
                ' collection's range exception.
                Return CType(Me.Rows(index),UCSubRoleListRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events carry the row already cast to UCSubRoleListRow, together with the
        ''' DataRowAction, so handlers do not need to cast e.Row.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UCSubRoleListRowChanging As UCSubRoleListRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UCSubRoleListRowChanged As UCSubRoleListRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UCSubRoleListRowDeleting As UCSubRoleListRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UCSubRoleListRowDeleted As UCSubRoleListRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddUCSubRoleListRow(ByVal row As UCSubRoleListRow)
            ' The row should come from NewUCSubRoleListRow. Rows.Add applies both unique
            ' constraints and the non-null rules and throws if any of them is broken.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddUCSubRoleListRow(ByVal SubRoleKey As System.Guid, ByVal parentUCRoleListRowBySubRoles As UCRoleListRow, ByVal parentUCRoleListRowBySubRoleUsage As UCRoleListRow, ByVal DocType As System.Guid) As UCSubRoleListRow
            Dim rowUCSubRoleListRow As UCSubRoleListRow = CType(Me.NewRow,UCSubRoleListRow)
            Dim columnValuesArray() As Object = New Object() {SubRoleKey, Nothing, Nothing, DocType}
            If (Not (parentUCRoleListRowBySubRoles) Is Nothing) Then
                columnValuesArray(1) = parentUCRoleListRowBySubRoles(0)
            End If
            If (Not (parentUCRoleListRowBySubRoleUsage) Is Nothing) Then
                columnValuesArray(2) = parentUCRoleListRowBySubRoleUsage(0)
            End If
            ' Setting ItemArray before Rows.Add means the constraints are checked once, against
            ' the complete row.
            rowUCSubRoleListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUCSubRoleListRow)
            Return rowUCSubRoleListRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBySubRoleKey(ByVal SubRoleKey As System.Guid) As UCSubRoleListRow
            ' Rows.Find relies on the primary key created by the PKSubRole constraint and returns
            ' Nothing when no row has the given key.
            Return CType(Me.Rows.Find(New Object() {SubRoleKey}),UCSubRoleListRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows directly, so items come back as Object and must be cast to
            ' UCSubRoleListRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' After the base copies the schema into the new instance, InitVars rebinds the clone's
            ' fields by column name, so its typed accessors refer to the clone's columns.
            Dim cln As UCSubRoleListDataTable = CType(MyBase.Clone,UCSubRoleListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base DataTable calls this when it needs a fresh table of the same type, so
            ' copies and clones keep the typed class instead of a plain DataTable.
            Return New UCSubRoleListDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by exact column name; a name missing from the restored table leaves
            ' that field as Nothing.
            Me.columnSubRoleKey = MyBase.Columns("SubRoleKey")
            Me.columnUCRoleKey = MyBase.Columns("UCRoleKey")
            Me.columnSubUCRoleKey = MyBase.Columns("SubUCRoleKey")
            Me.columnDocType = MyBase.Columns("DocType")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' All four columns hold Guid values and are written as XML elements, not attributes.
            Me.columnSubRoleKey = New DataColumn("SubRoleKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubRoleKey)
            Me.columnUCRoleKey = New DataColumn("UCRoleKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUCRoleKey)
            Me.columnSubUCRoleKey = New DataColumn("SubUCRoleKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubUCRoleKey)
            Me.columnDocType = New DataColumn("DocType", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocType)
            ' The True argument makes PKSubRole the primary key, which Rows.Find and
            ' FindBySubRoleKey depend on.
            Me.Constraints.Add(New UniqueConstraint("PKSubRole", New DataColumn() {Me.columnSubRoleKey}, true))
            ' The triple UCRoleKey, SubUCRoleKey and DocType must be unique without being a key.
            ' For example, two rows that share UCRoleKey and SubUCRoleKey but differ in DocType
            ' are accepted, while a third row repeating either full triple is rejected.
            Me.Constraints.Add(New UniqueConstraint("UCSubRoleKey", New DataColumn() {Me.columnUCRoleKey, Me.columnSubUCRoleKey, Me.columnDocType}, false))
            Me.columnSubRoleKey.AllowDBNull = false
            Me.columnSubRoleKey.Unique = true
            ' UCRoleKey and SubUCRoleKey are required; DocType keeps the default and may hold
            ' DBNull.
            Me.columnUCRoleKey.AllowDBNull = false
            Me.columnSubUCRoleKey.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewUCSubRoleListRow() As UCSubRoleListRow
            ' Returns a detached row that already has this table's schema; it joins the table only
            ' after AddUCSubRoleListRow.
            Return CType(Me.NewRow,UCSubRoleListRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row this table creates goes through this builder, which is what makes the
            ' CType casts to UCSubRoleListRow elsewhere succeed.
            Return New UCSubRoleListRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(UCSubRoleListRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first and raises the untyped RowChanged event. The typed event
            ' is built and raised only when at least one handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.UCSubRoleListRowChangedEvent) Is Nothing) Then
                RaiseEvent UCSubRoleListRowChanged(Me, New UCSubRoleListRowChangeEvent(CType(e.Row,UCSubRoleListRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' The same pattern runs before a change is applied, so an exception thrown by a typed
            ' handler can stop the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.UCSubRoleListRowChangingEvent) Is Nothing) Then
                RaiseEvent UCSubRoleListRowChanging(Me, New UCSubRoleListRowChangeEvent(CType(e.Row,UCSubRoleListRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Runs after a delete; the row passed on is already in the Deleted state.
            MyBase.OnRowDeleted(e)
            If (Not (Me.UCSubRoleListRowDeletedEvent) Is Nothing) Then
                RaiseEvent UCSubRoleListRowDeleted(Me, New UCSubRoleListRowChangeEvent(CType(e.Row,UCSubRoleListRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Runs before a delete takes effect, with the base RowDeleting handlers raised first.
            MyBase.OnRowDeleting(e)
            If (Not (Me.UCSubRoleListRowDeletingEvent) Is Nothing) Then
                RaiseEvent UCSubRoleListRowDeleting(Me, New UCSubRoleListRowChangeEvent(CType(e.Row,UCSubRoleListRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveUCSubRoleListRow(ByVal row As UCSubRoleListRow)
            ' Rows.Remove takes the row out of the collection entirely instead of marking it
            ' Deleted, so no pending deletion is left for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As LVData = New LVData()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The fixed tableTypeName names the typed table class that the schema type stands for.
            attribute2.FixedValue = "UCSubRoleListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' As in the other schema method, the dataset schema is compared byte by byte with each
            ' schema xs holds for the same namespace before any Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Adds the dataset schema only when no identical copy was found, so repeated calls
            ' against the same set do not register it twice.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ItemPermitsDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' Follows the same construction order as UCSubRoleList: table name first, then column
            ' setup inside BeginInit and EndInit.
            MyBase.New
            Me.TableName = "ItemPermits"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            ' Copies the table name, prefix and minimum capacity from table, plus case
            ' sensitivity, locale and namespace where they differ from the source's DataSet; table
            ' must belong to a DataSet.
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' Rows and columns come back from the serialized data, so InitVars only rebinds the
            ' cached column fields.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemKeyColumn() As DataColumn
            Get
                ' Returns the cached column field instead of looking the column up by name on each
                ' call.
                Return Me.columnItemKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UCRoleKeyColumn() As DataColumn
            Get
                Return Me.columnUCRoleKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemTypeColumn() As DataColumn
            Get
                Return Me.columnItemType
            End Get
        End Property
        
        ''' <summary>
        ''' Like the other accessors, this returns whatever column InitClass or InitVars last
        ''' assigned to the field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InheritedColumn() As DataColumn
            Get
                Return Me.columnInherited
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ListOKColumn() As DataColumn
            Get
                ' Gives callers the DataColumn object itself, for building expressions, sorting or
                ' binding, and not a value from any row.
                Return Me.columnListOK
            End Get
        End Property
        
    End Class
    
End Class
