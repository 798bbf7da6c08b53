' Defines two strongly typed tables nested in the LVData DataSet: CurrentUserDataTable, keyed by a
' Guid UserKey, and RuleListDataTable, keyed by a Guid RuleKey. Each table builds its columns and
' primary-key constraint in InitClass. It caches column references in fields, which InitVars binds
' again after cloning or deserialization. Rows are created through NewRowFromBuilder, so every row
' the base DataTable makes can be cast to the typed row class. CurrentUserDataTable forwards each
' base row notification to a typed event after the base handlers run. GetTypedTableSchema
' describes the current-user table for XML serialization and adds the LVData schema to the
' caller's schema set unless a matching copy is already there.
Option Strict Off
Option Explicit On

Partial Public Class LVData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CurrentUserDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column references are cached in these fields so typed code can reach each column without
        ''' a lookup by name. InitClass fills them when the table is built, and InitVars fills them
        ''' again by name when the columns already exist, as after Clone.
        ''' </summary>
        Private columnUserKey As Global.System.Data.DataColumn
        
        Private columnUserLoginName As Global.System.Data.DataColumn
        
        Private columnFullName As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columnSolomonUser As Global.System.Data.DataColumn
        
        Private columnMasterSession As Global.System.Data.DataColumn
        
        Private columnPDSKey As Global.System.Data.DataColumn
        
        Private columnIsDSProtected As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Declared with the matching handler type, so subscribers receive the row already cast to
        ''' CurrentUserRow together with the DataRowAction that triggered the notification.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CurrentUserRowDeleting As CurrentUserRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CurrentUserRowDeleted As CurrentUserRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCurrentUserRow(ByVal row As CurrentUserRow)
            ' Adding goes through the normal DataTable checks. A row whose UserKey duplicates an
            ' existing row, or whose UserKey, UserLoginName or FullName is DBNull, is rejected by
            ' the constraints set in InitClass. A row that already belongs to a table is also
            ' refused by the base collection.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCurrentUserRow(ByVal UserKey As System.Guid, ByVal UserLoginName As String, ByVal FullName As String, ByVal email As String, ByVal SolomonUser As Boolean, ByVal MasterSession As String, ByVal PDSKey As String, ByVal IsDSProtected As Boolean) As CurrentUserRow
            ' NewRow calls NewRowFromBuilder in this class, so the cast to CurrentUserRow cannot
            ' fail. The row is detached until Rows.Add runs.
            Dim rowCurrentUserRow As CurrentUserRow = CType(Me.NewRow,CurrentUserRow)
            ' The array order must match the column order added in InitClass (UserKey,
            ' UserLoginName, FullName, email, SolomonUser, MasterSession, PDSKey, IsDSProtected).
            ' ItemArray assigns by position, so reordering the columns without changing this array
            ' would put values in the wrong columns or fail type conversion.
            Dim columnValuesArray() As Object = New Object() {UserKey, UserLoginName, FullName, email, SolomonUser, MasterSession, PDSKey, IsDSProtected}
            rowCurrentUserRow.ItemArray = columnValuesArray
            ' Constraint checks happen here, not when ItemArray is set. For example, adding a
            ' second row with the same Guid as an existing row raises a ConstraintException from
            ' the CurrentUserKey constraint, and the row stays detached.
            Me.Rows.Add(rowCurrentUserRow)
            Return rowCurrentUserRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByUserKey(ByVal UserKey As System.Guid) As CurrentUserRow
            ' Rows.Find works because InitClass marks the CurrentUserKey constraint as the primary
            ' key on UserKey. It returns Nothing when no row has that key, so callers must check
            ' before using the result.
            Return CType(Me.Rows.Find(New Object() {UserKey}),CurrentUserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the underlying DataRowCollection, so items come back typed as Object and
            ' need a cast to CurrentUserRow. Changing the rows while enumerating makes the base
            ' enumerator throw.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a fresh instance from CreateInstance. The
            ' copied columns are new objects, so the cached column fields must be bound to them
            ' again.
            Dim cln As CurrentUserDataTable = CType(MyBase.Clone,CurrentUserDataTable)
            ' Without this call the clone's column fields would stay Nothing, because the
            ' CreateInstance path does not refer back to the original's columns. Any typed access
            ' on the clone would then fail.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this when it needs an empty table of the same type, for example
            ' during Clone, so the copy keeps the typed subclass instead of becoming a plain
            ' DataTable.
            Return New CurrentUserDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The lookup is by column name, and the collection indexer returns Nothing for a name
            ' that is not present. A schema that lacks one of these names therefore leaves that
            ' field Nothing rather than raising an error here.
            Me.columnUserKey = MyBase.Columns("UserKey")
            Me.columnUserLoginName = MyBase.Columns("UserLoginName")
            Me.columnFullName = MyBase.Columns("FullName")
            Me.columnemail = MyBase.Columns("email")
            Me.columnSolomonUser = MyBase.Columns("SolomonUser")
            Me.columnMasterSession = MyBase.Columns("MasterSession")
            Me.columnPDSKey = MyBase.Columns("PDSKey")
            Me.columnIsDSProtected = MyBase.Columns("IsDSProtected")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Each column uses MappingType.Element, so it serializes to XML as a child element. No
            ' expression is given, so every column holds stored values rather than computed ones.
            Me.columnUserKey = New Global.System.Data.DataColumn("UserKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserKey)
            Me.columnUserLoginName = New Global.System.Data.DataColumn("UserLoginName", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserLoginName)
            Me.columnFullName = New Global.System.Data.DataColumn("FullName", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullName)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnSolomonUser = New Global.System.Data.DataColumn("SolomonUser", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolomonUser)
            Me.columnMasterSession = New Global.System.Data.DataColumn("MasterSession", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSession)
            Me.columnPDSKey = New Global.System.Data.DataColumn("PDSKey", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDSKey)
            Me.columnIsDSProtected = New Global.System.Data.DataColumn("IsDSProtected", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDSProtected)
            ' The final True makes this constraint the table's primary key, which is what
            ' FindByUserKey relies on. It is added before the AllowDBNull and Unique settings
            ' below, so those settings match a key that already exists rather than creating a
            ' second constraint.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("CurrentUserKey", New Global.System.Data.DataColumn() {Me.columnUserKey}, true))
            Me.columnUserKey.AllowDBNull = false
            Me.columnUserKey.Unique = true
            Me.columnUserLoginName.AllowDBNull = false
            Me.columnFullName.AllowDBNull = false
            ' Only IsDSProtected gets a default. A row made by NewCurrentUserRow starts with
            ' IsDSProtected False, while SolomonUser and the string columns start as DBNull until
            ' set.
            Me.columnIsDSProtected.DefaultValue = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCurrentUserRow() As CurrentUserRow
            ' The returned row is detached and carries the column defaults. The caller must fill
            ' UserKey, UserLoginName and FullName before AddCurrentUserRow, or the add is rejected
            ' as a null violation.
            Return CType(Me.NewRow,CurrentUserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row the base table creates goes through here, which guarantees that e.Row in
            ' the change handlers below is a CurrentUserRow.
            Return New CurrentUserRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CurrentUserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain DataTable RowChanged subscribers are notified
            ' before the typed event.
            MyBase.OnRowChanged(e)
            ' The implicit backing delegate field of the event is tested, so no event arguments
            ' are allocated when nobody has subscribed.
            If (Not (Me.CurrentUserRowChangedEvent) Is Nothing) Then
                RaiseEvent CurrentUserRowChanged(Me, New CurrentUserRowChangeEvent(CType(e.Row,CurrentUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the change is committed. An exception thrown by a typed subscriber
            ' propagates out of the operation that caused the change, so a handler can veto it.
            MyBase.OnRowChanging(e)
            If (Not (Me.CurrentUserRowChangingEvent) Is Nothing) Then
                RaiseEvent CurrentUserRowChanging(Me, New CurrentUserRowChangeEvent(CType(e.Row,CurrentUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By this point the row's state is Deleted, so handlers of the typed Deleted event
            ' cannot read current column values from it without asking for the original version.
            MyBase.OnRowDeleted(e)
            If (Not (Me.CurrentUserRowDeletedEvent) Is Nothing) Then
                RaiseEvent CurrentUserRowDeleted(Me, New CurrentUserRowChangeEvent(CType(e.Row,CurrentUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised while the row is still readable, which makes the typed Deleting event the
            ' place to inspect a row's values before it is removed.
            MyBase.OnRowDeleting(e)
            If (Not (Me.CurrentUserRowDeletingEvent) Is Nothing) Then
                RaiseEvent CurrentUserRowDeleting(Me, New CurrentUserRowChangeEvent(CType(e.Row,CurrentUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCurrentUserRow(ByVal row As CurrentUserRow)
            ' Rows.Remove deletes the row and detaches it at once, with no pending change. Passing
            ' a row from another table raises an exception from the base collection.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The complex type returned here describes only the table's wrapper. Its content is a
            ' sequence of wildcards, so the real column structure comes from the LVData schema
            ' added to the set below.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway LVData instance is made only to read its Namespace and serializable
            ' schema, so the attribute values and the registered schema always match the DataSet
            ' definition.
            Dim ds As LVData = New LVData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits any number of elements, zero included, from the XML Schema
            ' namespace, so an inline schema may appear before the data. Lax processing validates
            ' such content only when a matching declaration is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard is required at least once and takes content from the DataSet
            ' diffgram namespace, which is where the row data travels.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace and tableTypeName attributes let the reading side identify which
            ' DataSet namespace and typed table the XML belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CurrentUserDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema set may already hold schemas for this target namespace, for example when
            ' several typed tables of the same DataSet are described into one set. The check below
            ' avoids adding a copy equal to one already present.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The candidate is written once into s1. Each schema in the set that has the
                    ' same target namespace is then written into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears s2 before each write, so bytes left from the previous candidate
                        ' cannot carry into the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths are skipped at once. Only equal-length
                        ' pairs are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are rewound after writing, since writing leaves
                            ' Position at the end and ReadByte would return -1 at once.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop consumes byte pairs until s1 is exhausted or a pair
                            ' differs. The differing pair is consumed too, so Position stops one
                            ' past it. For example, with two 4-byte streams that differ at index
                            ' 1, Position ends at 2, not 4, and the next schema is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The type is returned
                            ' without adding dsSchema, and the Finally block still closes both
                            ' streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit from the Try, including the early Return above, so both
                    ' memory streams are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema for the namespace exists, or none of those present passed the
            ' comparison above. Then the LVData schema is added so the wildcard content can be
            ' resolved.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RuleListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Same caching scheme as the current-user table: InitClass creates these columns and fills
        ''' the fields, and InitVars fills them again by name after cloning or deserialization.
        ''' </summary>
        Private columnRuleKey As Global.System.Data.DataColumn
        
        Private columnRuleName As Global.System.Data.DataColumn
        
        Private columnFilterInfo As Global.System.Data.DataColumn
        
        Private columnResultType As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit enclose InitClass, so the columns and the primary-key
            ' constraint are set up as one initialization step before the table is used.
            MyBase.New
            Me.TableName = "RuleList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Copies only settings that differ from the source table's DataSet, so values the
            ' source merely inherits stay inherited here. This constructor requires table.DataSet
            ' to be non-null, since each comparison reads from it.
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
            ' No columns are created and InitVars is not called, so the column fields stay Nothing
            ' until InitVars runs on a table whose columns already exist.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows from the serialized data.
            ' InitVars then points the cached fields at those restored columns instead of building
            ' new ones.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuleKeyColumn() As Global.System.Data.DataColumn
            Get
                ' Returns Nothing if accessed on a table whose columns were never bound, for
                ' example one built with the Friend constructor before InitVars.
                Return Me.columnRuleKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuleName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FilterInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilterInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResultTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResultType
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Browsable(False) keeps this from appearing in designer property grids. The value
                ' is the same as Rows.Count, including rows marked Deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RuleListRow
            Get
                ' Indexes directly into Rows, so an index outside 0 to Count - 1 raises the base
                ' collection's exception. The cast is always valid because rows are built by
                ' NewRowFromBuilder.
                Return CType(Me.Rows(index),RuleListRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RuleListRowChanging As RuleListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RuleListRowChanged As RuleListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RuleListRowDeleting As RuleListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RuleListRowDeleted As RuleListRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRuleListRow(ByVal row As RuleListRow)
            ' Subject to the same constraint checks as the other overload: a duplicate or null
            ' RuleKey, or a null RuleName, is rejected.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRuleListRow(ByVal RuleKey As System.Guid, ByVal RuleName As String, ByVal FilterInfo As String, ByVal ResultType As String, ByVal Description As String) As RuleListRow
            ' The row is created detached. Only Rows.Add attaches it and applies the constraints.
            Dim rowRuleListRow As RuleListRow = CType(Me.NewRow,RuleListRow)
            ' Order must match InitClass: RuleKey, RuleName, FilterInfo, ResultType, Description.
            ' FilterInfo, ResultType and Description may be DBNull, unlike the first two.
            Dim columnValuesArray() As Object = New Object() {RuleKey, RuleName, FilterInfo, ResultType, Description}
            rowRuleListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRuleListRow)
            Return rowRuleListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByRuleKey(ByVal RuleKey As System.Guid) As RuleListRow
            ' Depends on the RuleKey constraint being the primary key. Returns Nothing when the
            ' Guid matches no row.
            Return CType(Me.Rows.Find(New Object() {RuleKey}),RuleListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' As with the current-user table, the cloned columns are new objects, and InitVars
            ' binds the fields to them before the clone is handed out.
            Dim cln As RuleListDataTable = CType(MyBase.Clone,RuleListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base Clone and Copy produce a RuleListDataTable instead of a plain
            ' DataTable.
            Return New RuleListDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Name-based lookups that yield Nothing for an absent column, so renaming a column in
            ' InitClass requires the same rename here.
            Me.columnRuleKey = MyBase.Columns("RuleKey")
            Me.columnRuleName = MyBase.Columns("RuleName")
            Me.columnFilterInfo = MyBase.Columns("FilterInfo")
            Me.columnResultType = MyBase.Columns("ResultType")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRuleKey = New Global.System.Data.DataColumn("RuleKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuleKey)
            Me.columnRuleName = New Global.System.Data.DataColumn("RuleName", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuleName)
            Me.columnFilterInfo = New Global.System.Data.DataColumn("FilterInfo", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilterInfo)
            Me.columnResultType = New Global.System.Data.DataColumn("ResultType", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultType)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            ' The constraint is named "RuleKey", the same as the column. Its True argument makes
            ' it the primary key that FindByRuleKey searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("RuleKey", New Global.System.Data.DataColumn() {Me.columnRuleKey}, true))
            Me.columnRuleKey.AllowDBNull = false
            Me.columnRuleKey.Unique = true
            ' No default values are set in this table, so a row from NewRuleListRow has DBNull in
            ' every column, and RuleKey and RuleName must be assigned before the row is added.
            Me.columnRuleName.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRuleListRow() As RuleListRow
            ' The returned row is detached. Changes to it raise no table events until it is added
            ' with AddRuleListRow.
            Return CType(Me.NewRow,RuleListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row the base table creates goes through here, which keeps the casts in Item,
            ' NewRuleListRow and AddRuleListRow valid.
            Return New RuleListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base DataTable which row class to use when it needs the row type, for
            ' example when building typed row arrays.
            Return GetType(RuleListRow)
        End Function
        
    End Class
    
End Class
