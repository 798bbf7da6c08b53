Option Strict Off
Option Explicit On

Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SubcontractDetailsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApprovedRetentionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApprovedRetention
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApprovedAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApprovedAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubcontractAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubcontractAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubcontractDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubcontractDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VendorTINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorTIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Is1099Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIs1099
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VendorLicensesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorLicenses
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VendorUserKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorUserKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubcontractDocKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubcontractDocKey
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SubcontractDetailsRow
            Get
                Return CType(Me.Rows(index),SubcontractDetailsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SubcontractDetailsRowChanging As SubcontractDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SubcontractDetailsRowChanged As SubcontractDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SubcontractDetailsRowDeleting As SubcontractDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SubcontractDetailsRowDeleted As SubcontractDetailsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSubcontractDetailsRow(ByVal row As SubcontractDetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSubcontractDetailsRow( _
                    ByVal Subcontract As String,  _
                    ByVal subcontract_desc As String,  _
                    ByVal Subcontractor As String,  _
                    ByVal SubcontractPayStatus As String,  _
                    ByVal SubcontractTerms As String,  _
                    ByVal VendId As String,  _
                    ByVal Subtype As String,  _
                    ByVal ContractType As String,  _
                    ByVal ApprovedRetention As Decimal,  _
                    ByVal ApprovedAmount As Decimal,  _
                    ByVal SubcontractAmount As Double,  _
                    ByVal SubcontractDate As Date,  _
                    ByVal VendorTIN As String,  _
                    ByVal Is1099 As Boolean,  _
                    ByVal VendorLicenses As String,  _
                    ByVal VendorUserKey As System.Guid,  _
                    ByVal SubcontractDocKey As System.Guid) As SubcontractDetailsRow
            Dim rowSubcontractDetailsRow As SubcontractDetailsRow = CType(Me.NewRow,SubcontractDetailsRow)
            Dim columnValuesArray() As Object = New Object() {Subcontract, subcontract_desc, Subcontractor, SubcontractPayStatus, SubcontractTerms, VendId, Subtype, ContractType, ApprovedRetention, ApprovedAmount, SubcontractAmount, SubcontractDate, VendorTIN, Is1099, VendorLicenses, VendorUserKey, SubcontractDocKey}
            rowSubcontractDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSubcontractDetailsRow)
            Return rowSubcontractDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SubcontractDetailsDataTable = CType(MyBase.Clone,SubcontractDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SubcontractDetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSubcontract = MyBase.Columns("Subcontract")
            Me.columnsubcontract_desc = MyBase.Columns("subcontract_desc")
            Me.columnSubcontractor = MyBase.Columns("Subcontractor")
            Me.columnSubcontractPayStatus = MyBase.Columns("SubcontractPayStatus")
            Me.columnSubcontractTerms = MyBase.Columns("SubcontractTerms")
            Me.columnVendId = MyBase.Columns("VendId")
            Me.columnSubtype = MyBase.Columns("Subtype")
            Me.columnContractType = MyBase.Columns("ContractType")
            Me.columnApprovedRetention = MyBase.Columns("ApprovedRetention")
            Me.columnApprovedAmount = MyBase.Columns("ApprovedAmount")
            Me.columnSubcontractAmount = MyBase.Columns("SubcontractAmount")
            Me.columnSubcontractDate = MyBase.Columns("SubcontractDate")
            Me.columnVendorTIN = MyBase.Columns("VendorTIN")
            Me.columnIs1099 = MyBase.Columns("Is1099")
            Me.columnVendorLicenses = MyBase.Columns("VendorLicenses")
            Me.columnVendorUserKey = MyBase.Columns("VendorUserKey")
            Me.columnSubcontractDocKey = MyBase.Columns("SubcontractDocKey")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSubcontract = New Global.System.Data.DataColumn("Subcontract", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubcontract)
            Me.columnsubcontract_desc = New Global.System.Data.DataColumn("subcontract_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsubcontract_desc)
            Me.columnSubcontractor = New Global.System.Data.DataColumn("Subcontractor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubcontractor)
            Me.columnSubcontractPayStatus = New Global.System.Data.DataColumn("SubcontractPayStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubcontractPayStatus)
            Me.columnSubcontractTerms = New Global.System.Data.DataColumn("SubcontractTerms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubcontractTerms)
            Me.columnVendId = New Global.System.Data.DataColumn("VendId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendId)
            Me.columnSubtype = New Global.System.Data.DataColumn("Subtype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubtype)
            Me.columnContractType = New Global.System.Data.DataColumn("ContractType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractType)
            Me.columnApprovedRetention = New Global.System.Data.DataColumn("ApprovedRetention", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovedRetention)
            Me.columnApprovedAmount = New Global.System.Data.DataColumn("ApprovedAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovedAmount)
            Me.columnSubcontractAmount = New Global.System.Data.DataColumn("SubcontractAmount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubcontractAmount)
            Me.columnSubcontractDate = New Global.System.Data.DataColumn("SubcontractDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubcontractDate)
            Me.columnVendorTIN = New Global.System.Data.DataColumn("VendorTIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorTIN)
            Me.columnIs1099 = New Global.System.Data.DataColumn("Is1099", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs1099)
            Me.columnVendorLicenses = New Global.System.Data.DataColumn("VendorLicenses", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorLicenses)
            Me.columnVendorUserKey = New Global.System.Data.DataColumn("VendorUserKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorUserKey)
            Me.columnSubcontractDocKey = New Global.System.Data.DataColumn("SubcontractDocKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubcontractDocKey)
            Me.columnSubcontract.AllowDBNull = false
            Me.columnsubcontract_desc.AllowDBNull = false
            Me.columnSubcontractor.ReadOnly = true
            Me.columnSubcontractPayStatus.ReadOnly = true
            Me.columnSubcontractTerms.ReadOnly = true
            Me.columnVendId.AllowDBNull = false
            Me.columnSubtype.AllowDBNull = false
            Me.columnSubtype.ReadOnly = true
            Me.columnContractType.AllowDBNull = false
            Me.columnContractType.ReadOnly = true
            Me.columnSubcontractDate.ReadOnly = true
            Me.columnVendorTIN.AllowDBNull = false
            Me.columnVendorTIN.ReadOnly = true
            Me.columnIs1099.AllowDBNull = false
            Me.columnIs1099.ReadOnly = true
            Me.columnVendorLicenses.ReadOnly = true
            Me.columnSubcontractDocKey.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSubcontractDetailsRow() As SubcontractDetailsRow
            Return CType(Me.NewRow,SubcontractDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SubcontractDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SubcontractDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SubcontractDetailsRowChangedEvent) Is Nothing) Then
                RaiseEvent SubcontractDetailsRowChanged(Me, New SubcontractDetailsRowChangeEvent(CType(e.Row,SubcontractDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SubcontractDetailsRowChangingEvent) Is Nothing) Then
                RaiseEvent SubcontractDetailsRowChanging(Me, New SubcontractDetailsRowChangeEvent(CType(e.Row,SubcontractDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SubcontractDetailsRowDeletedEvent) Is Nothing) Then
                RaiseEvent SubcontractDetailsRowDeleted(Me, New SubcontractDetailsRowChangeEvent(CType(e.Row,SubcontractDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SubcontractDetailsRowDeletingEvent) Is Nothing) Then
                RaiseEvent SubcontractDetailsRowDeleting(Me, New SubcontractDetailsRowChangeEvent(CType(e.Row,SubcontractDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSubcontractDetailsRow(ByVal row As SubcontractDetailsRow)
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
            attribute2.FixedValue = "SubcontractDetailsDataTable"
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
    Partial Public Class SPRLineDetailsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnProject As Global.System.Data.DataColumn
        
        Private columnSubcontract As Global.System.Data.DataColumn
        
        Private columnItemNumber As Global.System.Data.DataColumn
        
        Private columnSCDocItemKey As Global.System.Data.DataColumn
        
        Private columnApprovedQuantity As Global.System.Data.DataColumn
        
        Private columnApprovedRetention As Global.System.Data.DataColumn
        
        Private columnApprovedAmount As Global.System.Data.DataColumn
        
        Private columnApprovedExpense As Global.System.Data.DataColumn
        
        Private columnPendingChangeUnits As Global.System.Data.DataColumn
        
        Private columnPendingChangeRetention As Global.System.Data.DataColumn
        
        Private columnPendingChangeAmount As Global.System.Data.DataColumn
        
        Private columnPendingChangeExpense As Global.System.Data.DataColumn
        
        Private columnVoucheredUnits As Global.System.Data.DataColumn
        
        Private columnVoucheredAmount As Global.System.Data.DataColumn
        
        Private columnVoucheredSMAmount As Global.System.Data.DataColumn
        
        Private columnVoucheredRetention As Global.System.Data.DataColumn
        
        Private columnVoucheredSMRetention As Global.System.Data.DataColumn
        
        Private columnPRInProgressQuantity As Global.System.Data.DataColumn
        
        Private columnPRInProgressRetention As Global.System.Data.DataColumn
        
        Private columnPRInProgressAmount As Global.System.Data.DataColumn
        
        Private columnReceivedUnits As Global.System.Data.DataColumn
        
        Private columnReceiptInProgressUnits As Global.System.Data.DataColumn
        
        Private columnContractAmount As Global.System.Data.DataColumn
        
        Private columnContractUnits As Global.System.Data.DataColumn
        
        Private columnTotalPercentRequest As Global.System.Data.DataColumn
        
        Private columnTotalUnitsCompleted As Global.System.Data.DataColumn
        
        Private columnTotalAmountCompleted As Global.System.Data.DataColumn
        
        Private columnTotalPriorAmount As Global.System.Data.DataColumn
        
        Private columnProjEntity As Global.System.Data.DataColumn
        
        Private columnGLAcct As Global.System.Data.DataColumn
        
        Private columnGLSub As Global.System.Data.DataColumn
        
        Private columnLaborClass As Global.System.Data.DataColumn
        
        Private columnAccountCategory As Global.System.Data.DataColumn
        
        Private columnRetentionMethod As Global.System.Data.DataColumn
        
        Private columnItemPercent As Global.System.Data.DataColumn
        
        Private columnRate As Global.System.Data.DataColumn
        
        Private columnLineDesc As Global.System.Data.DataColumn
        
        Private columnCap As Global.System.Data.DataColumn
        
        Private columnUOM As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SPRLineDetails"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "SPRLineDetails"
            Me.BeginInit
            Me.InitClass
            If initExpressions Then
                Me.InitExpressions
            End If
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
        Public ReadOnly Property ProjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubcontractColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubcontract
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNumber
            End Get
        End Property
        
    End Class
    
End Class
