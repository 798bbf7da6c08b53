' Defines the typed tables nested in the LVData dataset: a CSI list keyed by a Guid with a unique
' short code, and a region list. Each table caches its DataColumn objects in private fields, and
' typed accessors, add, find and remove helpers, and row events all read those fields. InitClass
' builds the columns and sets the fields, while InitVars rebinds the fields by column name after
' deserialization or cloning, so one of the two must run before any accessor is used. Rows are
' created only through NewRowFromBuilder, which is why the casts to the typed row classes in Item,
' Find and the events succeed. GetTypedTableSchema supplies the XML schema for the CSI table and
' adds the dataset schema to the caller's set only when a matching copy isn't already there.
Option Strict Off
Option Explicit On


Partial Public Class LVData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CSIListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references, set by InitClass or InitVars; every typed accessor and
        ''' constraint below reads them, so they must point at columns of this table instance, not
        ''' of another copy.
        ''' </summary>
        Private columnCSIKey As Global.System.Data.DataColumn
        
        Private columnCSICode As Global.System.Data.DataColumn
        
        Private columnCSIDescription As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The only text column here that accepts DBNull, since InitClass never sets AllowDBNull to
        ''' false on it.
        ''' </summary>
        Private columnExtendedDescription As Global.System.Data.DataColumn
        
        Private columnCreated As Global.System.Data.DataColumn
        
        Private columnAutoAdd As Global.System.Data.DataColumn
        
        Private columnActive As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Holds a byte array and is marked read-only in InitClass, so its value can't be changed
        ''' after a row has been added.
        ''' </summary>
        Private columnUpdateTS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data, but the cached
            ' fields stay Nothing until InitVars looks the columns up again by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CSIKeyColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached field as it stands, so it yields Nothing if neither InitClass
                ' nor InitVars has run yet.
                Return Me.columnCSIKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CSICodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSICode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CSIDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSIDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExtendedDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtendedDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AutoAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoAdd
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same as Rows.Count, so rows marked deleted but not yet accepted are still
                ' counted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CSIListRow
            Get
                ' The cast succeeds because NewRowFromBuilder makes every row a CSIListRow; an
                ' index outside 0 to Count - 1 throws from the Rows collection.
                Return CType(Me.Rows(index),CSIListRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, raised from the OnRow overrides below with
        ''' the row already cast to CSIListRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CSIListRowChanging As CSIListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CSIListRowChanged As CSIListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CSIListRowDeleting As CSIListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CSIListRowDeleted As CSIListRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCSIListRow(ByVal row As CSIListRow)
            ' The row should come from NewCSIListRow on this table; Rows.Add then applies the key,
            ' uniqueness and not-null rules, and a violation throws without adding the row.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCSIListRow(ByVal CSIKey As System.Guid, ByVal CSICode As String, ByVal CSIDescription As String, ByVal ExtendedDescription As String, ByVal Created As Date, ByVal AutoAdd As Boolean, ByVal Active As Boolean, ByVal UpdateTS() As Byte) As CSIListRow
            Dim rowCSIListRow As CSIListRow = CType(Me.NewRow,CSIListRow)
            ' The array order must match the column order built in InitClass; swapping CSICode and
            ' CSIDescription, for example, would put a description into the six-character code
            ' column.
            Dim columnValuesArray() As Object = New Object() {CSIKey, CSICode, CSIDescription, ExtendedDescription, Created, AutoAdd, Active, UpdateTS}
            rowCSIListRow.ItemArray = columnValuesArray
            ' Values are set before the row joins the table, so the primary key on CSIKey and the
            ' AKCSIList rule on CSICode are checked here, and a duplicate of either throws.
            Me.Rows.Add(rowCSIListRow)
            Return rowCSIListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCSIKey(ByVal CSIKey As System.Guid) As CSIListRow
            ' Rows.Find searches the primary key set by Constraint1, so the array holds a single
            ' value for the one key column; it returns Nothing when no row has that Guid.
            Return CType(Me.Rows.Find(New Object() {CSIKey}),CSIListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the Rows collection, yielding CSIListRow objects typed as Object, deleted
            ' rows included.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema without the data into an instance made by
            ' CreateInstance; InitVars then points the clone's fields at its own columns instead
            ' of leaving them unset.
            Dim cln As CSIListDataTable = CType(MyBase.Clone,CSIListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Called by the base class whenever it needs a new table of the same type, as in
            ' Clone.
            Return New CSIListDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The lookups go by name and give Nothing for a name that isn't present, so a column
            ' renamed in InitClass must be renamed here too.
            Me.columnCSIKey = MyBase.Columns("CSIKey")
            Me.columnCSICode = MyBase.Columns("CSICode")
            Me.columnCSIDescription = MyBase.Columns("CSIDescription")
            Me.columnExtendedDescription = MyBase.Columns("ExtendedDescription")
            Me.columnCreated = MyBase.Columns("Created")
            Me.columnAutoAdd = MyBase.Columns("AutoAdd")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, and that order is the position each value takes in
            ' ItemArray and in the AddCSIListRow array.
            Me.columnCSIKey = New Global.System.Data.DataColumn("CSIKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSIKey)
            Me.columnCSICode = New Global.System.Data.DataColumn("CSICode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSICode)
            Me.columnCSIDescription = New Global.System.Data.DataColumn("CSIDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSIDescription)
            Me.columnExtendedDescription = New Global.System.Data.DataColumn("ExtendedDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtendedDescription)
            Me.columnCreated = New Global.System.Data.DataColumn("Created", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated)
            Me.columnAutoAdd = New Global.System.Data.DataColumn("AutoAdd", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoAdd)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            ' Passing true makes CSIKey the primary key, which FindByCSIKey depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCSIKey}, true))
            ' A second uniqueness rule on CSICode that isn't a primary key, so two rows can never
            ' share a code, compared under the table's CaseSensitive setting.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("AKCSIList", New Global.System.Data.DataColumn() {Me.columnCSICode}, false))
            ' The Unique flags restate the two constraints above; AllowDBNull false makes Rows.Add
            ' reject a row whose value for that column is DBNull.
            Me.columnCSIKey.AllowDBNull = false
            Me.columnCSIKey.Unique = true
            Me.columnCSICode.AllowDBNull = false
            Me.columnCSICode.Unique = true
            ' Codes are limited to 6 characters, descriptions to 64 and extended descriptions to
            ' 4096, and longer text is rejected when assigned.
            Me.columnCSICode.MaxLength = 6
            Me.columnCSIDescription.AllowDBNull = false
            Me.columnCSIDescription.MaxLength = 64
            Me.columnExtendedDescription.MaxLength = 4096
            Me.columnCreated.AllowDBNull = false
            Me.columnAutoAdd.AllowDBNull = false
            Me.columnActive.AllowDBNull = false
            ' Read-only only stops edits after a row is in the table; the value itself comes from
            ' AddCSIListRow's array or from loaded data.
            Me.columnUpdateTS.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCSIListRow() As CSIListRow
            ' The new row gets this table's schema but stays detached until it is passed to
            ' AddCSIListRow.
            Return CType(Me.NewRow,CSIListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row the table creates goes through here, which is what makes the CSIListRow
            ' casts elsewhere hold.
            Return New CSIListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which element type to use when it builds row arrays, such as
            ' the results of Select.
            Return GetType(CSIListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers see the change before
            ' typed ones; the typed event is only built when something is subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.CSIListRowChangedEvent) Is Nothing) Then
                RaiseEvent CSIListRowChanged(Me, New CSIListRowChangeEvent(CType(e.Row,CSIListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, raised before the change is applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.CSIListRowChangingEvent) Is Nothing) Then
                RaiseEvent CSIListRowChanging(Me, New CSIListRowChangeEvent(CType(e.Row,CSIListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row passed on is already in the deleted state, so reading its current values
            ' from a handler throws.
            MyBase.OnRowDeleted(e)
            If (Not (Me.CSIListRowDeletedEvent) Is Nothing) Then
                RaiseEvent CSIListRowDeleted(Me, New CSIListRowChangeEvent(CType(e.Row,CSIListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the deletion, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.CSIListRowDeletingEvent) Is Nothing) Then
                RaiseEvent CSIListRowDeleting(Me, New CSIListRowChangeEvent(CType(e.Row,CSIListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCSIListRow(ByVal row As CSIListRow)
            ' Rows.Remove deletes the row and accepts that change in one step, so no pending
            ' deletion is left to send to a data source.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the schema type that XmlSerializer uses for this table: a sequence of lax
            ' wildcard elements plus two fixed attributes naming the dataset namespace and the
            ' table type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As LVData = New LVData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Zero or more elements from the XML Schema namespace, with Decimal.MaxValue standing
            ' for unbounded, so an inline schema may appear.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Exactly one diffgram element is required by default, and it carries the row data.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CSIListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The whole dataset schema is what gets registered, not a schema for this table alone.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the target namespace is already in the set, each schema there is compared with
            ' this one so the same schema isn't added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' This schema is written once to s1; s2 is emptied with SetLength(0) and
                    ' reused for each candidate schema.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates whose serialized length differs are skipped without a byte
                        ' comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty; ReadByte in the condition moves both streams
                            ' forward one byte each pass, and the loop stops at the end of s1 or
                            ' on the first pair of unequal bytes.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, and the type is returned
                            ' without adding anything to the set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams whether the method returns early,
                    ' finishes the loop or throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate matched, so the dataset schema
            ' joins the set before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RegionListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached columns for the region table, used by its typed properties and meant to be set
        ''' the same way as the CSI table's fields.
        ''' </summary>
        Private columnRegionKey As Global.System.Data.DataColumn
        
        Private columnRegionID As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnCreated As Global.System.Data.DataColumn
        
        Private columnUpdateTS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit surround the schema setup, so column and constraint setup done
            ' in InitClass is completed together at EndInit.
            MyBase.New
            Me.TableName = "RegionList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' The owning table must belong to a DataSet, or these comparisons throw; a setting is
            ' copied only where it differs from the dataset's, so inherited values stay inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so two culture objects with the same
            ' name count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, whatever the dataset holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' As with the CSI table, the fields stay Nothing after base deserialization until
            ' InitVars rebinds them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RegionKeyColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached field, so it is Nothing until the columns have been bound.
                Return Me.columnRegionKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RegionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegionID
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
        Public ReadOnly Property CreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreated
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Equals Rows.Count, so rows marked deleted but not yet accepted are included.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RegionListRow
            Get
                ' The cast to RegionListRow relies on the table creating its rows as that type; an
                ' index that is out of range throws from Rows.
                Return CType(Me.Rows(index),RegionListRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events for the region table, meant to be raised with the row cast to
        ''' RegionListRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RegionListRowChanging As RegionListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RegionListRowChanged As RegionListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RegionListRowDeleting As RegionListRowChangeEventHandler
        
    End Class
    
End Class
