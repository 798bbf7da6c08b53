' Defines the schema and typed row handling for two tables of the LVData DataSet: a subscription
' list keyed by Guid and a part configuration table. For the subscription list, InitClass adds the
' columns and then the key constraint and nullability rules, and NewRowFromBuilder makes every row
' the table creates a typed row. Its row-event overrides run the base handling first and then
' re-raise each change as a typed event. GetTypedTableSchema gives the XML serializer a schema
' type and registers the DataSet's schema in the caller's set at most once per identical copy. The
' part configuration table exposes its columns through read-only properties, and its constructors
' choose between building columns and restoring them from serialized state.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Partial Public Class LVData
    Inherits DataSet
    
    Partial Public Class EventSubscriptionListDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Holds the Guid key column, which InitClass makes the table's primary key, so it can
        ''' never be null or repeated.
        ''' </summary>
        Private columnSubscriptionKey As DataColumn
        
        ''' <summary>
        ''' Guid column that InitClass marks as non-nullable. A row without a value cannot be added.
        ''' </summary>
        Private columnEventAgentKey As DataColumn
        
        Private columnUserKey As DataColumn
        
        Private columnUCRoleKey As DataColumn
        
        Private columnDocTypeKey As DataColumn
        
        Private columnFileKey As DataColumn
        
        Private columnContainerKey As DataColumn
        
        Private columnDocMasterKey As DataColumn
        
        Private columnFromUser As DataColumn
        
        Private columnProject As DataColumn
        
        Private columnFileType As DataColumn
        
        Private columnDescription As DataColumn
        
        ''' <summary>
        ''' Integer column that InitClass marks as non-nullable, like ItemTypes below. Both must be
        ''' set before a row is added.
        ''' </summary>
        Private columnEventFlags As DataColumn
        
        Private columnItemTypes As DataColumn
        
        Private columnActive As DataColumn
        
        ''' <summary>
        ''' Byte-array column that InitClass marks read-only, so code cannot assign it on a row once
        ''' the row is in the table.
        ''' </summary>
        Private columnUpdateTS As DataColumn
        
        ''' <summary>
        ''' Builds the column set in a fixed order. Every column is created and added before the
        ''' constraint and column flags that refer to them, so the constraint can find its column.
        ''' The order of Columns.Add is also the column order in the table and in its XML.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Passing Nothing as the expression makes a plain stored column, not a computed one.
            ' MappingType.Element writes the value as a child element, not an attribute, when the
            ' table is serialized to XML.
            Me.columnSubscriptionKey = New DataColumn("SubscriptionKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubscriptionKey)
            Me.columnEventAgentKey = New DataColumn("EventAgentKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventAgentKey)
            Me.columnUserKey = New DataColumn("UserKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserKey)
            Me.columnUCRoleKey = New DataColumn("UCRoleKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUCRoleKey)
            Me.columnDocTypeKey = New DataColumn("DocTypeKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocTypeKey)
            Me.columnFileKey = New DataColumn("FileKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileKey)
            Me.columnContainerKey = New DataColumn("ContainerKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerKey)
            Me.columnDocMasterKey = New DataColumn("DocMasterKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocMasterKey)
            Me.columnFromUser = New DataColumn("FromUser", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromUser)
            ' The three String columns have no length limit or non-null rule, so they accept
            ' DBNull.
            Me.columnProject = New DataColumn("Project", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProject)
            Me.columnFileType = New DataColumn("FileType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileType)
            Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnEventFlags = New DataColumn("EventFlags", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventFlags)
            Me.columnItemTypes = New DataColumn("ItemTypes", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemTypes)
            Me.columnActive = New DataColumn("Active", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            ' Byte() column: the value is kept as a raw byte array and compared by reference, not
            ' by content.
            Me.columnUpdateTS = New DataColumn("UpdateTS", GetType(Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            ' The final True argument makes this constraint the table's primary key. Adding a row
            ' whose SubscriptionKey matches an existing row throws ConstraintException. The
            ' constraint name is used as it stands.
            Me.Constraints.Add(New UniqueConstraint("PMDataKey69", New DataColumn() {Me.columnSubscriptionKey}, true))
            ' Setting these explicitly keeps the column's own flags in line with the primary-key
            ' constraint added just above.
            Me.columnSubscriptionKey.AllowDBNull = false
            Me.columnSubscriptionKey.Unique = true
            ' These three non-null rules are checked when a row is added or an edit ends. A
            ' missing value there raises NoNullAllowedException, so callers must fill all three
            ' first.
            Me.columnEventAgentKey.AllowDBNull = false
            Me.columnEventFlags.AllowDBNull = false
            Me.columnItemTypes.AllowDBNull = false
            ' Assigning this column on a row that belongs to the table throws ReadOnlyException.
            ' The value is meant to come from loading data, not from user edits.
            Me.columnUpdateTS.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a new detached row typed as EventSubscriptionListRow. It is not in the table
        ''' until it is passed to Rows.Add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEventSubscriptionListRow() As EventSubscriptionListRow
            ' The cast cannot fail, because NewRow builds its row through the NewRowFromBuilder
            ' override below.
            Return CType(Me.NewRow,EventSubscriptionListRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The DataTable calls this for every row it creates, including NewRow, Load and Merge.
            ' That is why the casts to EventSubscriptionListRow elsewhere in this class hold.
            Return New EventSubscriptionListRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' The base DataTable uses this type when it needs typed row arrays, for example from
            ' Select or GetChanges.
            Return GetType(EventSubscriptionListRow)
        End Function
        
        ''' <summary>
        ''' Base handling runs first, so the standard RowChanged event fires before the typed one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' EventSubscriptionListRowChangedEvent is the hidden delegate field Visual Basic
            ' creates for the event. Testing it skips building the typed argument object when no
            ' one is listening.
            If (Not (Me.EventSubscriptionListRowChangedEvent) Is Nothing) Then
                ' Wraps the row and its DataRowAction (Add, Change, Commit and so on) in the typed
                ' argument, so handlers need no cast.
                RaiseEvent EventSubscriptionListRowChanged(Me, New EventSubscriptionListRowChangeEvent(CType(e.Row,EventSubscriptionListRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the change is applied. An exception thrown by a handler here propagates out
        ''' of the edit that caused it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EventSubscriptionListRowChangingEvent) Is Nothing) Then
                RaiseEvent EventSubscriptionListRowChanging(Me, New EventSubscriptionListRowChangeEvent(CType(e.Row,EventSubscriptionListRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EventSubscriptionListRowDeletedEvent) Is Nothing) Then
                RaiseEvent EventSubscriptionListRowDeleted(Me, New EventSubscriptionListRowChangeEvent(CType(e.Row,EventSubscriptionListRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires while the row is still readable. After deletion, reading its current values throws
        ''' DeletedRowInaccessibleException, so handlers that need the data should use Deleting.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EventSubscriptionListRowDeletingEvent) Is Nothing) Then
                RaiseEvent EventSubscriptionListRowDeleting(Me, New EventSubscriptionListRowChangeEvent(CType(e.Row,EventSubscriptionListRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted. No
        ''' pending delete is left for a later adapter update; calling Delete on the row is the call
        ''' that records one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEventSubscriptionListRow(ByVal row As EventSubscriptionListRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Describes this table to the XML serializer as a complex type whose content is one schema
        ''' block plus one diffgram element. It also makes sure the LVData schema is in the caller's
        ''' set. The check compares the full serialized schema bytes, so an identical schema is
        ''' never added twice. A different schema with the same target namespace does not stop the
        ''' add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' The returned type has a sequence of two wildcards plus two fixed attributes,
            ' assembled in the steps below.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A throwaway LVData instance, used only to read its namespace and its serializable
            ' schema.
            Dim ds As LVData = New LVData()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maxOccurs, so zero or more XML Schema
            ' elements may come before the data.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates wildcard content only where a matching declaration is
            ' known, and lets the rest through.
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' minOccurs 1 together with the default maxOccurs of 1 requires exactly one diffgram
            ' element carrying the rows.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fixed attribute value means a reader sees the DataSet's namespace without it
            ' having to appear in each instance.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Records which typed table class the content belongs to, so a reader can tell this
            ' table from others in the same DataSet.
            attribute2.FixedValue = "EventSubscriptionListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Contains only checks the target namespace, so a schema found there may still differ.
            ' The byte-by-byte comparison below settles whether it is the same schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The LVData schema is serialized once. Each candidate in the set is rewritten
                    ' into s2, which is cleared with SetLength(0) before each write so earlier
                    ' output cannot linger.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules out a match without reading any bytes. Only
                        ' candidates of equal length reach the byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until a byte differs or s1 runs out. With
                            ' 5 identical bytes the loop stops at Position 5, which equals Length.
                            ' If the third byte differs, that read moves Position to 3, which is
                            ' less than 5, so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already registered and nothing is added.
                            If (s1.Position = s1.Length) Then
                                ' Returning from inside Try still runs the Finally block, so both
                                ' streams are closed on this path too.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit: a match, no
                    ' match, or an exception while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent from the set or no schema in it matched byte
            ' for byte. The set then holds this schema alongside any others in the same namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PartConfigDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields for the part configuration table. The constructors fill them through
        ''' InitClass or InitVars, and the accessor properties below return them.
        ''' </summary>
        Private columnPartConfigKey As DataColumn
        
        Private columnPartName As DataColumn
        
        Private columnItemName As DataColumn
        
        Private columnDocTypeKey As DataColumn
        
        Private columnUCFunctionKey As DataColumn
        
        Private columnContainer As DataColumn
        
        Private columnFilter As DataColumn
        
        Private columnLabel As DataColumn
        
        Private columnLookupName As DataColumn
        
        Private columnDisplayFormat As DataColumn
        
        Private columnAuxData As DataColumn
        
        Private columnTipText As DataColumn
        
        Private columnHelpText As DataColumn
        
        Private columnLimitTo As DataColumn
        
        Private columnSeqData As DataColumn
        
        Private columnRequiredBefore As DataColumn
        
        Private columnIsReadOnly As DataColumn
        
        Private columnActive As DataColumn
        
        Private columnVisible As DataColumn
        
        Private columnIsDistributed As DataColumn
        
        ''' <summary>
        ''' UpdateTS also appears in the subscription table, but each table owns its own DataColumn
        ''' instance. A column object from one cannot be used with the other.
        ''' </summary>
        Private columnUpdateTS As DataColumn
        
        Private columnCSS As DataColumn
        
        Private columnDV As DataColumn
        
        Private columnDependsOn As DataColumn
        
        Private columnHTML As DataColumn
        
        Private columnOverlay As DataColumn
        
        Private columnShownWhen As DataColumn
        
        Private columnSortHint As DataColumn
        
        Private columnValidateAgainst As DataColumn
        
        Private columnValidateTextAgainst As DataColumn
        
        Private columnValidationMax As DataColumn
        
        Private columnValidationMin As DataColumn
        
        Private columnValidationMode As DataColumn
        
        ''' <summary>
        ''' Creates a standalone PartConfig table. TableName is set before initialization, and
        ''' BeginInit/EndInit bracket InitClass so column and constraint setup completes as one
        ''' initialization step.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PartConfig"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing untyped table: its name, prefix and
        ''' capacity. No columns or rows are copied and InitClass is not called here. The table
        ''' passed in must belong to a DataSet, because its DataSet is read directly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity is copied only when the source differs from its DataSet. Otherwise
            ' it is left unset, so this table keeps inheriting the setting from whatever DataSet
            ' it joins. Locale and Namespace below follow the same rule.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name string, so two CultureInfo objects for
            ' the same culture count as equal.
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
        ''' Used when the table is deserialized. The base constructor restores the schema and rows
        ''' from info, so this calls InitVars instead of InitClass and the columns are not built a
        ''' second time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the field set up during construction. Callers use it in
        ''' place of a column name string in expressions, lookups and bindings, so a renamed column
        ''' breaks at compile time rather than at run time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PartConfigKeyColumn() As DataColumn
            Get
                Return Me.columnPartConfigKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PartNameColumn() As DataColumn
            Get
                Return Me.columnPartName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemNameColumn() As DataColumn
            Get
                Return Me.columnItemName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocTypeKeyColumn() As DataColumn
            Get
                Return Me.columnDocTypeKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UCFunctionKeyColumn() As DataColumn
            Get
                Return Me.columnUCFunctionKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContainerColumn() As DataColumn
            Get
                Return Me.columnContainer
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FilterColumn() As DataColumn
            Get
                Return Me.columnFilter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LabelColumn() As DataColumn
            Get
                Return Me.columnLabel
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LookupNameColumn() As DataColumn
            Get
                Return Me.columnLookupName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DisplayFormatColumn() As DataColumn
            Get
                Return Me.columnDisplayFormat
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AuxDataColumn() As DataColumn
            Get
                Return Me.columnAuxData
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TipTextColumn() As DataColumn
            Get
                Return Me.columnTipText
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HelpTextColumn() As DataColumn
            Get
                Return Me.columnHelpText
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LimitToColumn() As DataColumn
            Get
                Return Me.columnLimitTo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeqDataColumn() As DataColumn
            Get
                Return Me.columnSeqData
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RequiredBeforeColumn() As DataColumn
            Get
                Return Me.columnRequiredBefore
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsReadOnlyColumn() As DataColumn
            Get
                Return Me.columnIsReadOnly
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActiveColumn() As DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VisibleColumn() As DataColumn
            Get
                Return Me.columnVisible
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsDistributedColumn() As DataColumn
            Get
                Return Me.columnIsDistributed
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UpdateTSColumn() As DataColumn
            Get
                Return Me.columnUpdateTS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CSSColumn() As DataColumn
            Get
                Return Me.columnCSS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DVColumn() As DataColumn
            Get
                Return Me.columnDV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DependsOnColumn() As DataColumn
            Get
                Return Me.columnDependsOn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HTMLColumn() As DataColumn
            Get
                Return Me.columnHTML
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OverlayColumn() As DataColumn
            Get
                Return Me.columnOverlay
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShownWhenColumn() As DataColumn
            Get
                Return Me.columnShownWhen
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SortHintColumn() As DataColumn
            Get
                Return Me.columnSortHint
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ValidateAgainstColumn() As DataColumn
            Get
                Return Me.columnValidateAgainst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ValidateTextAgainstColumn() As DataColumn
            Get
                Return Me.columnValidateTextAgainst
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ValidationMaxColumn() As DataColumn
            Get
                Return Me.columnValidationMax
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ValidationMinColumn() As DataColumn
            Get
                Return Me.columnValidationMin
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ValidationModeColumn() As DataColumn
            Get
                Return Me.columnValidationMode
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) hides the property from designer property grids. The count includes
        ''' rows marked Deleted until their changes are accepted.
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
        ''' Typed indexer over Rows. An index outside zero to Count minus one throws
        ''' IndexOutOfRangeException. The cast relies on every row having been created as a
        ''' PartConfigRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PartConfigRow
            Get
                Return CType(Me.Rows(index),PartConfigRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Visual Basic creates a hidden field for each of these events, named with an Event
        ''' suffix. That is the same kind of field the subscription table's overrides test before
        ''' raising their typed events.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PartConfigRowChanging As PartConfigRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PartConfigRowChanged As PartConfigRowChangeEventHandler
        
        ''' <summary>
        ''' Deleting comes before the row is removed, while its values can still be read. Deleted
        ''' comes after, when they no longer can.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PartConfigRowDeleting As PartConfigRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PartConfigRowDeleted As PartConfigRowChangeEventHandler
        
    End Class
    
End Class
