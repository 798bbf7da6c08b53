' Defines strongly typed ADO.NET tables nested in the PMData DataSet. DocSaveTXDataTable holds one
' row per DocWriteKey, and DocSaveTXFactDataTable holds fact rows found by a DocWriteKey plus a
' Sequence number. Each table builds its columns and constraints once and binds typed column
' fields to them by name. Those fields are bound again whenever a copy is made by cloning or
' deserialization. Row notifications from the base DataTable are forwarded as typed events
' carrying the concrete row class. A fact row can take its write key from a parent DocSaveTX row,
' and GetTypedTableSchema describes the table to XML serialization, adding the DataSet schema to
' the caller's schema set unless a matching one is found there.
Option Strict Off
Option Explicit On

Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocSaveTXDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Raised from OnRowDeleting before a row is deleted, with the row passed to handlers as a
        ''' DocSaveTXRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocSaveTXRowDeleting As DocSaveTXRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the deletion; the row is then in the Deleted state, so
        ''' reading its current column values throws DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocSaveTXRowDeleted As DocSaveTXRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDocSaveTXRow(ByVal row As DocSaveTXRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDocSaveTXRow(ByVal DocWriteKey As String, ByVal DocSessionKey As System.Guid, ByVal DocMasterKey As System.Guid, ByVal ReviewedDepth As Integer, ByVal ChangeWhen As Date) As DocSaveTXRow
            Dim rowDocSaveTXRow As DocSaveTXRow = CType(Me.NewRow,DocSaveTXRow)
            Dim columnValuesArray() As Object = New Object() {DocWriteKey, DocSessionKey, DocMasterKey, ReviewedDepth, ChangeWhen}
            ' Assigning ItemArray converts each value to its column type; a value that cannot be
            ' converted throws here, while the row is still detached, so the table is left
            ' unchanged.
            rowDocSaveTXRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocSaveTXRow)
            Return rowDocSaveTXRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDocWriteKey(ByVal DocWriteKey As String) As DocSaveTXRow
            Return CType(Me.Rows.Find(New Object() {DocWriteKey}),DocSaveTXRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocSaveTXDataTable = CType(MyBase.Clone,DocSaveTXDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocSaveTXDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocWriteKey = MyBase.Columns("DocWriteKey")
            Me.columnDocSessionKey = MyBase.Columns("DocSessionKey")
            Me.columnDocMasterKey = MyBase.Columns("DocMasterKey")
            Me.columnReviewedDepth = MyBase.Columns("ReviewedDepth")
            Me.columnChangeWhen = MyBase.Columns("ChangeWhen")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDocWriteKey = New Global.System.Data.DataColumn("DocWriteKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocWriteKey)
            Me.columnDocSessionKey = New Global.System.Data.DataColumn("DocSessionKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocSessionKey)
            Me.columnDocMasterKey = New Global.System.Data.DataColumn("DocMasterKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocMasterKey)
            Me.columnReviewedDepth = New Global.System.Data.DataColumn("ReviewedDepth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReviewedDepth)
            Me.columnChangeWhen = New Global.System.Data.DataColumn("ChangeWhen", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeWhen)
            ' The true argument makes this unique constraint the primary key on DocWriteKey, which
            ' Rows.Find in FindByDocWriteKey requires; a second row with an existing DocWriteKey
            ' throws ConstraintException on add.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDocWriteKey}, true))
            ' All five columns reject DBNull, so a row added with any of them unset or null throws
            ' NoNullAllowedException.
            Me.columnDocWriteKey.AllowDBNull = false
            Me.columnDocWriteKey.Unique = true
            Me.columnDocSessionKey.AllowDBNull = false
            Me.columnDocMasterKey.AllowDBNull = false
            Me.columnReviewedDepth.AllowDBNull = false
            ' A row from NewDocSaveTXRow starts with ReviewedDepth 0, so that column may be left
            ' unassigned; the other columns have no default here and must be set before the row is
            ' added.
            Me.columnReviewedDepth.DefaultValue = CType(0,Integer)
            Me.columnChangeWhen.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDocSaveTXRow() As DocSaveTXRow
            Return CType(Me.NewRow,DocSaveTXRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocSaveTXRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocSaveTXRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DocSaveTXRowChangedEvent) Is Nothing) Then
                RaiseEvent DocSaveTXRowChanged(Me, New DocSaveTXRowChangeEvent(CType(e.Row,DocSaveTXRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DocSaveTXRowChangingEvent) Is Nothing) Then
                RaiseEvent DocSaveTXRowChanging(Me, New DocSaveTXRowChangeEvent(CType(e.Row,DocSaveTXRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DocSaveTXRowDeletedEvent) Is Nothing) Then
                RaiseEvent DocSaveTXRowDeleted(Me, New DocSaveTXRowChangeEvent(CType(e.Row,DocSaveTXRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DocSaveTXRowDeletingEvent) Is Nothing) Then
                RaiseEvent DocSaveTXRowDeleting(Me, New DocSaveTXRowChangeEvent(CType(e.Row,DocSaveTXRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDocSaveTXRow(ByVal row As DocSaveTXRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PMData = New PMData()
            ' The first wildcard admits zero or more elements from the XML Schema namespace;
            ' Decimal.MaxValue is how the schema object model expresses unbounded, and Lax
            ' validates only elements whose declarations are known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires one element from the diffgram namespace, the format a
            ' DataSet uses to carry current and original row values; MaxOccurs keeps its default
            ' of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes record the DataSet namespace and this table's type name, so a
            ' reader of the schema can tell which typed table the content belongs to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DocSaveTXDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for the same target namespace, each is serialized into
            ' s2 and compared with dsSchema's serialization in s1; a match returns without adding
            ' another copy, and otherwise dsSchema is added below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 discards the previous candidate, so it holds only the
                        ' current schema's bytes.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length are skipped without reading; both positions
                        ' are rewound because Write left them at the end.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The empty body is intended: each test reads one byte from each
                            ' stream, advancing them in step until s1 is exhausted or a byte pair
                            ' differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match; for example, two 400-byte
                            ' streams that agree throughout leave s1.Position at 400, and type is
                            ' returned.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both buffers on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DocSaveTXFactDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DocSaveTXFact"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocWriteKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocWriteKey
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
        Public ReadOnly Property SummarizeByKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummarizeByKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SummarizeByNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummarizeByNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocMasterKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocMasterKey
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
        Public ReadOnly Property UserKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DepthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FactFlagsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactFlags
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FactInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FactAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChangeWhenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChangeWhen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DocSaveTXFactRow
            Get
                Return CType(Me.Rows(index),DocSaveTXFactRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed lifecycle events for fact rows; handlers receive the affected row as
        ''' DocSaveTXFactRow rather than a plain DataRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocSaveTXFactRowChanging As DocSaveTXFactRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocSaveTXFactRowChanged As DocSaveTXFactRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocSaveTXFactRowDeleting As DocSaveTXFactRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocSaveTXFactRowDeleted As DocSaveTXFactRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDocSaveTXFactRow(ByVal row As DocSaveTXFactRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDocSaveTXFactRow(ByVal parentDocSaveTXRowByDocSaveTX_Facts As DocSaveTXRow, ByVal SummarizeByKey As System.Guid, ByVal SummarizeByNum As String, ByVal DocMasterKey As System.Guid, ByVal DocTypeKey As System.Guid, ByVal UserKey As System.Guid, ByVal Depth As Short, ByVal FactFlags As Short, ByVal FactInfo As String, ByVal FactAmount As Decimal, ByVal ChangeWhen As Date) As DocSaveTXFactRow
            Dim rowDocSaveTXFactRow As DocSaveTXFactRow = CType(Me.NewRow,DocSaveTXFactRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, SummarizeByKey, SummarizeByNum, DocMasterKey, DocTypeKey, UserKey, Depth, FactFlags, FactInfo, FactAmount, ChangeWhen}
            ' With a parent, slot 0 takes the parent's first column, which in DocSaveTXDataTable
            ' is DocWriteKey; a parent whose DocWriteKey is "W7" yields a fact row with
            ' DocWriteKey "W7". With parent Nothing, the write key stays at whatever NewRow
            ' assigned.
            If (Not (parentDocSaveTXRowByDocSaveTX_Facts) Is Nothing) Then
                columnValuesArray(0) = parentDocSaveTXRowByDocSaveTX_Facts(0)
            End If
            rowDocSaveTXFactRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocSaveTXFactRow)
            Return rowDocSaveTXFactRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDocWriteKeySequence(ByVal DocWriteKey As String, ByVal Sequence As Short) As DocSaveTXFactRow
            Return CType(Me.Rows.Find(New Object() {DocWriteKey, Sequence}),DocSaveTXFactRow)
        End Function
        
    End Class
    
End Class
