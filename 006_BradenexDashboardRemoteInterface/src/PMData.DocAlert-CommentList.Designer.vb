Option Strict Off
Option Explicit On

Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocAlertDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDocAlertKey As Global.System.Data.DataColumn
        
        Private columnDocMasterKey As Global.System.Data.DataColumn
        
        Private columnAlertTypeKey As Global.System.Data.DataColumn
        
        Private columnAlertToRole As Global.System.Data.DataColumn
        
        Private columnAlertName As Global.System.Data.DataColumn
        
        Private columnRecurs As Global.System.Data.DataColumn
        
        Private columnLeadTime As Global.System.Data.DataColumn
        
        Private columnAlertDate As Global.System.Data.DataColumn
        
        Private columnLastAlertWas As Global.System.Data.DataColumn
        
        Private columnNextAlertAfter As Global.System.Data.DataColumn
        
        Private columnAsSubscribed As Global.System.Data.DataColumn
        
        Private columnIncludeRoutees As Global.System.Data.DataColumn
        
        Private columnActive As Global.System.Data.DataColumn
        
        Private columnUpdateTS As Global.System.Data.DataColumn
        
        Private columnSequence As Global.System.Data.DataColumn
        
        Private columnEditName As Global.System.Data.DataColumn
        
        Private columnShowDate As Global.System.Data.DataColumn
        
        Private columnAllowsRecur As Global.System.Data.DataColumn
        
        Private columnAllowsLeadTime As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocAlertRowChanged As DocAlertRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocAlertRowDeleting As DocAlertRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocAlertRowDeleted As DocAlertRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDocAlertRow(ByVal row As DocAlertRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDocAlertRow(ByVal DocAlertKey As System.Guid, ByVal parentDocMasterDetailRowByDocMasterAlerts As DocMasterDetailRow, ByVal AlertTypeKey As System.Guid, ByVal AlertToRole As System.Guid, ByVal AlertName As String, ByVal Recurs As String, ByVal LeadTime As Short, ByVal AlertDate As Date, ByVal LastAlertWas As Date, ByVal NextAlertAfter As Date, ByVal AsSubscribed As Boolean, ByVal IncludeRoutees As Boolean, ByVal Active As Boolean, ByVal UpdateTS() As Byte, ByVal Sequence As Short, ByVal EditName As Boolean, ByVal ShowDate As Boolean, ByVal AllowsRecur As Boolean, ByVal AllowsLeadTime As Boolean) As DocAlertRow
            Dim rowDocAlertRow As DocAlertRow = CType(Me.NewRow,DocAlertRow)
            Dim columnValuesArray() As Object = New Object() {DocAlertKey, Nothing, AlertTypeKey, AlertToRole, AlertName, Recurs, LeadTime, AlertDate, LastAlertWas, NextAlertAfter, AsSubscribed, IncludeRoutees, Active, UpdateTS, Sequence, EditName, ShowDate, AllowsRecur, AllowsLeadTime}
            If (Not (parentDocMasterDetailRowByDocMasterAlerts) Is Nothing) Then
                columnValuesArray(1) = parentDocMasterDetailRowByDocMasterAlerts(0)
            End If
            rowDocAlertRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocAlertRow)
            Return rowDocAlertRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDocAlertKey(ByVal DocAlertKey As System.Guid) As DocAlertRow
            Return CType(Me.Rows.Find(New Object() {DocAlertKey}),DocAlertRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocAlertDataTable = CType(MyBase.Clone,DocAlertDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocAlertDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDocAlertKey = MyBase.Columns("DocAlertKey")
            Me.columnDocMasterKey = MyBase.Columns("DocMasterKey")
            Me.columnAlertTypeKey = MyBase.Columns("AlertTypeKey")
            Me.columnAlertToRole = MyBase.Columns("AlertToRole")
            Me.columnAlertName = MyBase.Columns("AlertName")
            Me.columnRecurs = MyBase.Columns("Recurs")
            Me.columnLeadTime = MyBase.Columns("LeadTime")
            Me.columnAlertDate = MyBase.Columns("AlertDate")
            Me.columnLastAlertWas = MyBase.Columns("LastAlertWas")
            Me.columnNextAlertAfter = MyBase.Columns("NextAlertAfter")
            Me.columnAsSubscribed = MyBase.Columns("AsSubscribed")
            Me.columnIncludeRoutees = MyBase.Columns("IncludeRoutees")
            Me.columnActive = MyBase.Columns("Active")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
            Me.columnSequence = MyBase.Columns("Sequence")
            Me.columnEditName = MyBase.Columns("EditName")
            Me.columnShowDate = MyBase.Columns("ShowDate")
            Me.columnAllowsRecur = MyBase.Columns("AllowsRecur")
            Me.columnAllowsLeadTime = MyBase.Columns("AllowsLeadTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDocAlertKey = New Global.System.Data.DataColumn("DocAlertKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocAlertKey)
            Me.columnDocMasterKey = New Global.System.Data.DataColumn("DocMasterKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocMasterKey)
            Me.columnAlertTypeKey = New Global.System.Data.DataColumn("AlertTypeKey", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlertTypeKey)
            Me.columnAlertToRole = New Global.System.Data.DataColumn("AlertToRole", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlertToRole)
            Me.columnAlertName = New Global.System.Data.DataColumn("AlertName", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlertName)
            Me.columnRecurs = New Global.System.Data.DataColumn("Recurs", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecurs)
            Me.columnLeadTime = New Global.System.Data.DataColumn("LeadTime", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeadTime)
            Me.columnAlertDate = New Global.System.Data.DataColumn("AlertDate", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlertDate)
            Me.columnLastAlertWas = New Global.System.Data.DataColumn("LastAlertWas", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastAlertWas)
            Me.columnNextAlertAfter = New Global.System.Data.DataColumn("NextAlertAfter", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNextAlertAfter)
            Me.columnAsSubscribed = New Global.System.Data.DataColumn("AsSubscribed", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsSubscribed)
            Me.columnIncludeRoutees = New Global.System.Data.DataColumn("IncludeRoutees", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludeRoutees)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            Me.columnSequence = New Global.System.Data.DataColumn("Sequence", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSequence)
            Me.columnEditName = New Global.System.Data.DataColumn("EditName", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditName)
            Me.columnShowDate = New Global.System.Data.DataColumn("ShowDate", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowDate)
            Me.columnAllowsRecur = New Global.System.Data.DataColumn("AllowsRecur", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowsRecur)
            Me.columnAllowsLeadTime = New Global.System.Data.DataColumn("AllowsLeadTime", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowsLeadTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DocDetailAlertKey", New Global.System.Data.DataColumn() {Me.columnDocAlertKey}, true))
            Me.columnDocAlertKey.AllowDBNull = false
            Me.columnDocAlertKey.Unique = true
            Me.columnDocMasterKey.AllowDBNull = false
            Me.columnAlertTypeKey.AllowDBNull = false
            Me.columnAlertName.AllowDBNull = false
            Me.columnRecurs.AllowDBNull = false
            Me.columnLeadTime.AllowDBNull = false
            Me.columnNextAlertAfter.AllowDBNull = false
            Me.columnAsSubscribed.AllowDBNull = false
            Me.columnIncludeRoutees.AllowDBNull = false
            Me.columnActive.AllowDBNull = false
            Me.columnUpdateTS.ReadOnly = true
            Me.columnSequence.AllowDBNull = false
            Me.columnSequence.ReadOnly = true
            Me.columnEditName.AllowDBNull = false
            Me.columnEditName.ReadOnly = true
            Me.columnShowDate.AllowDBNull = false
            Me.columnShowDate.ReadOnly = true
            Me.columnAllowsRecur.AllowDBNull = false
            Me.columnAllowsRecur.ReadOnly = true
            Me.columnAllowsLeadTime.AllowDBNull = false
            Me.columnAllowsLeadTime.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDocAlertRow() As DocAlertRow
            Return CType(Me.NewRow,DocAlertRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocAlertRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocAlertRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DocAlertRowChangedEvent) Is Nothing) Then
                RaiseEvent DocAlertRowChanged(Me, New DocAlertRowChangeEvent(CType(e.Row,DocAlertRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DocAlertRowChangingEvent) Is Nothing) Then
                RaiseEvent DocAlertRowChanging(Me, New DocAlertRowChangeEvent(CType(e.Row,DocAlertRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DocAlertRowDeletedEvent) Is Nothing) Then
                RaiseEvent DocAlertRowDeleted(Me, New DocAlertRowChangeEvent(CType(e.Row,DocAlertRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DocAlertRowDeletingEvent) Is Nothing) Then
                RaiseEvent DocAlertRowDeleting(Me, New DocAlertRowChangeEvent(CType(e.Row,DocAlertRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDocAlertRow(ByVal row As DocAlertRow)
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
            attribute2.FixedValue = "DocAlertDataTable"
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
    Partial Public Class CommentListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDocCommentKey As Global.System.Data.DataColumn
        
        Private columnTopicKey As Global.System.Data.DataColumn
        
        Private columnFromUser As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnCost As Global.System.Data.DataColumn
        
        Private columnStage As Global.System.Data.DataColumn
        
        Private columnCreated As Global.System.Data.DataColumn
        
        Private columncsAmount As Global.System.Data.DataColumn
        
        Private columncsValue As Global.System.Data.DataColumn
        
        Private columncsQty As Global.System.Data.DataColumn
        
        Private columncsNumber As Global.System.Data.DataColumn
        
        Private columncsCheck As Global.System.Data.DataColumn
        
        Private columncsFlag As Global.System.Data.DataColumn
        
        Private columncsNote As Global.System.Data.DataColumn
        
        Private columncsCode As Global.System.Data.DataColumn
        
        Private columncsString016 As Global.System.Data.DataColumn
        
        Private columncsString030 As Global.System.Data.DataColumn
        
        Private columncsString040 As Global.System.Data.DataColumn
        
        Private columncsString050 As Global.System.Data.DataColumn
        
        Private columncsString060 As Global.System.Data.DataColumn
        
        Private columncsString080 As Global.System.Data.DataColumn
        
        Private columncsString100 As Global.System.Data.DataColumn
        
        Private columncsString120 As Global.System.Data.DataColumn
        
        Private columncsString240 As Global.System.Data.DataColumn
        
        Private columncsContactKey As Global.System.Data.DataColumn
        
        Private columncsKey As Global.System.Data.DataColumn
        
        Private columncsDate As Global.System.Data.DataColumn
        
        Private columncsWhen As Global.System.Data.DataColumn
        
        Private columnUpdateTS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CommentList"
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
        Public ReadOnly Property DocCommentKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocCommentKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TopicKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTopicKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStage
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
        Public ReadOnly Property csAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csCheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsCheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncsCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString016Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncsString016
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString030Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncsString030
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString040Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncsString040
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString050Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncsString050
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString060Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncsString060
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString080Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncsString080
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncsString100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property csString120Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncsString120
            End Get
        End Property
        
    End Class
    
End Class
