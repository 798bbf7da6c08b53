Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CommentListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString240Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncsString240
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csContactKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsContactKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csWhenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsWhen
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CommentListRow
            Get
                Return CType(Me.Rows(index),CommentListRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CommentListRowChanging As CommentListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CommentListRowChanged As CommentListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CommentListRowDeleting As CommentListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CommentListRowDeleted As CommentListRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCommentListRow(ByVal row As CommentListRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCommentListRow( _
                    ByVal DocCommentKey As System.Guid,  _
                    ByVal TopicKey As System.Guid,  _
                    ByVal FromUser As System.Guid,  _
                    ByVal Note As String,  _
                    ByVal Cost As Decimal,  _
                    ByVal Stage As Short,  _
                    ByVal Created As Date,  _
                    ByVal csAmount As Decimal,  _
                    ByVal csValue As Decimal,  _
                    ByVal csQty As Decimal,  _
                    ByVal csNumber As Integer,  _
                    ByVal csCheck As Boolean,  _
                    ByVal csFlag As Boolean,  _
                    ByVal csNote As String,  _
                    ByVal csCode As String,  _
                    ByVal csString016 As String,  _
                    ByVal csString030 As String,  _
                    ByVal csString040 As String,  _
                    ByVal csString050 As String,  _
                    ByVal csString060 As String,  _
                    ByVal csString080 As String,  _
                    ByVal csString100 As String,  _
                    ByVal csString120 As String,  _
                    ByVal csString240 As String,  _
                    ByVal csContactKey As System.Guid,  _
                    ByVal csKey As System.Guid,  _
                    ByVal csDate As Date,  _
                    ByVal csWhen As Date,  _
                    ByVal UpdateTS() As Byte) As CommentListRow
            Dim rowCommentListRow As CommentListRow = CType(Me.NewRow,CommentListRow)
            Dim columnValuesArray() As Object = New Object() {DocCommentKey, TopicKey, FromUser, Note, Cost, Stage, Created, csAmount, csValue, csQty, csNumber, csCheck, csFlag, csNote, csCode, csString016, csString030, csString040, csString050, csString060, csString080, csString100, csString120, csString240, csContactKey, csKey, csDate, csWhen, UpdateTS}
            rowCommentListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCommentListRow)
            Return rowCommentListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDocCommentKey(ByVal DocCommentKey As System.Guid) As CommentListRow
            Return CType(Me.Rows.Find(New Object() {DocCommentKey}),CommentListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CommentListDataTable = CType(MyBase.Clone,CommentListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CommentListDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocCommentKey = MyBase.Columns("DocCommentKey")
            Me.columnTopicKey = MyBase.Columns("TopicKey")
            Me.columnFromUser = MyBase.Columns("FromUser")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnStage = MyBase.Columns("Stage")
            Me.columnCreated = MyBase.Columns("Created")
            Me.columncsAmount = MyBase.Columns("csAmount")
            Me.columncsValue = MyBase.Columns("csValue")
            Me.columncsQty = MyBase.Columns("csQty")
            Me.columncsNumber = MyBase.Columns("csNumber")
            Me.columncsCheck = MyBase.Columns("csCheck")
            Me.columncsFlag = MyBase.Columns("csFlag")
            Me.columncsNote = MyBase.Columns("csNote")
            Me.columncsCode = MyBase.Columns("csCode")
            Me.columncsString016 = MyBase.Columns("csString016")
            Me.columncsString030 = MyBase.Columns("csString030")
            Me.columncsString040 = MyBase.Columns("csString040")
            Me.columncsString050 = MyBase.Columns("csString050")
            Me.columncsString060 = MyBase.Columns("csString060")
            Me.columncsString080 = MyBase.Columns("csString080")
            Me.columncsString100 = MyBase.Columns("csString100")
            Me.columncsString120 = MyBase.Columns("csString120")
            Me.columncsString240 = MyBase.Columns("csString240")
            Me.columncsContactKey = MyBase.Columns("csContactKey")
            Me.columncsKey = MyBase.Columns("csKey")
            Me.columncsDate = MyBase.Columns("csDate")
            Me.columncsWhen = MyBase.Columns("csWhen")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDocCommentKey = New Global.System.Data.DataColumn("DocCommentKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocCommentKey)
            Me.columnTopicKey = New Global.System.Data.DataColumn("TopicKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTopicKey)
            Me.columnFromUser = New Global.System.Data.DataColumn("FromUser", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromUser)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me.columnStage = New Global.System.Data.DataColumn("Stage", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStage)
            Me.columnCreated = New Global.System.Data.DataColumn("Created", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated)
            Me.columncsAmount = New Global.System.Data.DataColumn("csAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsAmount)
            Me.columncsValue = New Global.System.Data.DataColumn("csValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsValue)
            Me.columncsQty = New Global.System.Data.DataColumn("csQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsQty)
            Me.columncsNumber = New Global.System.Data.DataColumn("csNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsNumber)
            Me.columncsCheck = New Global.System.Data.DataColumn("csCheck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsCheck)
            Me.columncsFlag = New Global.System.Data.DataColumn("csFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsFlag)
            Me.columncsNote = New Global.System.Data.DataColumn("csNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsNote)
            Me.columncsCode = New Global.System.Data.DataColumn("csCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsCode)
            Me.columncsString016 = New Global.System.Data.DataColumn("csString016", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString016)
            Me.columncsString030 = New Global.System.Data.DataColumn("csString030", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString030)
            Me.columncsString040 = New Global.System.Data.DataColumn("csString040", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString040)
            Me.columncsString050 = New Global.System.Data.DataColumn("csString050", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString050)
            Me.columncsString060 = New Global.System.Data.DataColumn("csString060", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString060)
            Me.columncsString080 = New Global.System.Data.DataColumn("csString080", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString080)
            Me.columncsString100 = New Global.System.Data.DataColumn("csString100", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString100)
            Me.columncsString120 = New Global.System.Data.DataColumn("csString120", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString120)
            Me.columncsString240 = New Global.System.Data.DataColumn("csString240", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsString240)
            Me.columncsContactKey = New Global.System.Data.DataColumn("csContactKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsContactKey)
            Me.columncsKey = New Global.System.Data.DataColumn("csKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsKey)
            Me.columncsDate = New Global.System.Data.DataColumn("csDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsDate)
            Me.columncsWhen = New Global.System.Data.DataColumn("csWhen", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsWhen)
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PMDataKey60", New Global.System.Data.DataColumn() {Me.columnDocCommentKey}, true))
            Me.columnDocCommentKey.AllowDBNull = false
            Me.columnDocCommentKey.Unique = true
            Me.columnTopicKey.AllowDBNull = false
            Me.columnFromUser.AllowDBNull = false
            Me.columnNote.AllowDBNull = false
            Me.columnStage.AllowDBNull = false
            Me.columnCreated.AllowDBNull = false
            Me.columncsCheck.AllowDBNull = false
            Me.columncsFlag.AllowDBNull = false
            Me.columncsCode.Caption = "csCode"
            Me.columnUpdateTS.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCommentListRow() As CommentListRow
            Return CType(Me.NewRow,CommentListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CommentListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CommentListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CommentListRowChangedEvent) Is Nothing) Then
                RaiseEvent CommentListRowChanged(Me, New CommentListRowChangeEvent(CType(e.Row,CommentListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CommentListRowChangingEvent) Is Nothing) Then
                RaiseEvent CommentListRowChanging(Me, New CommentListRowChangeEvent(CType(e.Row,CommentListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CommentListRowDeletedEvent) Is Nothing) Then
                RaiseEvent CommentListRowDeleted(Me, New CommentListRowChangeEvent(CType(e.Row,CommentListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CommentListRowDeletingEvent) Is Nothing) Then
                RaiseEvent CommentListRowDeleting(Me, New CommentListRowChangeEvent(CType(e.Row,CommentListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCommentListRow(ByVal row As CommentListRow)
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
            attribute2.FixedValue = "CommentListDataTable"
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
    Partial Public Class SubcontractDetailsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSubcontract As Global.System.Data.DataColumn
        
        Private columnsubcontract_desc As Global.System.Data.DataColumn
        
        Private columnSubcontractor As Global.System.Data.DataColumn
        
        Private columnSubcontractPayStatus As Global.System.Data.DataColumn
        
        Private columnSubcontractTerms As Global.System.Data.DataColumn
        
        Private columnVendId As Global.System.Data.DataColumn
        
        Private columnSubtype As Global.System.Data.DataColumn
        
        Private columnContractType As Global.System.Data.DataColumn
        
        Private columnApprovedRetention As Global.System.Data.DataColumn
        
        Private columnApprovedAmount As Global.System.Data.DataColumn
        
        Private columnSubcontractAmount As Global.System.Data.DataColumn
        
        Private columnSubcontractDate As Global.System.Data.DataColumn
        
        Private columnVendorTIN As Global.System.Data.DataColumn
        
        Private columnIs1099 As Global.System.Data.DataColumn
        
        Private columnVendorLicenses As Global.System.Data.DataColumn
        
        Private columnVendorUserKey As Global.System.Data.DataColumn
        
        Private columnSubcontractDocKey As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SubcontractDetails"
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
        Public ReadOnly Property SubcontractColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubcontract
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property subcontract_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubcontract_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubcontractorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubcontractor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubcontractPayStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubcontractPayStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubcontractTermsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubcontractTerms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VendIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubtypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubtype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContractTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContractType
            End Get
        End Property
        
    End Class
    
End Class
