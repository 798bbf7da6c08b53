'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class WXData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class xtsKeyMapDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTDKeyMapKey As Global.System.Data.DataColumn
        
        Private columnsfRecordKey As Global.System.Data.DataColumn
        
        Private columnsfRecordCode As Global.System.Data.DataColumn
        
        Private columnAlienSet As Global.System.Data.DataColumn
        
        Private columnAlienPKey As Global.System.Data.DataColumn
        
        Private columnAlienKey As Global.System.Data.DataColumn
        
        Private columnAlienCompoundParts As Global.System.Data.DataColumn
        
        Private columnAlienLink As Global.System.Data.DataColumn
        
        Private columnBlockIn As Global.System.Data.DataColumn
        
        Private columnBlockOut As Global.System.Data.DataColumn
        
        Private columnRevisionsIn As Global.System.Data.DataColumn
        
        Private columnRevisionsOut As Global.System.Data.DataColumn
        
        Private columnCreated As Global.System.Data.DataColumn
        
        Private columnLastUpdated As Global.System.Data.DataColumn
        
        Private columnLastInboundAsOf As Global.System.Data.DataColumn
        
        Private columnLastOutboundAsOf As Global.System.Data.DataColumn
        
        Private columnLastLocalTS As Global.System.Data.DataColumn
        
        Private columnLastAlienTS As Global.System.Data.DataColumn
        
        Private columnUpdateTS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TDKeyMapKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTDKeyMapKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sfRecordKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsfRecordKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sfRecordCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsfRecordCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlienSetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlienSet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlienPKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlienPKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlienKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlienKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlienCompoundPartsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlienCompoundParts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlienLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlienLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BlockInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlockIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BlockOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlockOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RevisionsInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRevisionsIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RevisionsOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRevisionsOut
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
        Public ReadOnly Property LastUpdatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastInboundAsOfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastInboundAsOf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastOutboundAsOfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastOutboundAsOf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastLocalTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastLocalTS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastAlienTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastAlienTS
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As xtsKeyMapRow
            Get
                Return CType(Me.Rows(index),xtsKeyMapRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event xtsKeyMapRowChanging As xtsKeyMapRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event xtsKeyMapRowChanged As xtsKeyMapRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event xtsKeyMapRowDeleting As xtsKeyMapRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event xtsKeyMapRowDeleted As xtsKeyMapRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddxtsKeyMapRow(ByVal row As xtsKeyMapRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddxtsKeyMapRow( _
                    ByVal TDKeyMapKey As System.Guid,  _
                    ByVal sfRecordKey As System.Guid,  _
                    ByVal sfRecordCode As String,  _
                    ByVal AlienSet As String,  _
                    ByVal AlienPKey As String,  _
                    ByVal AlienKey As String,  _
                    ByVal AlienCompoundParts As String,  _
                    ByVal AlienLink As String,  _
                    ByVal BlockIn As Boolean,  _
                    ByVal BlockOut As Boolean,  _
                    ByVal RevisionsIn As Integer,  _
                    ByVal RevisionsOut As Integer,  _
                    ByVal Created As Date,  _
                    ByVal LastUpdated As Date,  _
                    ByVal LastInboundAsOf As Date,  _
                    ByVal LastOutboundAsOf As Date,  _
                    ByVal LastLocalTS As Long,  _
                    ByVal LastAlienTS As Long,  _
                    ByVal UpdateTS() As Byte) As xtsKeyMapRow
            Dim rowxtsKeyMapRow As xtsKeyMapRow = CType(Me.NewRow,xtsKeyMapRow)
            Dim columnValuesArray() As Object = New Object() {TDKeyMapKey, sfRecordKey, sfRecordCode, AlienSet, AlienPKey, AlienKey, AlienCompoundParts, AlienLink, BlockIn, BlockOut, RevisionsIn, RevisionsOut, Created, LastUpdated, LastInboundAsOf, LastOutboundAsOf, LastLocalTS, LastAlienTS, UpdateTS}
            rowxtsKeyMapRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowxtsKeyMapRow)
            Return rowxtsKeyMapRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTDKeyMapKey(ByVal TDKeyMapKey As System.Guid) As xtsKeyMapRow
            Return CType(Me.Rows.Find(New Object() {TDKeyMapKey}),xtsKeyMapRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As xtsKeyMapDataTable = CType(MyBase.Clone,xtsKeyMapDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New xtsKeyMapDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTDKeyMapKey = MyBase.Columns("TDKeyMapKey")
            Me.columnsfRecordKey = MyBase.Columns("sfRecordKey")
            Me.columnsfRecordCode = MyBase.Columns("sfRecordCode")
            Me.columnAlienSet = MyBase.Columns("AlienSet")
            Me.columnAlienPKey = MyBase.Columns("AlienPKey")
            Me.columnAlienKey = MyBase.Columns("AlienKey")
            Me.columnAlienCompoundParts = MyBase.Columns("AlienCompoundParts")
            Me.columnAlienLink = MyBase.Columns("AlienLink")
            Me.columnBlockIn = MyBase.Columns("BlockIn")
            Me.columnBlockOut = MyBase.Columns("BlockOut")
            Me.columnRevisionsIn = MyBase.Columns("RevisionsIn")
            Me.columnRevisionsOut = MyBase.Columns("RevisionsOut")
            Me.columnCreated = MyBase.Columns("Created")
            Me.columnLastUpdated = MyBase.Columns("LastUpdated")
            Me.columnLastInboundAsOf = MyBase.Columns("LastInboundAsOf")
            Me.columnLastOutboundAsOf = MyBase.Columns("LastOutboundAsOf")
            Me.columnLastLocalTS = MyBase.Columns("LastLocalTS")
            Me.columnLastAlienTS = MyBase.Columns("LastAlienTS")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTDKeyMapKey = New Global.System.Data.DataColumn("TDKeyMapKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTDKeyMapKey)
            Me.columnsfRecordKey = New Global.System.Data.DataColumn("sfRecordKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsfRecordKey)
            Me.columnsfRecordCode = New Global.System.Data.DataColumn("sfRecordCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsfRecordCode)
            Me.columnAlienSet = New Global.System.Data.DataColumn("AlienSet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlienSet)
            Me.columnAlienPKey = New Global.System.Data.DataColumn("AlienPKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlienPKey)
            Me.columnAlienKey = New Global.System.Data.DataColumn("AlienKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlienKey)
            Me.columnAlienCompoundParts = New Global.System.Data.DataColumn("AlienCompoundParts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlienCompoundParts)
            Me.columnAlienLink = New Global.System.Data.DataColumn("AlienLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlienLink)
            Me.columnBlockIn = New Global.System.Data.DataColumn("BlockIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlockIn)
            Me.columnBlockOut = New Global.System.Data.DataColumn("BlockOut", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlockOut)
            Me.columnRevisionsIn = New Global.System.Data.DataColumn("RevisionsIn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevisionsIn)
            Me.columnRevisionsOut = New Global.System.Data.DataColumn("RevisionsOut", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevisionsOut)
            Me.columnCreated = New Global.System.Data.DataColumn("Created", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated)
            Me.columnLastUpdated = New Global.System.Data.DataColumn("LastUpdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdated)
            Me.columnLastInboundAsOf = New Global.System.Data.DataColumn("LastInboundAsOf", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastInboundAsOf)
            Me.columnLastOutboundAsOf = New Global.System.Data.DataColumn("LastOutboundAsOf", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastOutboundAsOf)
            Me.columnLastLocalTS = New Global.System.Data.DataColumn("LastLocalTS", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastLocalTS)
            Me.columnLastAlienTS = New Global.System.Data.DataColumn("LastAlienTS", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastAlienTS)
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTDKeyMapKey}, true))
            Me.columnTDKeyMapKey.AllowDBNull = false
            Me.columnTDKeyMapKey.Unique = true
            Me.columnsfRecordCode.MaxLength = 64
            Me.columnAlienSet.MaxLength = 64
            Me.columnAlienPKey.MaxLength = 2048
            Me.columnAlienKey.MaxLength = 2048
            Me.columnAlienCompoundParts.MaxLength = 129
            Me.columnAlienLink.MaxLength = 2048
            Me.columnBlockIn.AllowDBNull = false
            Me.columnBlockOut.AllowDBNull = false
            Me.columnRevisionsIn.AllowDBNull = false
            Me.columnRevisionsOut.AllowDBNull = false
            Me.columnCreated.AllowDBNull = false
            Me.columnLastUpdated.AllowDBNull = false
            Me.columnUpdateTS.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewxtsKeyMapRow() As xtsKeyMapRow
            Return CType(Me.NewRow,xtsKeyMapRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New xtsKeyMapRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(xtsKeyMapRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.xtsKeyMapRowChangedEvent) Is Nothing) Then
                RaiseEvent xtsKeyMapRowChanged(Me, New xtsKeyMapRowChangeEvent(CType(e.Row,xtsKeyMapRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.xtsKeyMapRowChangingEvent) Is Nothing) Then
                RaiseEvent xtsKeyMapRowChanging(Me, New xtsKeyMapRowChangeEvent(CType(e.Row,xtsKeyMapRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.xtsKeyMapRowDeletedEvent) Is Nothing) Then
                RaiseEvent xtsKeyMapRowDeleted(Me, New xtsKeyMapRowChangeEvent(CType(e.Row,xtsKeyMapRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.xtsKeyMapRowDeletingEvent) Is Nothing) Then
                RaiseEvent xtsKeyMapRowDeleting(Me, New xtsKeyMapRowChangeEvent(CType(e.Row,xtsKeyMapRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovextsKeyMapRow(ByVal row As xtsKeyMapRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As WXData = New WXData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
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
            attribute2.FixedValue = "xtsKeyMapDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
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
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class xtsConfigDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnXTSValueKey As Global.System.Data.DataColumn
        
        Private columnPartnerType As Global.System.Data.DataColumn
        
        Private columnValueName As Global.System.Data.DataColumn
        
        Private columnValueType As Global.System.Data.DataColumn
        
        Private columnValueLength As Global.System.Data.DataColumn
        
        Private columnValue As Global.System.Data.DataColumn
        
        Private columnUpdateTS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "xtsConfig"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
