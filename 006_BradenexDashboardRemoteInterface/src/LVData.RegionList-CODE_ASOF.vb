' Defines two strongly typed tables nested in the LVData dataset: a region list keyed by a Guid,
' with a unique region ID, and an as-of table keyed by a byte-array timestamp. Rows reach each
' table through NewRow, which the base class routes to NewRowFromBuilder, so every row a table
' creates is its typed row class and the casts throughout can rely on that. The private column
' fields are set when the schema is built in InitClass, and InitVars sets them again, by column
' name, after Clone or deserialization. Base row events are passed on as typed events, but only
' when a handler is attached. GetTypedTableSchema supplies the XML schema used when a table is
' serialized on its own, and adds the dataset schema to the caller's set unless an identical copy
' is already there.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Diagnostics

Partial Public Class LVData
    Inherits DataSet
    
    Partial Public Class RegionListDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the base deletion handling has run, so handlers see the
        ''' row already in the Deleted state.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RegionListRowDeleted As RegionListRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRegionListRow(ByVal row As RegionListRow)
            ' The base Add rejects a row that already belongs to a table, and enforces the unique
            ' and non-null rules set in InitClass, so a duplicate RegionKey or RegionID fails
            ' here.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRegionListRow(ByVal RegionKey As System.Guid, ByVal RegionID As String, ByVal Description As String, ByVal Created As Date, ByVal UpdateTS() As Byte) As RegionListRow
            ' NewRow goes through NewRowFromBuilder, which is why this cast to the typed row
            ' cannot fail.
            Dim rowRegionListRow As RegionListRow = CType(Me.NewRow,RegionListRow)
            ' Values must follow the column order fixed in InitClass: RegionKey, RegionID,
            ' Description, Created, UpdateTS; swapping two arguments of different types fails the
            ' column type check.
            Dim columnValuesArray() As Object = New Object() {RegionKey, RegionID, Description, Created, UpdateTS}
            ' The row is still detached here, so the read-only UpdateTS column can still take its
            ' value.
            rowRegionListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRegionListRow)
            Return rowRegionListRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByRegionKey(ByVal RegionKey As System.Guid) As RegionListRow
            ' Searches on the primary key made from RegionKey by Constraint1; returns Nothing when
            ' no row has that key.
            Return CType(Me.Rows.Find(New Object() {RegionKey}),RegionListRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields the rows as typed RegionListRow objects, including any row marked Deleted but
            ' not yet accepted.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base clone copies the structure, not the rows; InitVars then makes the typed
            ' column fields refer to the clone's own columns.
            Dim cln As RegionListDataTable = CType(MyBase.Clone,RegionListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets the base Clone and Copy create this typed class, so the cast in Clone holds.
            Return New RegionListDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks up each column by name; a name not found gives Nothing rather than an error,
            ' so a renamed column leaves its field empty.
            Me.columnRegionKey = MyBase.Columns("RegionKey")
            Me.columnRegionID = MyBase.Columns("RegionID")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnCreated = MyBase.Columns("Created")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added here is the order ItemArray uses in
            ' AddRegionListRow.
            Me.columnRegionKey = New DataColumn("RegionKey", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegionKey)
            Me.columnRegionID = New DataColumn("RegionID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegionID)
            Me.columnDescription = New DataColumn("Description", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnCreated = New DataColumn("Created", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated)
            Me.columnUpdateTS = New DataColumn("UpdateTS", GetType(System.Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            ' Constraint1 makes RegionKey the primary key that FindByRegionKey uses; RegionAK only
            ' enforces uniqueness of RegionID.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnRegionKey}, true))
            Me.Constraints.Add(New UniqueConstraint("RegionAK", New DataColumn() {Me.columnRegionID}, false))
            ' These rules are checked whenever a row is added or edited: for example an
            ' 11-character RegionID exceeds MaxLength 10 and is rejected, as is a 65-character
            ' Description.
            Me.columnRegionKey.AllowDBNull = false
            Me.columnRegionKey.Unique = true
            Me.columnRegionID.AllowDBNull = false
            Me.columnRegionID.Unique = true
            Me.columnRegionID.MaxLength = 10
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 64
            Me.columnCreated.AllowDBNull = false
            ' UpdateTS can be set only before the row joins the table; editing it on an attached
            ' row raises an error.
            Me.columnUpdateTS.ReadOnly = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRegionListRow() As RegionListRow
            ' The returned row is detached; it must get RegionKey, RegionID, Description and
            ' Created, which do not allow nulls, before AddRegionListRow accepts it.
            Return CType(Me.NewRow,RegionListRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Called by the base NewRow for every new row, which is what makes each row in this
            ' table a RegionListRow.
            Return New RegionListRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class to use when it builds arrays of rows.
            Return GetType(RegionListRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Testing the event's backing delegate first avoids building an event object when
            ' nobody is listening.
            If (Not (Me.RegionListRowChangedEvent) Is Nothing) Then
                ' e.Action tells handlers whether the row was added, changed, committed or rolled
                ' back.
                RaiseEvent RegionListRowChanged(Me, New RegionListRowChangeEvent(CType(e.Row,RegionListRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Runs before the change takes effect; an exception thrown by a handler stops the
            ' change.
            MyBase.OnRowChanging(e)
            If (Not (Me.RegionListRowChangingEvent) Is Nothing) Then
                RaiseEvent RegionListRowChanging(Me, New RegionListRowChangeEvent(CType(e.Row,RegionListRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Base handling runs first so base listeners are notified before the typed event
            ' fires.
            MyBase.OnRowDeleted(e)
            If (Not (Me.RegionListRowDeletedEvent) Is Nothing) Then
                RaiseEvent RegionListRowDeleted(Me, New RegionListRowChangeEvent(CType(e.Row,RegionListRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before the row is marked Deleted; an exception from a handler prevents the
            ' deletion.
            MyBase.OnRowDeleting(e)
            If (Not (Me.RegionListRowDeletingEvent) Is Nothing) Then
                RaiseEvent RegionListRowDeleting(Me, New RegionListRowChangeEvent(CType(e.Row,RegionListRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRegionListRow(ByVal row As RegionListRow)
            ' Remove takes the row out at once instead of marking it Deleted, so no pending delete
            ' remains for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type whose content allows any number of elements from the XML
            ' Schema namespace followed by at least one DiffGram element, both validated laxly.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset is made only to read its namespace and its schema.
            Dim ds As LVData = New LVData()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is the schema object model's way to write an unbounded maximum.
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
            ' Fixed attributes record the dataset namespace and this table's type name, so a
            ' reader can tell which typed table the XML belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RegionListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the set already holds schemas for this target namespace, each is compared byte by
            ' byte with the dataset schema; an identical one means nothing needs adding.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written to s1 once and reused for every comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 clears the previous candidate so each schema is compared
                        ' on its own bytes.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot match, so the byte loop is skipped
                        ' for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first differing byte or at the end of s1; the loop body
                            ' is empty because the comparison itself advances both streams.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the existing
                            ' schema is reused and the set is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams even when the early Return above is
                    ' taken.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no existing schema matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CODE_ASOFDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Set by InitClass in the public constructor and by InitVars after cloning or
        ''' deserialization; the column properties below return these fields.
        ''' </summary>
        Private columnAsOfTimeStamp As DataColumn
        
        Private columnAsOf As DataColumn
        
        Private columnLastPublishedVersion As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' Fixing TableName before building the schema keeps the name used in XML and dataset
            ' lookups stable.
            MyBase.New
            Me.TableName = "CODE_ASOF"
            ' BeginInit and EndInit bracket the column and constraint setup in InitClass as one
            ' initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' This constructor builds no columns, so the column fields stay Nothing until InitVars
            ' runs.
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when they differ from the
            ' dataset's, so otherwise the table keeps following the dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two cultures with the same name count
            ' as equal.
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
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores columns and rows from the serialized data, and
            ' InitVars then binds the typed column fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AsOfTimeStampColumn() As DataColumn
            Get
                Return Me.columnAsOfTimeStamp
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AsOfColumn() As DataColumn
            Get
                Return Me.columnAsOf
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastPublishedVersionColumn() As DataColumn
            Get
                ' LastPublishedVersion is read-only once a row is attached.
                Return Me.columnLastPublishedVersion
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked Deleted but not yet
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As CODE_ASOFRow
            Get
                ' An index outside 0 to Count - 1 raises an error from the row collection; the
                ' cast relies on NewRowFromBuilder making only CODE_ASOFRow rows.
                Return CType(Me.Rows(index),CODE_ASOFRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Each of these four events is raised only from the matching On method below, and only
        ''' when a handler is attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CODE_ASOFRowChanging As CODE_ASOFRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CODE_ASOFRowChanged As CODE_ASOFRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CODE_ASOFRowDeleting As CODE_ASOFRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CODE_ASOFRowDeleted As CODE_ASOFRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCODE_ASOFRow(ByVal row As CODE_ASOFRow)
            ' Fails when the row belongs to another table or repeats or omits the AsOfTimeStamp
            ' key.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCODE_ASOFRow(ByVal AsOfTimeStamp() As Byte, ByVal AsOf As Date, ByVal LastPublishedVersion As String) As CODE_ASOFRow
            ' NewRow produces a CODE_ASOFRow through NewRowFromBuilder, so the cast holds.
            Dim rowCODE_ASOFRow As CODE_ASOFRow = CType(Me.NewRow,CODE_ASOFRow)
            ' Values follow the column order from InitClass: AsOfTimeStamp, AsOf,
            ' LastPublishedVersion.
            Dim columnValuesArray() As Object = New Object() {AsOfTimeStamp, AsOf, LastPublishedVersion}
            ' The row is still detached, so the read-only LastPublishedVersion can still be given
            ' its value here.
            rowCODE_ASOFRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCODE_ASOFRow)
            Return rowCODE_ASOFRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByAsOfTimeStamp(ByVal AsOfTimeStamp() As Byte) As CODE_ASOFRow
            ' Searches the primary key that Constraint1 builds on AsOfTimeStamp; returns Nothing
            ' when no row matches.
            Return CType(Me.Rows.Find(New Object() {AsOfTimeStamp}),CODE_ASOFRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields typed CODE_ASOFRow objects, including rows marked Deleted but not yet
            ' accepted.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' Copies structure only; InitVars makes the column fields refer to the clone's columns
            ' instead of this table's.
            Dim cln As CODE_ASOFDataTable = CType(MyBase.Clone,CODE_ASOFDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Used by the base Clone and Copy, so the cast in Clone receives this typed class.
            Return New CODE_ASOFDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Name lookups return Nothing for a column not found, so each field depends on the
            ' column names set in InitClass.
            Me.columnAsOfTimeStamp = MyBase.Columns("AsOfTimeStamp")
            Me.columnAsOf = MyBase.Columns("AsOf")
            Me.columnLastPublishedVersion = MyBase.Columns("LastPublishedVersion")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Column order here sets the ItemArray order used by AddCODE_ASOFRow.
            Me.columnAsOfTimeStamp = New DataColumn("AsOfTimeStamp", GetType(System.Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsOfTimeStamp)
            Me.columnAsOf = New DataColumn("AsOf", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsOf)
            Me.columnLastPublishedVersion = New DataColumn("LastPublishedVersion", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastPublishedVersion)
            ' Only AsOfTimeStamp is constrained: it is the primary key and may not be null, while
            ' AsOf and LastPublishedVersion accept DBNull.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnAsOfTimeStamp}, true))
            Me.columnAsOfTimeStamp.AllowDBNull = false
            Me.columnAsOfTimeStamp.Unique = true
            ' LastPublishedVersion can be set only while a row is detached; later edits raise an
            ' error.
            Me.columnLastPublishedVersion.ReadOnly = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCODE_ASOFRow() As CODE_ASOFRow
            ' Returns a detached row; it needs an AsOfTimeStamp before AddCODE_ASOFRow will accept
            ' it.
            Return CType(Me.NewRow,CODE_ASOFRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Called by the base NewRow for every new row, so each row in this table is a
            ' CODE_ASOFRow.
            Return New CODE_ASOFRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class to use when it builds arrays of rows.
            Return GetType(CODE_ASOFRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The backing delegate is checked so no event object is built when no handler is
            ' attached.
            If (Not (Me.CODE_ASOFRowChangedEvent) Is Nothing) Then
                RaiseEvent CODE_ASOFRowChanged(Me, New CODE_ASOFRowChangeEvent(CType(e.Row,CODE_ASOFRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Runs before the change is applied; an exception from a handler cancels it.
            MyBase.OnRowChanging(e)
            If (Not (Me.CODE_ASOFRowChangingEvent) Is Nothing) Then
                RaiseEvent CODE_ASOFRowChanging(Me, New CODE_ASOFRowChangeEvent(CType(e.Row,CODE_ASOFRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Base handling runs first; by then the row is already in the Deleted state.
            MyBase.OnRowDeleted(e)
            If (Not (Me.CODE_ASOFRowDeletedEvent) Is Nothing) Then
                RaiseEvent CODE_ASOFRowDeleted(Me, New CODE_ASOFRowChangeEvent(CType(e.Row,CODE_ASOFRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before the row is marked Deleted, so a handler can still read its current
            ' values or throw to stop the deletion.
            MyBase.OnRowDeleting(e)
            If (Not (Me.CODE_ASOFRowDeletingEvent) Is Nothing) Then
                RaiseEvent CODE_ASOFRowDeleting(Me, New CODE_ASOFRowChangeEvent(CType(e.Row,CODE_ASOFRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
