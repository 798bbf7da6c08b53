' Holds two typed tables of the LVData data set: a reference list keyed by a unique Guid, and a
' list of document date types. InitClass creates a table's columns and caches them in fields.
' InitVars re-reads those fields by name from Columns after cloning or deserialization, so the
' typed column properties point at the live columns. Row access, adding, lookup and removal pass
' through the base Rows collection and cast to the typed row class. The row-event overrides
' forward base events to typed events only when a handler is attached. GetTypedTableSchema builds
' the XML schema type and adds the data set schema to the caller's set unless an identical copy is
' already there.
Partial Public Class LVData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UniReferenceListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column property returns the field set by InitClass or InitVars, and reading the
        ''' column object this way avoids a string lookup on every access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DivCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RollupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRollup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property
        
        ''' <summary>
        ''' The column returned here holds a Byte() value and is marked read-only in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UpdateTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateTS
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides this from design-time property grids. The value is Rows.Count,
        ''' which still includes rows marked Deleted until their changes are accepted.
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
        ''' The index is zero-based into Rows, and an out-of-range index throws from the base
        ''' collection. The cast holds because NewRowFromBuilder makes each row this table creates a
        ''' UniReferenceListRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As UniReferenceListRow
            Get
                Return CType(Me.Rows(index),UniReferenceListRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Add throws if the row already belongs to a table, or if its UniReferenceKey is null
        ''' or duplicates a key already in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddUniReferenceListRow(ByVal row As UniReferenceListRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from positional values and adds it in one step, returning the new row so
        ''' callers can keep working with it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddUniReferenceListRow(ByVal UniReferenceKey As System.Guid, ByVal Description As String, ByVal DivCode As String, ByVal Rollup As String, ByVal Active As Boolean, ByVal UpdateTS() As Byte) As UniReferenceListRow
            Dim rowUniReferenceListRow As UniReferenceListRow = CType(Me.NewRow,UniReferenceListRow)
            ' ItemArray assigns by position, so this order must match the column order in
            ' InitClass: key, Description, DivCode, Rollup, Active, UpdateTS.
            Dim columnValuesArray() As Object = New Object() {UniReferenceKey, Description, DivCode, Rollup, Active, UpdateTS}
            rowUniReferenceListRow.ItemArray = columnValuesArray
            ' The constraints are checked here. A Guid already in the table throws a
            ' ConstraintException, and the new row stays out of the table.
            Me.Rows.Add(rowUniReferenceListRow)
            Return rowUniReferenceListRow
        End Function
        
        ''' <summary>
        ''' Rows.Find needs a primary key, which the constraint made with isPrimaryKey true in
        ''' InitClass supplies. The method returns Nothing when no row has the given Guid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByUniReferenceKey(ByVal UniReferenceKey As System.Guid) As UniReferenceListRow
            Return CType(Me.Rows.Find(New Object() {UniReferenceKey}),UniReferenceListRow)
        End Function
        
        ''' <summary>
        ''' Lets For Each run over the table directly, yielding rows as Object that callers cast to
        ''' UniReferenceListRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' MyBase.Clone gets its new table from CreateInstance, so the cast to this class succeeds.
        ''' InitVars then points the clone's column fields at the clone's own columns, found by
        ''' name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UniReferenceListDataTable = CType(MyBase.Clone,UniReferenceListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base cloning calls this to get an instance of this typed class instead of a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UniReferenceListDataTable()
        End Function
        
        ''' <summary>
        ''' The column indexer returns Nothing for an unknown name rather than throwing, so these
        ''' names must match the ones used in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnUniReferenceKey = MyBase.Columns("UniReferenceKey")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnDivCode = MyBase.Columns("DivCode")
            Me.columnRollup = MyBase.Columns("Rollup")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
        End Sub
        
        ''' <summary>
        ''' Builds the schema in the order the value-array overload of AddUniReferenceListRow
        ''' expects, then adds the key constraint and nullability rules. Description and Active
        ''' reject DBNull, while DivCode and Rollup accept it. UpdateTS is read-only, so its value
        ''' cannot be changed through a row once that row is in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnUniReferenceKey = New Global.System.Data.DataColumn("UniReferenceKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUniReferenceKey)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnDivCode = New Global.System.Data.DataColumn("DivCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivCode)
            Me.columnRollup = New Global.System.Data.DataColumn("Rollup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRollup)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            ' The third argument makes PMDataKey30 the primary key, which FindByUniReferenceKey
            ' relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PMDataKey30", New Global.System.Data.DataColumn() {Me.columnUniReferenceKey}, true))
            Me.columnUniReferenceKey.AllowDBNull = false
            Me.columnUniReferenceKey.Unique = true
            Me.columnDescription.AllowDBNull = false
            Me.columnActive.AllowDBNull = false
            Me.columnUpdateTS.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's columns. It is not counted or found until
        ''' passed to AddUniReferenceListRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewUniReferenceListRow() As UniReferenceListRow
            Return CType(Me.NewRow,UniReferenceListRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this, which makes the casts to UniReferenceListRow in Item, the Add
        ''' overload and the event overrides valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UniReferenceListRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UniReferenceListRow)
        End Function
        
        ''' <summary>
        ''' The base handling runs first, so the untyped RowChanged event fires before the typed
        ''' one. The typed event is raised only when its backing field is not Nothing, which happens
        ''' once a handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UniReferenceListRowChangedEvent) Is Nothing) Then
                RaiseEvent UniReferenceListRowChanged(Me, New UniReferenceListRowChangeEvent(CType(e.Row,UniReferenceListRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same order as OnRowChanged, but this fires before the change is committed. An exception
        ''' thrown by a typed handler propagates out of the operation that changed the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UniReferenceListRowChangingEvent) Is Nothing) Then
                RaiseEvent UniReferenceListRowChanging(Me, New UniReferenceListRowChangeEvent(CType(e.Row,UniReferenceListRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after the delete. The row passed on no longer exposes current values, so reading
        ''' them in a handler throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UniReferenceListRowDeletedEvent) Is Nothing) Then
                RaiseEvent UniReferenceListRowDeleted(Me, New UniReferenceListRowChangeEvent(CType(e.Row,UniReferenceListRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the delete takes effect, so handlers can still read the row's current
        ''' values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UniReferenceListRowDeletingEvent) Is Nothing) Then
                RaiseEvent UniReferenceListRowDeleting(Me, New UniReferenceListRowChangeEvent(CType(e.Row,UniReferenceListRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely instead of leaving it marked
        ''' Deleted, so the removal leaves no pending delete in the table's changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveUniReferenceListRow(ByVal row As UniReferenceListRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Returns a complex type whose content is a lax wildcard for any number of elements from
        ''' the XML Schema namespace, followed by a required diffgram element. Two fixed attributes
        ''' carry the data set namespace and this table's type name. A fresh LVData instance
        ''' supplies the namespace and the serializable schema that must end up in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As LVData = New LVData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how System.Xml.Schema marks a particle as unbounded.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1, with MaxOccurs left at its default of 1, requires exactly one diffgram
            ' element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "UniReferenceListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The duplicate check runs only when xs already holds schemas for the data set's
            ' target namespace. Otherwise the code goes straight to adding the schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Serializes the data set schema once, so each candidate can be compared
                    ' against the same bytes.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 before writing means it holds only the current candidate,
                        ' with no leftover bytes from a longer earlier one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot match, so the byte scan is skipped.
                        ' For example, a 4,000-byte candidate against a 4,010-byte s1 moves
                        ' straight to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The empty loop advances both streams while their bytes agree and
                            ' stops at the first mismatch or at the end of s1. For two 5-byte
                            ' streams that differ only at the fourth byte, s1.Position ends at 4,
                            ' not 5.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position reaches Length only if every byte matched, meaning xs
                            ' already has an identical schema and nothing is added.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on the early Return as well as when a
                    ' Write throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical copy was found, including when xs had nothing for that
            ' namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DocDateTypeListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Sets the table name, then brackets InitClass with BeginInit and EndInit so column and
        ''' constraint setup counts as a single initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DocDateTypeList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but creates no columns.
        ''' CaseSensitive, Locale and Namespace are set only where the source differs from its data
        ''' set. Otherwise the new table keeps inheriting those values from whichever data set holds
        ''' it. table.DataSet is read without a check, so the source must belong to a data set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, which is the culture name.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they differ from the data set.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores columns and rows from the serialized form. InitVars then
        ''' binds the typed column fields to those restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the field bound by InitClass in the public constructor or by InitVars in the
        ''' serialization constructor. The Friend constructor sets neither, so the field stays
        ''' Nothing after it alone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocDateTypeKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocDateTypeKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocTypeKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocTypeKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocDateNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocDateName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SequenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSequence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IncludeStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncludeStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IncludeFinishColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncludeFinish
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsRequiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRequired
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
        Public ReadOnly Property AlertColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlert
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
        Public ReadOnly Property InUseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInUse
            End Get
        End Property
        
        ''' <summary>
        ''' Equals Rows.Count, including rows still marked Deleted. Browsable(false) keeps it out of
        ''' design-time property grids.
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
        ''' A zero-based index into Rows. An out-of-range index throws, and the cast assumes the row
        ''' was created by this table as a DocDateTypeListRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DocDateTypeListRow
            Get
                Return CType(Me.Rows(index),DocDateTypeListRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Handlers receive the typed row and the action, and run before the change is committed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocDateTypeListRowChanging As DocDateTypeListRowChangeEventHandler
        
        ''' <summary>
        ''' Handlers receive the typed row and the action, and run after the change is committed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocDateTypeListRowChanged As DocDateTypeListRowChangeEventHandler
        
    End Class
    
End Class
