' Defines part of the strongly typed LVData DataSet: the XML schema provider for the
' WorkflowScriptEvents table and the whole CloudStore table. A new CloudStore table builds its
' eleven columns and primary key in InitClass. Clone and deserialization instead rebind the cached
' column fields by name through InitVars. Row changes raised by the base DataTable are passed on
' as typed CloudStore events. Each GetTypedTableSchema builds a wildcard complex type for its
' table. It adds LVData's own schema to the caller's schema set unless a schema under the same
' target namespace passes a byte-by-byte comparison.
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema

Partial Public Class LVData
    Inherits DataSet
    
    Partial Public Class WorkflowScriptEventsDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Returns a complex type made of any number of XML Schema elements followed by one
        ''' diffgram element, with fixed namespace and tableTypeName attributes. As a side effect it
        ''' makes sure the caller's schema set holds LVData's schema, and both exit paths return the
        ''' same type object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A throwaway LVData is created only to read its Namespace and its serializable
            ' schema; no rows are touched.
            Dim ds As LVData = New LVData()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes this wildcard optional and
            ' effectively unbounded, so inline schema elements may be absent or repeated.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with MaxOccurs left at its default of 1 requires exactly one diffgram
            ' element after the schema wildcard.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue pins the attribute to the dataset namespace, so a document that gives a
            ' different value does not match this type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "WorkflowScriptEventsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' The comparison only runs when the set already has a schema for this target
            ' namespace; otherwise control falls straight through to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The dataset schema is written to s1 once, while s2 is truncated with
                    ' SetLength(0) and rewritten for every candidate so one buffer is reused.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are a cheap first filter; for example, a 1200-byte
                        ' candidate against a 1180-byte dsSchema is skipped without reading any
                        ' bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each test reads one byte from each stream, so both positions advance
                            ' together; the empty loop body is intended, because the condition
                            ' itself does the reading.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 ends the search and returns the type without
                            ' adding dsSchema to the set again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema exists under this namespace or no candidate passed the
            ' comparison, so the dataset schema is registered here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CloudStoreDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field caches a DataColumn so the column properties need no lookup by name.
        ''' InitClass fills them for a new table, and InitVars refills them after Clone or
        ''' deserialization.
        ''' </summary>
        Private columnCldStoreKey As DataColumn
        
        Private columnCldStoreType As DataColumn
        
        Private columnDriveName As DataColumn
        
        Private columnAPIURL As DataColumn
        
        ''' <summary>
        ''' The three Have*Secret columns are Boolean, marked ReadOnly and left nullable by
        ''' InitClass.
        ''' </summary>
        Private columnHaveDriveSecret As DataColumn
        
        Private columnHaveAccountSecret As DataColumn
        
        Private columnHaveUserSecret As DataColumn
        
        Private columnDefaultPathPattern As DataColumn
        
        Private columnActive As DataColumn
        
        ''' <summary>
        ''' UpdateTS holds a Byte array, is ReadOnly and, unlike UseCnt, may be DBNull.
        ''' </summary>
        Private columnUpdateTS As DataColumn
        
        ''' <summary>
        ''' UseCnt is an Integer that InitClass makes both non-null and ReadOnly.
        ''' </summary>
        Private columnUseCnt As DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass, and BeginInit/EndInit bracket the column and
        ''' constraint setup so the table finishes initialising as one step.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CloudStore"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings, never columns or rows. CaseSensitive, Locale and
        ''' Namespace are copied only when they differ from the owning DataSet, so a table that
        ''' inherits them keeps inheriting. table.DataSet must not be Nothing, since every
        ''' comparison reads it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names rather than as objects.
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
        ''' The base constructor restores columns from the serialized data, so only InitVars is
        ''' called here; calling InitClass would add a second column with each name and fail.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column properties below return the cached fields unchanged, so they are valid only
        ''' after InitClass or InitVars has run on this instance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CldStoreKeyColumn() As DataColumn
            Get
                Return Me.columnCldStoreKey
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CldStoreTypeColumn() As DataColumn
            Get
                Return Me.columnCldStoreType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DriveNameColumn() As DataColumn
            Get
                Return Me.columnDriveName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property APIURLColumn() As DataColumn
            Get
                Return Me.columnAPIURL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaveDriveSecretColumn() As DataColumn
            Get
                Return Me.columnHaveDriveSecret
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaveAccountSecretColumn() As DataColumn
            Get
                Return Me.columnHaveAccountSecret
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaveUserSecretColumn() As DataColumn
            Get
                Return Me.columnHaveUserSecret
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefaultPathPatternColumn() As DataColumn
            Get
                Return Me.columnDefaultPathPattern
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
        Public ReadOnly Property UpdateTSColumn() As DataColumn
            Get
                Return Me.columnUpdateTS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseCntColumn() As DataColumn
            Get
                Return Me.columnUseCnt
            End Get
        End Property
        
        ''' <summary>
        ''' Count mirrors Rows.Count, and Browsable(false) hides it from property grids.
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
        ''' The cast cannot fail for a row of this table, because NewRowFromBuilder makes every row
        ''' a CloudStoreRow; an out-of-range index throws from Rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CloudStoreRow
            Get
                Return CType(Me.Rows(index),CloudStoreRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the On* overrides below, each after the base handler
        ''' has run.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CloudStoreRowChanging As CloudStoreRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CloudStoreRowChanged As CloudStoreRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CloudStoreRowDeleting As CloudStoreRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CloudStoreRowDeleted As CloudStoreRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewCloudStoreRow on this table; Rows.Add applies the key
        ''' constraint, null rules and length limits at this point.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCloudStoreRow(ByVal row As CloudStoreRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The value array must follow the column order set up by InitClass, because ItemArray
        ''' assigns by position. Adding a second row with an existing CldStoreKey throws a
        ''' ConstraintException. A CldStoreType of "ABC" (3 chars) breaks MaxLength 2 and throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCloudStoreRow(ByVal CldStoreKey As Global.System.Guid, ByVal CldStoreType As String, ByVal DriveName As String, ByVal APIURL As String, ByVal HaveDriveSecret As Boolean, ByVal HaveAccountSecret As Boolean, ByVal HaveUserSecret As Boolean, ByVal DefaultPathPattern As String, ByVal Active As Boolean, ByVal UpdateTS() As Byte, ByVal UseCnt As Integer) As CloudStoreRow
            Dim rowCloudStoreRow As CloudStoreRow = CType(Me.NewRow,CloudStoreRow)
            Dim columnValuesArray() As Object = New Object() {CldStoreKey, CldStoreType, DriveName, APIURL, HaveDriveSecret, HaveAccountSecret, HaveUserSecret, DefaultPathPattern, Active, UpdateTS, UseCnt}
            ' ItemArray is set while the row is still detached, which lets the ReadOnly columns
            ' such as UseCnt and UpdateTS take their first values.
            rowCloudStoreRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCloudStoreRow)
            Return rowCloudStoreRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCldStoreKey(ByVal CldStoreKey As Global.System.Guid) As CloudStoreRow
            ' Rows.Find works because InitClass made CldStoreKey the primary key; it returns
            ' Nothing when no row has that key.
            Return CType(Me.Rows.Find(New Object() {CldStoreKey}),CloudStoreRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a table from CreateInstance, and InitVars then
        ''' binds the column fields to the clone's own columns; without it the clone's column
        ''' properties would return Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As CloudStoreDataTable = CType(MyBase.Clone,CloudStoreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning the typed table is what lets Clone cast the base result to
        ''' CloudStoreDataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New CloudStoreDataTable()
        End Function
        
        ''' <summary>
        ''' Looks columns up by the same names InitClass used; a renamed or missing column leaves
        ''' its field Nothing instead of throwing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCldStoreKey = MyBase.Columns("CldStoreKey")
            Me.columnCldStoreType = MyBase.Columns("CldStoreType")
            Me.columnDriveName = MyBase.Columns("DriveName")
            Me.columnAPIURL = MyBase.Columns("APIURL")
            Me.columnHaveDriveSecret = MyBase.Columns("HaveDriveSecret")
            Me.columnHaveAccountSecret = MyBase.Columns("HaveAccountSecret")
            Me.columnHaveUserSecret = MyBase.Columns("HaveUserSecret")
            Me.columnDefaultPathPattern = MyBase.Columns("DefaultPathPattern")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
            Me.columnUseCnt = MyBase.Columns("UseCnt")
        End Sub
        
        ''' <summary>
        ''' The order of the Columns.Add calls fixes the column ordinals that AddCloudStoreRow
        ''' relies on when it fills ItemArray.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCldStoreKey = New DataColumn("CldStoreKey", GetType(Global.System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCldStoreKey)
            Me.columnCldStoreType = New DataColumn("CldStoreType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCldStoreType)
            Me.columnDriveName = New DataColumn("DriveName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriveName)
            Me.columnAPIURL = New DataColumn("APIURL", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPIURL)
            Me.columnHaveDriveSecret = New DataColumn("HaveDriveSecret", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaveDriveSecret)
            Me.columnHaveAccountSecret = New DataColumn("HaveAccountSecret", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaveAccountSecret)
            Me.columnHaveUserSecret = New DataColumn("HaveUserSecret", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaveUserSecret)
            Me.columnDefaultPathPattern = New DataColumn("DefaultPathPattern", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultPathPattern)
            Me.columnActive = New DataColumn("Active", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnUpdateTS = New DataColumn("UpdateTS", GetType(Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            Me.columnUseCnt = New DataColumn("UseCnt", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseCnt)
            ' Passing True as isPrimaryKey makes CldStoreKey the table's PrimaryKey, which
            ' FindByCldStoreKey needs.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnCldStoreKey}, true))
            Me.columnCldStoreKey.AllowDBNull = false
            Me.columnCldStoreKey.Unique = true
            Me.columnCldStoreType.AllowDBNull = false
            ' MaxLength limits: CldStoreType 2, DriveName 60, APIURL and DefaultPathPattern 256
            ' characters; a longer string throws on assignment.
            Me.columnCldStoreType.MaxLength = 2
            Me.columnDriveName.AllowDBNull = false
            Me.columnDriveName.MaxLength = 60
            Me.columnAPIURL.AllowDBNull = false
            Me.columnAPIURL.MaxLength = 256
            ' ReadOnly columns accept values while the row is being built, but reject changes once
            ' the row belongs to the table.
            Me.columnHaveDriveSecret.ReadOnly = true
            Me.columnHaveAccountSecret.ReadOnly = true
            Me.columnHaveUserSecret.ReadOnly = true
            ' DefaultPathPattern, the Have*Secret flags and UpdateTS keep AllowDBNull at its
            ' default, so they may hold DBNull.
            Me.columnDefaultPathPattern.MaxLength = 256
            Me.columnActive.AllowDBNull = false
            Me.columnUpdateTS.ReadOnly = true
            Me.columnUseCnt.AllowDBNull = false
            Me.columnUseCnt.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with column defaults; it is not part of the table until
        ''' AddCloudStoreRow is called.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCloudStoreRow() As CloudStoreRow
            Return CType(Me.NewRow,CloudStoreRow)
        End Function
        
        ''' <summary>
        ''' Every row the table creates through NewRow comes from here, which is why the
        ''' CloudStoreRow casts elsewhere are safe from type errors.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New CloudStoreRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports CloudStoreRow as the row type so base operations that create rows produce the
        ''' typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(CloudStoreRow)
        End Function
        
        ''' <summary>
        ''' Base handlers run first; the typed event is built only when its delegate field shows at
        ''' least one subscriber, and it carries the cast row and the original action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CloudStoreRowChangedEvent) Is Nothing) Then
                RaiseEvent CloudStoreRowChanged(Me, New CloudStoreRowChangeEvent(CType(e.Row,CloudStoreRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the change is committed, so a handler sees the row in its pre-change state.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CloudStoreRowChangingEvent) Is Nothing) Then
                RaiseEvent CloudStoreRowChanging(Me, New CloudStoreRowChangeEvent(CType(e.Row,CloudStoreRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row passed to handlers has already been deleted, so reading its current values will
        ''' throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CloudStoreRowDeletedEvent) Is Nothing) Then
                RaiseEvent CloudStoreRowDeleted(Me, New CloudStoreRowChangeEvent(CType(e.Row,CloudStoreRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion while the row's values can still be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CloudStoreRowDeletingEvent) Is Nothing) Then
                RaiseEvent CloudStoreRowDeleting(Me, New CloudStoreRowChangeEvent(CType(e.Row,CloudStoreRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the change at once, so no pending delete remains
        ''' in the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCloudStoreRow(ByVal row As CloudStoreRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' The method named by the class's XmlSchemaProviderAttribute. It works exactly like the
        ''' WorkflowScriptEvents version except that tableTypeName is fixed to CloudStoreDataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As LVData = New LVData()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element must follow the optional run of XML Schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CloudStoreDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The full LVData schema is what gets registered, not a schema for this table alone.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The length filter skips the byte loop for candidates of a different
                        ' size.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Ending on the last byte of s1 returns early, and the Finally block
                            ' still closes both streams.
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
            ' Registers the dataset schema when no candidate under its namespace ended the search
            ' above.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
