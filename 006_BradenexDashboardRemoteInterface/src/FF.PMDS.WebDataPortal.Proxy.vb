' Defines part of a typed DataSet, LVData, with two strongly typed tables: an event-agent list and
' an event-subscription list. For the agent table, InitClass builds the columns and the key
' constraint, the row-event overrides pass base DataTable notifications on as typed events, and
' GetTypedTableSchema describes the table for XML serialization while keeping duplicate dataset
' schemas out of the caller's schema set. The subscription table can be built fresh, copied from
' another table's settings, or restored from serialized state. InitVars then binds its column
' fields by name, and the typed accessors, add and find helpers, and Clone all rely on those
' fields. Adding a subscription row fills its EventAgentKey slot from a parent agent row's first
' column.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class LVData
    Inherits System.Data.DataSet
    
    Partial Public Class EventAgentListDataTable
        Inherits System.Data.DataTable
        
        ''' <summary>
        ''' Builds the seven agent columns in a fixed order, so EventAgentKey sits at index 0.
        ''' AddEventSubscriptionListRow reads a parent agent row's value at index 0, so reordering
        ''' these columns would silently change which value a subscription stores as its agent key.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEventAgentKey = New System.Data.DataColumn("EventAgentKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventAgentKey)
            Me.columnAgentName = New System.Data.DataColumn("AgentName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgentName)
            Me.columnAgentType = New System.Data.DataColumn("AgentType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgentType)
            Me.columnAgentURI = New System.Data.DataColumn("AgentURI", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgentURI)
            Me.columnUserSelectable = New System.Data.DataColumn("UserSelectable", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserSelectable)
            Me.columnActive = New System.Data.DataColumn("Active", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnUpdateTS = New System.Data.DataColumn("UpdateTS", GetType(Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            ' The final True makes this unique constraint the table's primary key on
            ' EventAgentKey. Key lookups with Rows.Find depend on it, and adding a second row with
            ' the same key throws a ConstraintException.
            Me.Constraints.Add(New System.Data.UniqueConstraint("PMDataKey67", New System.Data.DataColumn() {Me.columnEventAgentKey}, true))
            ' Every column except UpdateTS is non-nullable, so a row added without a value in any
            ' of these six columns is rejected when it enters the table.
            Me.columnEventAgentKey.AllowDBNull = false
            Me.columnEventAgentKey.Unique = true
            Me.columnAgentName.AllowDBNull = false
            Me.columnAgentType.AllowDBNull = false
            Me.columnAgentURI.AllowDBNull = false
            Me.columnUserSelectable.AllowDBNull = false
            Me.columnActive.AllowDBNull = false
            ' UpdateTS has no null rule but is read-only, so ordinary row edits cannot overwrite
            ' the byte array it holds.
            Me.columnUpdateTS.ReadOnly = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEventAgentListRow() As EventAgentListRow
            ' Returns a detached row that already has this table's schema. It only becomes part of
            ' the table once it is added to Rows. The cast holds because NewRowFromBuilder creates
            ' every row of this table.
            Return CType(Me.NewRow,EventAgentListRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' The base DataTable calls this whenever it creates a row, so every row in this table
            ' is an EventAgentListRow. The casts in NewEventAgentListRow and the event overrides
            ' below depend on that.
            Return New EventAgentListRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type the table holds, so the rows it creates
            ' internally match what NewRowFromBuilder produces.
            Return GetType(EventAgentListRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base notification runs first, so plain RowChanged subscribers hear about the
            ' change before typed ones. The null check only avoids building event arguments when
            ' no typed handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.EventAgentListRowChangedEvent) Is Nothing) Then
                RaiseEvent EventAgentListRowChanged(Me, New EventAgentListRowChangeEvent(CType(e.Row,EventAgentListRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Runs before a change is committed. The base handler goes first and the typed event
            ' follows with the same row and action. An exception thrown from a changing handler
            ' stops the change from being applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.EventAgentListRowChangingEvent) Is Nothing) Then
                RaiseEvent EventAgentListRowChanging(Me, New EventAgentListRowChangeEvent(CType(e.Row,EventAgentListRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised after a row has been deleted, with the same base-then-typed ordering as the
            ' other row events.
            MyBase.OnRowDeleted(e)
            If (Not (Me.EventAgentListRowDeletedEvent) Is Nothing) Then
                RaiseEvent EventAgentListRowDeleted(Me, New EventAgentListRowChangeEvent(CType(e.Row,EventAgentListRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised before a delete takes effect, so typed handlers still see the row as it was.
            MyBase.OnRowDeleting(e)
            If (Not (Me.EventAgentListRowDeletingEvent) Is Nothing) Then
                RaiseEvent EventAgentListRowDeleting(Me, New EventAgentListRowChangeEvent(CType(e.Row,EventAgentListRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEventAgentListRow(ByVal row As EventAgentListRow)
            ' Rows.Remove drops the row from the collection outright instead of marking it
            ' Deleted. No deleted-row state is kept for later change tracking.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type used for this table: any number of XML Schema elements
        ''' followed by one diffgram element, plus two fixed attributes naming the dataset namespace
        ''' and this table type. It also makes sure the dataset's own schema is present in xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway LVData instance supplies the dataset namespace and the full dataset
            ' schema. No data from it is used.
            Dim ds As LVData = New LVData()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts zero to unbounded XML Schema elements, validated loosely
            ' (Lax), so the inline schema of a serialized table fits here.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' MinOccurs is 1 and MaxOccurs keeps its default of 1, so exactly one diffgram element
            ' must follow. Lax processing validates it only where a schema is known.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixing the namespace attribute to the dataset's namespace ties every serialized
            ' table back to LVData's schema.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EventAgentListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for the dataset's target namespace, each one is
            ' serialized and compared byte for byte with the dataset schema. Only an exact match
            ' returns early without adding. For example, a 480-byte candidate compared against a
            ' 500-byte dataset schema is skipped on length alone.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is cleared and reused for each candidate, so an earlier schema's
                        ' bytes never leak into the next comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' ReadByte moves both streams forward together. The loop keeps going
                            ' while the bytes agree and s1 still has data left.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 reaching its end means every byte matched, so the existing schema
                            ' is treated as identical and xs is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return for a matching schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Runs when no schema exists for the namespace or none of them matched, so the dataset
            ' schema is registered before the table type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EventSubscriptionListDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Brackets InitClass between BeginInit and EndInit, so column and constraint setup is
        ''' applied as one initialization step.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EventSubscriptionList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings, not columns or rows. CaseSensitive, Locale and
        ''' Namespace are copied only when they differ from the source table's DataSet, so values
        ''' that merely match the dataset are left to this table's own defaults. The source table
        ''' must belong to a DataSet, or reading table.DataSet fails with a null reference. The
        ''' column fields stay unset until InitVars runs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New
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
        
        ''' <summary>
        ''' The base constructor rebuilds the columns from serialized state, and InitVars then binds
        ''' the typed column fields to them by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column accessor returns a field bound by InitVars (or set during construction). It
        ''' stays Nothing if neither step has run on this instance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubscriptionKeyColumn() As System.Data.DataColumn
            Get
                Return Me.columnSubscriptionKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventAgentKeyColumn() As System.Data.DataColumn
            Get
                Return Me.columnEventAgentKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserKeyColumn() As System.Data.DataColumn
            Get
                Return Me.columnUserKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UCRoleKeyColumn() As System.Data.DataColumn
            Get
                Return Me.columnUCRoleKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocTypeKeyColumn() As System.Data.DataColumn
            Get
                Return Me.columnDocTypeKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FileKeyColumn() As System.Data.DataColumn
            Get
                Return Me.columnFileKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContainerKeyColumn() As System.Data.DataColumn
            Get
                Return Me.columnContainerKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocMasterKeyColumn() As System.Data.DataColumn
            Get
                Return Me.columnDocMasterKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromUserColumn() As System.Data.DataColumn
            Get
                Return Me.columnFromUser
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProjectColumn() As System.Data.DataColumn
            Get
                Return Me.columnProject
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FileTypeColumn() As System.Data.DataColumn
            Get
                Return Me.columnFileType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventFlagsColumn() As System.Data.DataColumn
            Get
                Return Me.columnEventFlags
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemTypesColumn() As System.Data.DataColumn
            Get
                Return Me.columnItemTypes
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActiveColumn() As System.Data.DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UpdateTSColumn() As System.Data.DataColumn
            Get
                Return Me.columnUpdateTS
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designer property grids. The value is the same as Rows.Count.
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
        ''' Indexes Rows directly, so an index outside 0 to Count - 1 throws from the row
        ''' collection. The cast assumes every row in the table is a subscription row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EventSubscriptionListRow
            Get
                Return CType(Me.Rows(index),EventSubscriptionListRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events mirror the base row events but carry EventSubscriptionListRow
        ''' instances.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EventSubscriptionListRowChanging As EventSubscriptionListRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EventSubscriptionListRowChanged As EventSubscriptionListRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EventSubscriptionListRowDeleting As EventSubscriptionListRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EventSubscriptionListRowDeleted As EventSubscriptionListRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddEventSubscriptionListRow(ByVal row As EventSubscriptionListRow)
            ' The row must be detached and created by this table. Rows.Add enforces the table's
            ' constraints and throws if any are broken.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEventSubscriptionListRow(ByVal SubscriptionKey As System.Guid, ByVal parentEventAgentListRowByEventAgentSubscriptions As EventAgentListRow, ByVal UserKey As System.Guid, ByVal UCRoleKey As System.Guid, ByVal DocTypeKey As System.Guid, ByVal FileKey As System.Guid, ByVal ContainerKey As System.Guid, ByVal DocMasterKey As System.Guid, ByVal FromUser As System.Guid, ByVal Project As String, ByVal FileType As String, ByVal Description As String, ByVal EventFlags As Integer, ByVal ItemTypes As Integer, ByVal Active As Boolean, ByVal UpdateTS() As Byte) As EventSubscriptionListRow
            ' The value array follows column order exactly, one slot per column across all 16
            ' columns that InitVars binds. For example, EventFlags goes to index 12 and Active to
            ' index 14. Slot 1 (EventAgentKey) starts as Nothing and is filled only when a parent
            ' row is given.
            Dim rowEventSubscriptionListRow As EventSubscriptionListRow = CType(Me.NewRow,EventSubscriptionListRow)
            Dim columnValuesArray() As Object = New Object() {SubscriptionKey, Nothing, UserKey, UCRoleKey, DocTypeKey, FileKey, ContainerKey, DocMasterKey, FromUser, Project, FileType, Description, EventFlags, ItemTypes, Active, UpdateTS}
            If (Not (parentEventAgentListRowByEventAgentSubscriptions) Is Nothing) Then
                ' Takes the parent's value at index 0, which InitClass makes the agent's
                ' EventAgentKey. This links the subscription to its agent by key rather than by
                ' object reference. If no parent is passed, no agent key value is supplied.
                columnValuesArray(1) = parentEventAgentListRowByEventAgentSubscriptions(0)
            End If
            ' Assigning ItemArray sets all columns in one step before the row joins the table.
            rowEventSubscriptionListRow.ItemArray = columnValuesArray
            ' If the row breaks a constraint, such as a duplicate subscription key, Rows.Add
            ' throws and the row stays detached.
            Me.Rows.Add(rowEventSubscriptionListRow)
            Return rowEventSubscriptionListRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBySubscriptionKey(ByVal SubscriptionKey As System.Guid) As EventSubscriptionListRow
            ' Rows.Find searches the primary key with SubscriptionKey as the only key value and
            ' returns Nothing when no row matches. If the table has no primary key, Find throws
            ' MissingPrimaryKeyException.
            Return CType(Me.Rows.Find(New Object() {SubscriptionKey}),EventSubscriptionListRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows, so a For Each over the table yields its rows as Object, each of
            ' which can be cast to EventSubscriptionListRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            ' The base Clone copies the schema into a new instance from CreateInstance. InitVars
            ' then rebinds the clone's column fields to the clone's own columns, so its accessors
            ' never point at this table's columns.
            Dim cln As EventSubscriptionListDataTable = CType(MyBase.Clone,EventSubscriptionListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            ' Returning the typed class here is what lets Clone and other base copy operations
            ' cast their result back to EventSubscriptionListDataTable.
            Return New EventSubscriptionListDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name, and a name not found in Columns yields Nothing rather
            ' than an error. Renaming a column therefore needs a matching change here, or the
            ' accessor silently returns Nothing.
            Me.columnSubscriptionKey = MyBase.Columns("SubscriptionKey")
            Me.columnEventAgentKey = MyBase.Columns("EventAgentKey")
            Me.columnUserKey = MyBase.Columns("UserKey")
            Me.columnUCRoleKey = MyBase.Columns("UCRoleKey")
            Me.columnDocTypeKey = MyBase.Columns("DocTypeKey")
            Me.columnFileKey = MyBase.Columns("FileKey")
            Me.columnContainerKey = MyBase.Columns("ContainerKey")
            Me.columnDocMasterKey = MyBase.Columns("DocMasterKey")
            Me.columnFromUser = MyBase.Columns("FromUser")
            Me.columnProject = MyBase.Columns("Project")
            Me.columnFileType = MyBase.Columns("FileType")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnEventFlags = MyBase.Columns("EventFlags")
            Me.columnItemTypes = MyBase.Columns("ItemTypes")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
        End Sub
        
    End Class
    
End Class
