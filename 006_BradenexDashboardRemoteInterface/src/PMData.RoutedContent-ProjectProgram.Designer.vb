Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RoutedContentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRouteContentKey As Global.System.Data.DataColumn
        
        Private columnRouteStepKey As Global.System.Data.DataColumn
        
        Private columnRouteID As Global.System.Data.DataColumn
        
        Private columnOutputRefKey As Global.System.Data.DataColumn
        
        Private columnFileVerKey As Global.System.Data.DataColumn
        
        Private columnFileBinKey As Global.System.Data.DataColumn
        
        Private columnItemRefKey As Global.System.Data.DataColumn
        
        Private columnFromDocMasterKey As Global.System.Data.DataColumn
        
        Private columnMergeWithSeq As Global.System.Data.DataColumn
        
        Private columnContentSeq As Global.System.Data.DataColumn
        
        Private columnNestedSeq As Global.System.Data.DataColumn
        
        Private columnIncludeFlag As Global.System.Data.DataColumn
        
        Private columnUpdateTS As Global.System.Data.DataColumn
        
        Private columnNativeType As Global.System.Data.DataColumn
        
        Private columnCreated As Global.System.Data.DataColumn
        
        Private columnIsNativeStored As Global.System.Data.DataColumn
        
        Private columnIsPDFStored As Global.System.Data.DataColumn
        
        Private columnIsRouteEML As Global.System.Data.DataColumn
        
        Private columnIsRouteTxl As Global.System.Data.DataColumn
        
        Private columnIsRouteRpt As Global.System.Data.DataColumn
        
        Private columnIsItem As Global.System.Data.DataColumn
        
        Private columnIsAttachment As Global.System.Data.DataColumn
        
        Private columnIsMergedWith As Global.System.Data.DataColumn
        
        Private columnIsForMerge As Global.System.Data.DataColumn
        
        Private columnIsRemoved As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsPDFStoredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPDFStored
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsRouteEMLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRouteEML
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsRouteTxlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRouteTxl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsRouteRptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRouteRpt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsAttachmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAttachment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsMergedWithColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsMergedWith
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsForMergeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsForMerge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsRemovedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRemoved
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RoutedContentRow
            Get
                Return CType(Me.Rows(index),RoutedContentRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RoutedContentRowChanging As RoutedContentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RoutedContentRowChanged As RoutedContentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RoutedContentRowDeleting As RoutedContentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RoutedContentRowDeleted As RoutedContentRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRoutedContentRow(ByVal row As RoutedContentRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRoutedContentRow( _
                    ByVal RouteContentKey As System.Guid,  _
                    ByVal parentDocRouteStepRowByDocRouteStep_RoutedContent As DocRouteStepRow,  _
                    ByVal RouteID As System.Guid,  _
                    ByVal OutputRefKey As System.Guid,  _
                    ByVal FileVerKey As System.Guid,  _
                    ByVal FileBinKey As System.Guid,  _
                    ByVal ItemRefKey As System.Guid,  _
                    ByVal FromDocMasterKey As System.Guid,  _
                    ByVal MergeWithSeq As Integer,  _
                    ByVal ContentSeq As Integer,  _
                    ByVal NestedSeq As Integer,  _
                    ByVal IncludeFlag As String,  _
                    ByVal UpdateTS() As Byte,  _
                    ByVal NativeType As String,  _
                    ByVal Created As Date,  _
                    ByVal IsNativeStored As Boolean,  _
                    ByVal IsPDFStored As Boolean,  _
                    ByVal IsRouteEML As Boolean,  _
                    ByVal IsRouteTxl As Boolean,  _
                    ByVal IsRouteRpt As Boolean,  _
                    ByVal IsItem As Boolean,  _
                    ByVal IsAttachment As Boolean,  _
                    ByVal IsMergedWith As Boolean,  _
                    ByVal IsForMerge As Boolean,  _
                    ByVal IsRemoved As Boolean) As RoutedContentRow
            Dim rowRoutedContentRow As RoutedContentRow = CType(Me.NewRow,RoutedContentRow)
            Dim columnValuesArray() As Object = New Object() {RouteContentKey, Nothing, RouteID, OutputRefKey, FileVerKey, FileBinKey, ItemRefKey, FromDocMasterKey, MergeWithSeq, ContentSeq, NestedSeq, IncludeFlag, UpdateTS, NativeType, Created, IsNativeStored, IsPDFStored, IsRouteEML, IsRouteTxl, IsRouteRpt, IsItem, IsAttachment, IsMergedWith, IsForMerge, IsRemoved}
            If (Not (parentDocRouteStepRowByDocRouteStep_RoutedContent) Is Nothing) Then
                columnValuesArray(1) = parentDocRouteStepRowByDocRouteStep_RoutedContent(0)
            End If
            rowRoutedContentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRoutedContentRow)
            Return rowRoutedContentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByRouteContentKey(ByVal RouteContentKey As System.Guid) As RoutedContentRow
            Return CType(Me.Rows.Find(New Object() {RouteContentKey}),RoutedContentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RoutedContentDataTable = CType(MyBase.Clone,RoutedContentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RoutedContentDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRouteContentKey = MyBase.Columns("RouteContentKey")
            Me.columnRouteStepKey = MyBase.Columns("RouteStepKey")
            Me.columnRouteID = MyBase.Columns("RouteID")
            Me.columnOutputRefKey = MyBase.Columns("OutputRefKey")
            Me.columnFileVerKey = MyBase.Columns("FileVerKey")
            Me.columnFileBinKey = MyBase.Columns("FileBinKey")
            Me.columnItemRefKey = MyBase.Columns("ItemRefKey")
            Me.columnFromDocMasterKey = MyBase.Columns("FromDocMasterKey")
            Me.columnMergeWithSeq = MyBase.Columns("MergeWithSeq")
            Me.columnContentSeq = MyBase.Columns("ContentSeq")
            Me.columnNestedSeq = MyBase.Columns("NestedSeq")
            Me.columnIncludeFlag = MyBase.Columns("IncludeFlag")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
            Me.columnNativeType = MyBase.Columns("NativeType")
            Me.columnCreated = MyBase.Columns("Created")
            Me.columnIsNativeStored = MyBase.Columns("IsNativeStored")
            Me.columnIsPDFStored = MyBase.Columns("IsPDFStored")
            Me.columnIsRouteEML = MyBase.Columns("IsRouteEML")
            Me.columnIsRouteTxl = MyBase.Columns("IsRouteTxl")
            Me.columnIsRouteRpt = MyBase.Columns("IsRouteRpt")
            Me.columnIsItem = MyBase.Columns("IsItem")
            Me.columnIsAttachment = MyBase.Columns("IsAttachment")
            Me.columnIsMergedWith = MyBase.Columns("IsMergedWith")
            Me.columnIsForMerge = MyBase.Columns("IsForMerge")
            Me.columnIsRemoved = MyBase.Columns("IsRemoved")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRouteContentKey = New Global.System.Data.DataColumn("RouteContentKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteContentKey)
            Me.columnRouteStepKey = New Global.System.Data.DataColumn("RouteStepKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteStepKey)
            Me.columnRouteID = New Global.System.Data.DataColumn("RouteID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRouteID)
            Me.columnOutputRefKey = New Global.System.Data.DataColumn("OutputRefKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOutputRefKey)
            Me.columnFileVerKey = New Global.System.Data.DataColumn("FileVerKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileVerKey)
            Me.columnFileBinKey = New Global.System.Data.DataColumn("FileBinKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileBinKey)
            Me.columnItemRefKey = New Global.System.Data.DataColumn("ItemRefKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRefKey)
            Me.columnFromDocMasterKey = New Global.System.Data.DataColumn("FromDocMasterKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromDocMasterKey)
            Me.columnMergeWithSeq = New Global.System.Data.DataColumn("MergeWithSeq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMergeWithSeq)
            Me.columnContentSeq = New Global.System.Data.DataColumn("ContentSeq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContentSeq)
            Me.columnNestedSeq = New Global.System.Data.DataColumn("NestedSeq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNestedSeq)
            Me.columnIncludeFlag = New Global.System.Data.DataColumn("IncludeFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludeFlag)
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            Me.columnNativeType = New Global.System.Data.DataColumn("NativeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNativeType)
            Me.columnCreated = New Global.System.Data.DataColumn("Created", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated)
            Me.columnIsNativeStored = New Global.System.Data.DataColumn("IsNativeStored", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsNativeStored)
            Me.columnIsPDFStored = New Global.System.Data.DataColumn("IsPDFStored", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPDFStored)
            Me.columnIsRouteEML = New Global.System.Data.DataColumn("IsRouteEML", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRouteEML)
            Me.columnIsRouteTxl = New Global.System.Data.DataColumn("IsRouteTxl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRouteTxl)
            Me.columnIsRouteRpt = New Global.System.Data.DataColumn("IsRouteRpt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRouteRpt)
            Me.columnIsItem = New Global.System.Data.DataColumn("IsItem", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsItem)
            Me.columnIsAttachment = New Global.System.Data.DataColumn("IsAttachment", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAttachment)
            Me.columnIsMergedWith = New Global.System.Data.DataColumn("IsMergedWith", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMergedWith)
            Me.columnIsForMerge = New Global.System.Data.DataColumn("IsForMerge", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsForMerge)
            Me.columnIsRemoved = New Global.System.Data.DataColumn("IsRemoved", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRemoved)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRouteContentKey}, true))
            Me.columnRouteContentKey.AllowDBNull = false
            Me.columnRouteContentKey.Unique = true
            Me.columnRouteStepKey.AllowDBNull = false
            Me.columnRouteID.AllowDBNull = false
            Me.columnOutputRefKey.AllowDBNull = false
            Me.columnFromDocMasterKey.AllowDBNull = false
            Me.columnMergeWithSeq.AllowDBNull = false
            Me.columnContentSeq.AllowDBNull = false
            Me.columnNestedSeq.AllowDBNull = false
            Me.columnIncludeFlag.AllowDBNull = false
            Me.columnIncludeFlag.MaxLength = 1
            Me.columnUpdateTS.ReadOnly = true
            Me.columnNativeType.AllowDBNull = false
            Me.columnNativeType.ReadOnly = true
            Me.columnNativeType.MaxLength = 8
            Me.columnCreated.ReadOnly = true
            Me.columnIsNativeStored.AllowDBNull = false
            Me.columnIsNativeStored.ReadOnly = true
            Me.columnIsPDFStored.AllowDBNull = false
            Me.columnIsPDFStored.ReadOnly = true
            Me.columnIsRouteEML.AllowDBNull = false
            Me.columnIsRouteEML.ReadOnly = true
            Me.columnIsRouteTxl.AllowDBNull = false
            Me.columnIsRouteTxl.ReadOnly = true
            Me.columnIsRouteRpt.AllowDBNull = false
            Me.columnIsRouteRpt.ReadOnly = true
            Me.columnIsItem.AllowDBNull = false
            Me.columnIsItem.ReadOnly = true
            Me.columnIsAttachment.AllowDBNull = false
            Me.columnIsAttachment.ReadOnly = true
            Me.columnIsMergedWith.AllowDBNull = false
            Me.columnIsMergedWith.ReadOnly = true
            Me.columnIsForMerge.AllowDBNull = false
            Me.columnIsForMerge.ReadOnly = true
            Me.columnIsRemoved.AllowDBNull = false
            Me.columnIsRemoved.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRoutedContentRow() As RoutedContentRow
            Return CType(Me.NewRow,RoutedContentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RoutedContentRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RoutedContentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RoutedContentRowChanged(Me, New RoutedContentRowChangeEvent(CType(e.Row,RoutedContentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RoutedContentRowChanging(Me, New RoutedContentRowChangeEvent(CType(e.Row,RoutedContentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RoutedContentRowDeleted(Me, New RoutedContentRowChangeEvent(CType(e.Row,RoutedContentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RoutedContentRowDeleting(Me, New RoutedContentRowChangeEvent(CType(e.Row,RoutedContentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRoutedContentRow(ByVal row As RoutedContentRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PMData = New PMData()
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
            attribute2.FixedValue = "RoutedContentDataTable"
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
    Partial Public Class ProjectProgramDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPgmPjtMapKey As Global.System.Data.DataColumn
        
        Private columnProjectKey As Global.System.Data.DataColumn
        
        Private columnProgramKey As Global.System.Data.DataColumn
        
        Private columnProgramID As Global.System.Data.DataColumn
        
        Private columnProgramTitle As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ProjectProgram"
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
        
    End Class
    
End Class
