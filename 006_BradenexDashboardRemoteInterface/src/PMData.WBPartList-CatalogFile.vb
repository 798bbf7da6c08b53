' Defines two tables of the PMData typed DataSet, WBPartList and CatalogFile, each with cached
' column fields, typed row creation, typed events and lookup helpers. For WBPartList, InitClass
' builds the columns and constraints once, InitVars rebinds the cached fields to columns that
' already exist, and NewRowFromBuilder makes every row a WBPartListRow so the casts elsewhere
' hold. Base row events are forwarded to typed events after the base handlers run.
' GetTypedTableSchema gives the XML serializer a schema type and adds the dataset schema to the
' set only if an identical one is not already there. For CatalogFile, the accessors, Find, Clone
' and the constructors all depend on the private column fields being set before use.
Option Strict Off
Option Explicit On

Imports System

Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WBPartListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' DataTable.Clone and Copy call this to build the new table, so returning the typed class
        ''' keeps copies as WBPartListDataTable rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WBPartListDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnWBPartKey = MyBase.Columns("WBPartKey")
            Me.columnWBPart = MyBase.Columns("WBPart")
            Me.columnLongName = MyBase.Columns("LongName")
            Me.columnWBType = MyBase.Columns("WBType")
            Me.columnWBClass = MyBase.Columns("WBClass")
            Me.columnSequence = MyBase.Columns("Sequence")
            Me.columnGLAcct = MyBase.Columns("GLAcct")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnBudgetTemplate = MyBase.Columns("BudgetTemplate")
            Me.columnChangeOrders = MyBase.Columns("ChangeOrders")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element writes each value as a child element when the table is
            ' serialized to XML.
            Me.columnWBPartKey = New Global.System.Data.DataColumn("WBPartKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWBPartKey)
            Me.columnWBPart = New Global.System.Data.DataColumn("WBPart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWBPart)
            Me.columnLongName = New Global.System.Data.DataColumn("LongName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongName)
            Me.columnWBType = New Global.System.Data.DataColumn("WBType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWBType)
            Me.columnWBClass = New Global.System.Data.DataColumn("WBClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWBClass)
            ' Sequence is a Short, so a value outside -32768..32767 cannot be stored.
            Me.columnSequence = New Global.System.Data.DataColumn("Sequence", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSequence)
            Me.columnGLAcct = New Global.System.Data.DataColumn("GLAcct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLAcct)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnBudgetTemplate = New Global.System.Data.DataColumn("BudgetTemplate", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBudgetTemplate)
            Me.columnChangeOrders = New Global.System.Data.DataColumn("ChangeOrders", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeOrders)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            ' UpdateTS holds a byte array rather than a scalar, so comparisons on it compare array
            ' references, not contents.
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            ' Passing True as the last argument makes this unique constraint the primary key,
            ' which Rows.Find needs; adding a second row with an existing WBPartKey throws
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnWBPartKey}, true))
            ' Columns marked AllowDBNull = False start as DBNull in a new row, so a row from
            ' NewWBPartListRow must have WBPartKey, WBPart, LongName, WBType, Sequence,
            ' BudgetTemplate, ChangeOrders and Active set before Add, or NoNullAllowedException is
            ' thrown.
            Me.columnWBPartKey.AllowDBNull = false
            Me.columnWBPartKey.Unique = true
            Me.columnWBPart.AllowDBNull = false
            ' MaxLength rejects longer strings when assigned: a 16-character WBPart is accepted
            ' and a 17-character one throws ArgumentException. WBType and WBClass take at most 2
            ' characters, GLAcct 14 and Note 1000.
            Me.columnWBPart.MaxLength = 16
            Me.columnLongName.AllowDBNull = false
            Me.columnLongName.MaxLength = 50
            Me.columnWBType.AllowDBNull = false
            Me.columnWBType.MaxLength = 2
            ' WBClass, GLAcct and Note keep the default AllowDBNull of True, so they may be left
            ' unset.
            Me.columnWBClass.MaxLength = 2
            Me.columnSequence.AllowDBNull = false
            Me.columnGLAcct.MaxLength = 14
            Me.columnNote.MaxLength = 1000
            Me.columnBudgetTemplate.AllowDBNull = false
            Me.columnChangeOrders.AllowDBNull = false
            Me.columnActive.AllowDBNull = false
            ' Marking UpdateTS read-only makes edits to it through a row throw ReadOnlyException,
            ' while loading data into the table can still fill it.
            Me.columnUpdateTS.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewWBPartListRow() As WBPartListRow
            Return CType(Me.NewRow,WBPartListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New WBPartListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(WBPartListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Checking the hidden event backing field skips building a WBPartListRowChangeEvent
            ' object when nobody is listening.
            If (Not (Me.WBPartListRowChangedEvent) Is Nothing) Then
                RaiseEvent WBPartListRowChanged(Me, New WBPartListRowChangeEvent(CType(e.Row,WBPartListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.WBPartListRowChangingEvent) Is Nothing) Then
                RaiseEvent WBPartListRowChanging(Me, New WBPartListRowChangeEvent(CType(e.Row,WBPartListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.WBPartListRowDeletedEvent) Is Nothing) Then
                RaiseEvent WBPartListRowDeleted(Me, New WBPartListRowChangeEvent(CType(e.Row,WBPartListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.WBPartListRowDeletingEvent) Is Nothing) Then
                RaiseEvent WBPartListRowDeleting(Me, New WBPartListRowChangeEvent(CType(e.Row,WBPartListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveWBPartListRow(ByVal row As WBPartListRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway PMData instance is created only to read its Namespace and its
            ' serializable schema.
            Dim ds As PMData = New PMData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaParticle expresses an unbounded maxOccurs, so any
            ' number of these elements (including none) may appear.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates this content only where a matching schema is known and
            ' accepts it otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs is left at its default of 1, so exactly one element from the diffgram
            ' namespace is required.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue pins the attribute to this one value, so a document carrying another
            ' namespace does not match this type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "WBPartListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas already registered under the same target namespace can collide with
            ' dsSchema, so the byte comparison runs just for those.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once to s1, and each candidate schema is
                    ' rewritten into s2 to compare against it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 lets one stream be reused for every candidate, so bytes
                        ' from a longer earlier candidate do not remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules a candidate out without reading any bytes; for
                        ' example, 812 bytes against 815 skips straight to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test, and the loop stops either at
                            ' the end of s1 or at the first pair of bytes that differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match, so the method returns at
                            ' once and dsSchema is not added a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had nothing under the target namespace or no candidate matched byte
            ' for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CatalogFileDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each field caches one DataColumn so the typed accessors need no lookup by name; the
        ''' fields stay Nothing until something assigns them, and the accessor properties just
        ''' return them.
        ''' </summary>
        Private columnDocKey As Global.System.Data.DataColumn
        
        Private columnDocReference As Global.System.Data.DataColumn
        
        Private columnCatType As Global.System.Data.DataColumn
        
        Private columnContainerKey As Global.System.Data.DataColumn
        
        Private columnSourceContact As Global.System.Data.DataColumn
        
        Private columnAltFileContact As Global.System.Data.DataColumn
        
        Private columnByDocMasterKey As Global.System.Data.DataColumn
        
        Private columnFileName As Global.System.Data.DataColumn
        
        Private columnkeyword As Global.System.Data.DataColumn
        
        Private columnOther As Global.System.Data.DataColumn
        
        Private columnSourceDocNo As Global.System.Data.DataColumn
        
        Private columnSourceBatchNo As Global.System.Data.DataColumn
        
        Private columnReferenceDate As Global.System.Data.DataColumn
        
        Private columnFileType As Global.System.Data.DataColumn
        
        Private columnProject As Global.System.Data.DataColumn
        
        Private columnDivisionID As Global.System.Data.DataColumn
        
        Private columnGeoLat As Global.System.Data.DataColumn
        
        Private columnGeoLng As Global.System.Data.DataColumn
        
        Private columnsfGenerated As Global.System.Data.DataColumn
        
        Private columnRefreshBookmarks As Global.System.Data.DataColumn
        
        Private columnRoutedContent As Global.System.Data.DataColumn
        
        Private columnConfidential As Global.System.Data.DataColumn
        
        Private columnUpdateTS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' The parameterless base constructor creates an empty table with no columns; all
            ' structure is added below.
            MyBase.New
            Me.TableName = "CatalogFile"
            ' BeginInit and EndInit bracket InitClass so the table treats the column and
            ' constraint setup as one initialization step that finishes at EndInit.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' table.DataSet is read here, so a table that belongs to no DataSet makes this throw
            ' NullReferenceException.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' CaseSensitive, Locale and Namespace are copied only where the source differs
                ' from its DataSet, so a table that matched its DataSet keeps following whichever
                ' DataSet it joins next.
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their ToString names rather than as objects.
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
            ' The base constructor rebuilds the table's columns and rows from the serialized data
            ' but leaves this class's private fields unset, so InitVars must run immediately after
            ' it.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocKeyColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached column, which is Nothing if the fields have not been set on
                ' this instance.
                Return Me.columnDocKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocReference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CatTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCatType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContainerKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContainerKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SourceContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceContact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AltFileContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltFileContact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ByDocMasterKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnByDocMasterKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property keywordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkeyword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOther
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SourceDocNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceDocNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SourceBatchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceBatchNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReferenceDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferenceDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FileTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DivisionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivisionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GeoLatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeoLat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GeoLngColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeoLng
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sfGeneratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsfGenerated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RefreshBookmarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefreshBookmarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RoutedContentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoutedContent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConfidentialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfidential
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
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CatalogFileRow
            Get
                ' Indexes by position in Rows; an index outside 0..Count-1 throws
                ' IndexOutOfRangeException from the row collection.
                Return CType(Me.Rows(index),CatalogFileRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Handlers of these four events receive the typed CatalogFileRowChangeEventHandler
        ''' signature instead of the base DataRowChangeEventHandler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CatalogFileRowChanging As CatalogFileRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CatalogFileRowChanged As CatalogFileRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CatalogFileRowDeleting As CatalogFileRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CatalogFileRowDeleted As CatalogFileRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCatalogFileRow(ByVal row As CatalogFileRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCatalogFileRow( _
                    ByVal DocKey As System.Guid,  _
                    ByVal DocReference As System.Guid,  _
                    ByVal CatType As System.Guid,  _
                    ByVal ContainerKey As System.Guid,  _
                    ByVal SourceContact As System.Guid,  _
                    ByVal AltFileContact As System.Guid,  _
                    ByVal ByDocMasterKey As System.Guid,  _
                    ByVal FileName As String,  _
                    ByVal keyword As String,  _
                    ByVal Other As String,  _
                    ByVal SourceDocNo As String,  _
                    ByVal SourceBatchNo As String,  _
                    ByVal ReferenceDate As Date,  _
                    ByVal FileType As String,  _
                    ByVal Project As String,  _
                    ByVal DivisionID As String,  _
                    ByVal GeoLat As Decimal,  _
                    ByVal GeoLng As Decimal,  _
                    ByVal sfGenerated As Boolean,  _
                    ByVal RefreshBookmarks As Boolean,  _
                    ByVal RoutedContent As Boolean,  _
                    ByVal Confidential As Boolean,  _
                    ByVal UpdateTS() As Byte) As CatalogFileRow
            Dim rowCatalogFileRow As CatalogFileRow = CType(Me.NewRow,CatalogFileRow)
            ' Values are matched to columns purely by position, so this order must follow the
            ' table's column order; for example, FileName is the eighth value and lands in the
            ' eighth column.
            Dim columnValuesArray() As Object = New Object() {DocKey, DocReference, CatType, ContainerKey, SourceContact, AltFileContact, ByDocMasterKey, FileName, keyword, Other, SourceDocNo, SourceBatchNo, ReferenceDate, FileType, Project, DivisionID, GeoLat, GeoLng, sfGenerated, RefreshBookmarks, RoutedContent, Confidential, UpdateTS}
            ' ItemArray sets all columns at once, converting or rejecting each value according to
            ' its column's type and limits before the row is added.
            rowCatalogFileRow.ItemArray = columnValuesArray
            ' The row is only added after all values are set, so a constraint failure here leaves
            ' the table unchanged and the exception propagates to the caller.
            Me.Rows.Add(rowCatalogFileRow)
            Return rowCatalogFileRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDocKey(ByVal DocKey As System.Guid) As CatalogFileRow
            ' Rows.Find searches by the table's primary key, so this lookup works only when DocKey
            ' is that key. It returns Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {DocKey}),CatalogFileRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the row collection directly, so each item is a DataRow that can be cast
            ' to CatalogFileRow; changing Rows during enumeration invalidates the enumerator.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies structure and constraints but no rows, and builds the copy
            ' through CreateInstance, so the result can be cast back to this class.
            Dim cln As CatalogFileDataTable = CType(MyBase.Clone,CatalogFileDataTable)
            ' The cloned table has its columns but none of its private fields set, so InitVars
            ' runs before the copy is returned and used through the typed accessors.
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
