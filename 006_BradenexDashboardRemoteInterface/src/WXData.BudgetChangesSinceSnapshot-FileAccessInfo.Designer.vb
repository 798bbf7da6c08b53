Partial Public Class WXData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BudgetChangesSinceSnapshotDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnWBCode As Global.System.Data.DataColumn
        
        Private columnWBAcct As Global.System.Data.DataColumn
        
        Private columnPostedAmt As Global.System.Data.DataColumn
        
        Private columnPostedQty As Global.System.Data.DataColumn
        
        Private columnUnpostedAmt As Global.System.Data.DataColumn
        
        Private columnUnpostedQty As Global.System.Data.DataColumn
        
        Private columnFACPostedAmt As Global.System.Data.DataColumn
        
        Private columnFACPostedQty As Global.System.Data.DataColumn
        
        Private columnFACUnpostedAmt As Global.System.Data.DataColumn
        
        Private columnFACUnpostedQty As Global.System.Data.DataColumn
        
        Private columnRevCnt As Global.System.Data.DataColumn
        
        Private columnRevMask As Global.System.Data.DataColumn
        
        Private columnFirstDocNo As Global.System.Data.DataColumn
        
        Private columnTargetEAC As Global.System.Data.DataColumn
        
        Private columnTargetQTY As Global.System.Data.DataColumn
        
        Private columnTargetFAC As Global.System.Data.DataColumn
        
        Private columnTargetFACQTY As Global.System.Data.DataColumn
        
        Private columnTargetActual As Global.System.Data.DataColumn
        
        Private columnTargetActQty As Global.System.Data.DataColumn
        
        Private columnTargetOpenCMT As Global.System.Data.DataColumn
        
        Private columnTargetCMTQty As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BudgetChangesSinceSnapshotRowChanged As BudgetChangesSinceSnapshotRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BudgetChangesSinceSnapshotRowDeleting As BudgetChangesSinceSnapshotRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BudgetChangesSinceSnapshotRowDeleted As BudgetChangesSinceSnapshotRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddBudgetChangesSinceSnapshotRow(ByVal row As BudgetChangesSinceSnapshotRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddBudgetChangesSinceSnapshotRow( _
                    ByVal WBCode As String,  _
                    ByVal WBAcct As String,  _
                    ByVal PostedAmt As Decimal,  _
                    ByVal PostedQty As Decimal,  _
                    ByVal UnpostedAmt As Decimal,  _
                    ByVal UnpostedQty As Decimal,  _
                    ByVal FACPostedAmt As Decimal,  _
                    ByVal FACPostedQty As Decimal,  _
                    ByVal FACUnpostedAmt As Decimal,  _
                    ByVal FACUnpostedQty As Decimal,  _
                    ByVal RevCnt As Integer,  _
                    ByVal RevMask As Integer,  _
                    ByVal FirstDocNo As String,  _
                    ByVal TargetEAC As Decimal,  _
                    ByVal TargetQTY As Decimal,  _
                    ByVal TargetFAC As Decimal,  _
                    ByVal TargetFACQTY As Decimal,  _
                    ByVal TargetActual As Decimal,  _
                    ByVal TargetActQty As Decimal,  _
                    ByVal TargetOpenCMT As Decimal,  _
                    ByVal TargetCMTQty As Decimal) As BudgetChangesSinceSnapshotRow
            Dim rowBudgetChangesSinceSnapshotRow As BudgetChangesSinceSnapshotRow = CType(Me.NewRow,BudgetChangesSinceSnapshotRow)
            Dim columnValuesArray() As Object = New Object() {WBCode, WBAcct, PostedAmt, PostedQty, UnpostedAmt, UnpostedQty, FACPostedAmt, FACPostedQty, FACUnpostedAmt, FACUnpostedQty, RevCnt, RevMask, FirstDocNo, TargetEAC, TargetQTY, TargetFAC, TargetFACQTY, TargetActual, TargetActQty, TargetOpenCMT, TargetCMTQty}
            rowBudgetChangesSinceSnapshotRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBudgetChangesSinceSnapshotRow)
            Return rowBudgetChangesSinceSnapshotRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByWBCodeWBAcct(ByVal WBCode As String, ByVal WBAcct As String) As BudgetChangesSinceSnapshotRow
            Return CType(Me.Rows.Find(New Object() {WBCode, WBAcct}),BudgetChangesSinceSnapshotRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BudgetChangesSinceSnapshotDataTable = CType(MyBase.Clone,BudgetChangesSinceSnapshotDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BudgetChangesSinceSnapshotDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnWBCode = MyBase.Columns("WBCode")
            Me.columnWBAcct = MyBase.Columns("WBAcct")
            Me.columnPostedAmt = MyBase.Columns("PostedAmt")
            Me.columnPostedQty = MyBase.Columns("PostedQty")
            Me.columnUnpostedAmt = MyBase.Columns("UnpostedAmt")
            Me.columnUnpostedQty = MyBase.Columns("UnpostedQty")
            Me.columnFACPostedAmt = MyBase.Columns("FACPostedAmt")
            Me.columnFACPostedQty = MyBase.Columns("FACPostedQty")
            Me.columnFACUnpostedAmt = MyBase.Columns("FACUnpostedAmt")
            Me.columnFACUnpostedQty = MyBase.Columns("FACUnpostedQty")
            Me.columnRevCnt = MyBase.Columns("RevCnt")
            Me.columnRevMask = MyBase.Columns("RevMask")
            Me.columnFirstDocNo = MyBase.Columns("FirstDocNo")
            Me.columnTargetEAC = MyBase.Columns("TargetEAC")
            Me.columnTargetQTY = MyBase.Columns("TargetQTY")
            Me.columnTargetFAC = MyBase.Columns("TargetFAC")
            Me.columnTargetFACQTY = MyBase.Columns("TargetFACQTY")
            Me.columnTargetActual = MyBase.Columns("TargetActual")
            Me.columnTargetActQty = MyBase.Columns("TargetActQty")
            Me.columnTargetOpenCMT = MyBase.Columns("TargetOpenCMT")
            Me.columnTargetCMTQty = MyBase.Columns("TargetCMTQty")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnWBCode = New Global.System.Data.DataColumn("WBCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWBCode)
            Me.columnWBAcct = New Global.System.Data.DataColumn("WBAcct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWBAcct)
            Me.columnPostedAmt = New Global.System.Data.DataColumn("PostedAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostedAmt)
            Me.columnPostedQty = New Global.System.Data.DataColumn("PostedQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostedQty)
            Me.columnUnpostedAmt = New Global.System.Data.DataColumn("UnpostedAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnpostedAmt)
            Me.columnUnpostedQty = New Global.System.Data.DataColumn("UnpostedQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnpostedQty)
            Me.columnFACPostedAmt = New Global.System.Data.DataColumn("FACPostedAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFACPostedAmt)
            Me.columnFACPostedQty = New Global.System.Data.DataColumn("FACPostedQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFACPostedQty)
            Me.columnFACUnpostedAmt = New Global.System.Data.DataColumn("FACUnpostedAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFACUnpostedAmt)
            Me.columnFACUnpostedQty = New Global.System.Data.DataColumn("FACUnpostedQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFACUnpostedQty)
            Me.columnRevCnt = New Global.System.Data.DataColumn("RevCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevCnt)
            Me.columnRevMask = New Global.System.Data.DataColumn("RevMask", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevMask)
            Me.columnFirstDocNo = New Global.System.Data.DataColumn("FirstDocNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstDocNo)
            Me.columnTargetEAC = New Global.System.Data.DataColumn("TargetEAC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetEAC)
            Me.columnTargetQTY = New Global.System.Data.DataColumn("TargetQTY", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetQTY)
            Me.columnTargetFAC = New Global.System.Data.DataColumn("TargetFAC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetFAC)
            Me.columnTargetFACQTY = New Global.System.Data.DataColumn("TargetFACQTY", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetFACQTY)
            Me.columnTargetActual = New Global.System.Data.DataColumn("TargetActual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetActual)
            Me.columnTargetActQty = New Global.System.Data.DataColumn("TargetActQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetActQty)
            Me.columnTargetOpenCMT = New Global.System.Data.DataColumn("TargetOpenCMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetOpenCMT)
            Me.columnTargetCMTQty = New Global.System.Data.DataColumn("TargetCMTQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetCMTQty)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnWBCode, Me.columnWBAcct}, true))
            Me.columnWBCode.AllowDBNull = false
            Me.columnWBCode.ReadOnly = true
            Me.columnWBCode.MaxLength = 32
            Me.columnWBAcct.AllowDBNull = false
            Me.columnWBAcct.ReadOnly = true
            Me.columnWBAcct.MaxLength = 16
            Me.columnPostedAmt.ReadOnly = true
            Me.columnPostedQty.ReadOnly = true
            Me.columnUnpostedAmt.ReadOnly = true
            Me.columnUnpostedQty.ReadOnly = true
            Me.columnFACPostedAmt.ReadOnly = true
            Me.columnFACPostedQty.ReadOnly = true
            Me.columnFACUnpostedAmt.ReadOnly = true
            Me.columnFACUnpostedQty.ReadOnly = true
            Me.columnRevCnt.ReadOnly = true
            Me.columnRevMask.ReadOnly = true
            Me.columnRevMask.Caption = "RevCnt"
            Me.columnFirstDocNo.ReadOnly = true
            Me.columnFirstDocNo.MaxLength = 16
            Me.columnTargetEAC.ReadOnly = true
            Me.columnTargetQTY.ReadOnly = true
            Me.columnTargetFAC.ReadOnly = true
            Me.columnTargetFACQTY.ReadOnly = true
            Me.columnTargetActual.ReadOnly = true
            Me.columnTargetActQty.ReadOnly = true
            Me.columnTargetOpenCMT.ReadOnly = true
            Me.columnTargetCMTQty.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewBudgetChangesSinceSnapshotRow() As BudgetChangesSinceSnapshotRow
            Return CType(Me.NewRow,BudgetChangesSinceSnapshotRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BudgetChangesSinceSnapshotRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BudgetChangesSinceSnapshotRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BudgetChangesSinceSnapshotRowChangedEvent) Is Nothing) Then
                RaiseEvent BudgetChangesSinceSnapshotRowChanged(Me, New BudgetChangesSinceSnapshotRowChangeEvent(CType(e.Row,BudgetChangesSinceSnapshotRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BudgetChangesSinceSnapshotRowChangingEvent) Is Nothing) Then
                RaiseEvent BudgetChangesSinceSnapshotRowChanging(Me, New BudgetChangesSinceSnapshotRowChangeEvent(CType(e.Row,BudgetChangesSinceSnapshotRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BudgetChangesSinceSnapshotRowDeletedEvent) Is Nothing) Then
                RaiseEvent BudgetChangesSinceSnapshotRowDeleted(Me, New BudgetChangesSinceSnapshotRowChangeEvent(CType(e.Row,BudgetChangesSinceSnapshotRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BudgetChangesSinceSnapshotRowDeletingEvent) Is Nothing) Then
                RaiseEvent BudgetChangesSinceSnapshotRowDeleting(Me, New BudgetChangesSinceSnapshotRowChangeEvent(CType(e.Row,BudgetChangesSinceSnapshotRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveBudgetChangesSinceSnapshotRow(ByVal row As BudgetChangesSinceSnapshotRow)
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
            attribute2.FixedValue = "BudgetChangesSinceSnapshotDataTable"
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
    Partial Public Class FileAccessInfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnFileName As Global.System.Data.DataColumn
        
        Private columnRevID As Global.System.Data.DataColumn
        
        Private columnAccessed As Global.System.Data.DataColumn
        
        Private columnAccessType As Global.System.Data.DataColumn
        
        Private columnWithDocument As Global.System.Data.DataColumn
        
        Private columnAccessInfo As Global.System.Data.DataColumn
        
        Private columnUsedCache As Global.System.Data.DataColumn
        
        Private columnUserKey As Global.System.Data.DataColumn
        
        Private columnDocKey As Global.System.Data.DataColumn
        
        Private columnDocMasterKey As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FileAccessInfo"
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
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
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
        Public ReadOnly Property RevIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRevID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccessedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccessTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WithDocumentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWithDocument
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AccessInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UsedCacheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsedCache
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
        Public ReadOnly Property DocKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocKey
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FileAccessInfoRow
            Get
                Return CType(Me.Rows(index),FileAccessInfoRow)
            End Get
        End Property
        
    End Class
    
End Class
