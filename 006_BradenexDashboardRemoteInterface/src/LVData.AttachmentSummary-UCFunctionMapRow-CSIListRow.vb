' Defines part of the LVData DataSet: the AttachmentSummary table with its four columns, key
' lookup, typed row events and XML schema hook, plus row wrappers for the UCFunctionMap and
' CSIList tables. AttachmentSummary builds its rows through NewRowFromBuilder, and each row class
' keeps its owning typed table from its constructor so its properties can reach cells through that
' table's column objects. The table's column fields are filled by InitClass when the table is
' built from scratch and rebound by InitVars after deserialization or cloning, so the typed
' accessors depend on one of those having run first. Typed row events fire after the base
' DataTable handlers and carry the row cast to its typed class together with the change action.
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
    Inherits DataSet
    
    ''' <summary>
    ''' The XmlSchemaProvider attribute makes XML serialization ask GetTypedTableSchema for this
    ''' table's schema type, and IEnumerable lets For Each walk the rows directly on the table.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AttachmentSummaryDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' The four column fields let accessors skip lookups by name. They hold whatever InitClass
        ''' created or InitVars found, so they go stale if columns are replaced without calling
        ''' InitVars again.
        ''' </summary>
        Private columnFileType As DataColumn
        
        Private columnIcon As DataColumn
        
        Private columnHits As DataColumn
        
        Private columnMode As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AttachmentSummary"
            ' InitClass runs between BeginInit and EndInit, so the columns and the key constraint
            ' are set up as one initialization step. The name is set first so that step already
            ' sees the final table name.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two culture objects with the same name
            ' count as equal and nothing is copied.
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
            ' The base restores the columns and rows from the stream. InitClass does not run on
            ' this path, so InitVars has to rebind the column fields to the restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FileTypeColumn() As DataColumn
            Get
                Return Me.columnFileType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IconColumn() As DataColumn
            Get
                Return Me.columnIcon
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HitsColumn() As DataColumn
            Get
                Return Me.columnHits
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModeColumn() As DataColumn
            Get
                Return Me.columnMode
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AttachmentSummaryRow
            Get
                Return CType(Me.Rows(index),AttachmentSummaryRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events mirror RowChanging, RowChanged, RowDeleting and RowDeleted. The
        ''' On... overrides below raise them only after the base event has fired.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AttachmentSummaryRowChanging As AttachmentSummaryRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AttachmentSummaryRowChanged As AttachmentSummaryRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AttachmentSummaryRowDeleting As AttachmentSummaryRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AttachmentSummaryRowDeleted As AttachmentSummaryRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAttachmentSummaryRow(ByVal row As AttachmentSummaryRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAttachmentSummaryRow(ByVal FileType As String, ByVal Icon As String, ByVal Hits As Short, ByVal Mode As String) As AttachmentSummaryRow
            Dim rowAttachmentSummaryRow As AttachmentSummaryRow = CType(Me.NewRow,AttachmentSummaryRow)
            Dim columnValuesArray() As Object = New Object() {FileType, Icon, Hits, Mode}
            rowAttachmentSummaryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAttachmentSummaryRow)
            Return rowAttachmentSummaryRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByFileType(ByVal FileType As String) As AttachmentSummaryRow
            Return CType(Me.Rows.Find(New Object() {FileType}),AttachmentSummaryRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As AttachmentSummaryDataTable = CType(MyBase.Clone,AttachmentSummaryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New AttachmentSummaryDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFileType = MyBase.Columns("FileType")
            Me.columnIcon = MyBase.Columns("Icon")
            Me.columnHits = MyBase.Columns("Hits")
            Me.columnMode = MyBase.Columns("Mode")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFileType = New DataColumn("FileType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileType)
            Me.columnIcon = New DataColumn("Icon", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIcon)
            Me.columnHits = New DataColumn("Hits", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHits)
            Me.columnMode = New DataColumn("Mode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMode)
            Me.Constraints.Add(New UniqueConstraint("AttachmentSummaryKey1", New DataColumn() {Me.columnFileType}, true))
            Me.columnFileType.AllowDBNull = false
            Me.columnFileType.Unique = true
            Me.columnIcon.AllowDBNull = false
            Me.columnHits.AllowDBNull = false
            Me.columnMode.AllowDBNull = false
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAttachmentSummaryRow() As AttachmentSummaryRow
            Return CType(Me.NewRow,AttachmentSummaryRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New AttachmentSummaryRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(AttachmentSummaryRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AttachmentSummaryRowChangedEvent) Is Nothing) Then
                RaiseEvent AttachmentSummaryRowChanged(Me, New AttachmentSummaryRowChangeEvent(CType(e.Row,AttachmentSummaryRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AttachmentSummaryRowChangingEvent) Is Nothing) Then
                RaiseEvent AttachmentSummaryRowChanging(Me, New AttachmentSummaryRowChangeEvent(CType(e.Row,AttachmentSummaryRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AttachmentSummaryRowDeletedEvent) Is Nothing) Then
                RaiseEvent AttachmentSummaryRowDeleted(Me, New AttachmentSummaryRowChangeEvent(CType(e.Row,AttachmentSummaryRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AttachmentSummaryRowDeletingEvent) Is Nothing) Then
                RaiseEvent AttachmentSummaryRowDeleting(Me, New AttachmentSummaryRowChangeEvent(CType(e.Row,AttachmentSummaryRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAttachmentSummaryRow(ByVal row As AttachmentSummaryRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As LVData = New LVData()
            ' Decimal.MaxValue is how the schema classes express an unbounded MaxOccurs. Lax
            ' processing validates elements only where a matching schema is known.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' MinOccurs is 1 and MaxOccurs keeps its default of 1, so exactly one element from the
            ' diffgram namespace must follow.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The two fixed attributes record the DataSet namespace and the table type name, so a
            ' reader can tie the wildcard content back to this typed table.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AttachmentSummaryDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A schema for the same target namespace may already be in xs, for example when
            ' several typed tables of LVData are serialized together. The check below avoids
            ' adding a second identical copy.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is cleared before each candidate is written, so every comparison
                        ' starts from an empty buffer.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first as a cheap filter. Only candidates with the
                        ' same serialized length are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance in step, and the loop stops at the end or at
                            ' the first differing byte. With two 100-byte schemas that differ at
                            ' byte 40, s1.Position stops at 41, so the test below fails and the
                            ' next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already registered and the type is returned without adding it.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Finally closes both memory streams on every exit, including the early Return
                    ' inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema for the namespace exists or none matched byte for byte, so
            ' the LVData schema is registered here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class UCFunctionMapRow
        Inherits DataRow
        
        ''' <summary>
        ''' Owning table cast once in the constructor, so each property reaches its DataColumn
        ''' through the typed table's column fields.
        ''' </summary>
        Private tableUCFunctionMap As UCFunctionMapDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The cast requires that the row was built for a UCFunctionMapDataTable. Any other
            ' owner makes the constructor throw InvalidCastException.
            MyBase.New(rb)
            Me.tableUCFunctionMap = CType(Me.Table,UCFunctionMapDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UCPartMapKey() As System.Guid
            Get
                ' A Nothing value yields the default Guid, and any other value is unboxed
                ' directly. The setter writes through the column indexer, so column constraints
                ' and the table's change events apply.
                Dim value As Object = Me(Me.tableUCFunctionMap.UCPartMapKeyColumn)
                If (value Is Nothing) Then
                    Return CType(Nothing,System.Guid)
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableUCFunctionMap.UCPartMapKeyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UCFunctionKey() As System.Guid
            Get
                Dim value As Object = Me(Me.tableUCFunctionMap.UCFunctionKeyColumn)
                If (value Is Nothing) Then
                    Return CType(Nothing,System.Guid)
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableUCFunctionMap.UCFunctionKeyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartName() As String
            Get
                ' Read by a direct cast with no null check or wrapping, unlike UpdateTS below.
                Return CType(Me(Me.tableUCFunctionMap.PartNameColumn),String)
            End Get
            Set
                Me(Me.tableUCFunctionMap.PartNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Notes() As String
            Get
                Return CType(Me(Me.tableUCFunctionMap.NotesColumn),String)
            End Get
            Set
                Me(Me.tableUCFunctionMap.NotesColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Active() As Boolean
            Get
                ' The cell value is converted with CType, so a stored value that cannot become a
                ' Boolean throws InvalidCastException.
                Return CType(Me(Me.tableUCFunctionMap.ActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tableUCFunctionMap.ActiveColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateTS() As Byte()
            Get
                ' A DBNull cell fails the cast to a byte array, and that InvalidCastException is
                ' rethrown as StrongTypingException with the original as its inner exception. Call
                ' IsUpdateTSNull first to avoid it.
                Try 
                    Return CType(Me(Me.tableUCFunctionMap.UpdateTSColumn),Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UpdateTS' in table 'UCFunctionMap' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUCFunctionMap.UpdateTSColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUpdateTSNull() As Boolean
            ' Tests the cell itself for DBNull, so unlike the getter it never throws for an empty
            ' value.
            Return Me.IsNull(Me.tableUCFunctionMap.UpdateTSColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUpdateTSNull()
            ' After this, the UpdateTS getter throws until a byte array is stored again.
            Me(Me.tableUCFunctionMap.UpdateTSColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CSIListRow
        Inherits DataRow
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' Binds the row to its CSIListDataTable, so the properties below reach columns through
            ' that table. A row built for any other table type fails this cast.
            MyBase.New(rb)
            Me.tableCSIList = CType(Me.Table,CSIListDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CSIKey() As System.Guid
            Get
                ' As in UCFunctionMapRow, Nothing gives the default Guid and any other stored
                ' value is unboxed. The setter goes through the column indexer, so constraints and
                ' change events apply.
                Dim value As Object = Me(Me.tableCSIList.CSIKeyColumn)
                If (value Is Nothing) Then
                    Return CType(Nothing,System.Guid)
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableCSIList.CSIKeyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CSICode() As String
            Get
                Return CType(Me(Me.tableCSIList.CSICodeColumn),String)
            End Get
            Set
                Me(Me.tableCSIList.CSICodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CSIDescription() As String
            Get
                Return CType(Me(Me.tableCSIList.CSIDescriptionColumn),String)
            End Get
            Set
                Me(Me.tableCSIList.CSIDescriptionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExtendedDescription() As String
            Get
                ' Reading a DBNull cell raises StrongTypingException that wraps the cast failure,
                ' so callers must handle the empty case here.
                Try 
                    Return CType(Me(Me.tableCSIList.ExtendedDescriptionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ExtendedDescription' in table 'CSIList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCSIList.ExtendedDescriptionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Created() As Date
            Get
                ' Converted with CType to Date, so the cell must hold a date-compatible value when
                ' read.
                Return CType(Me(Me.tableCSIList.CreatedColumn),Date)
            End Get
            Set
                Me(Me.tableCSIList.CreatedColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoAdd() As Boolean
            Get
                ' Like Active, this is a Boolean conversion of the stored cell, read and written
                ' through the CSIList column field.
                Return CType(Me(Me.tableCSIList.AutoAddColumn),Boolean)
            End Get
            Set
                Me(Me.tableCSIList.AutoAddColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Active() As Boolean
            Get
                Return CType(Me(Me.tableCSIList.ActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tableCSIList.ActiveColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
