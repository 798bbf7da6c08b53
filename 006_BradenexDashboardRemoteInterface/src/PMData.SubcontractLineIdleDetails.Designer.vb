Option Strict Off
Option Explicit On

Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SubcontractLineIdleDetailsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LineDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOM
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SubcontractLineIdleDetailsRow
            Get
                Return CType(Me.Rows(index),SubcontractLineIdleDetailsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SubcontractLineIdleDetailsRowChanging As SubcontractLineIdleDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SubcontractLineIdleDetailsRowChanged As SubcontractLineIdleDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SubcontractLineIdleDetailsRowDeleting As SubcontractLineIdleDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SubcontractLineIdleDetailsRowDeleted As SubcontractLineIdleDetailsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSubcontractLineIdleDetailsRow(ByVal row As SubcontractLineIdleDetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSubcontractLineIdleDetailsRow( _
                    ByVal Project As String,  _
                    ByVal Subcontract As String,  _
                    ByVal ItemNumber As String,  _
                    ByVal SCDocItemKey As Global.System.Guid,  _
                    ByVal ApprovedQuantity As Decimal,  _
                    ByVal ApprovedRetention As Decimal,  _
                    ByVal ApprovedAmount As Decimal,  _
                    ByVal ApprovedExpense As Decimal,  _
                    ByVal PendingChangeUnits As Decimal,  _
                    ByVal PendingChangeRetention As Decimal,  _
                    ByVal PendingChangeAmount As Decimal,  _
                    ByVal PendingChangeExpense As Decimal,  _
                    ByVal VoucheredUnits As Decimal,  _
                    ByVal VoucheredAmount As Decimal,  _
                    ByVal VoucheredSMAmount As Decimal,  _
                    ByVal VoucheredRetention As Decimal,  _
                    ByVal VoucheredSMRetention As Decimal,  _
                    ByVal PRInProgressQuantity As Decimal,  _
                    ByVal PRInProgressRetention As Decimal,  _
                    ByVal PRInProgressAmount As Decimal,  _
                    ByVal ReceivedUnits As Decimal,  _
                    ByVal ReceiptInProgressUnits As Decimal,  _
                    ByVal ContractAmount As Decimal,  _
                    ByVal ContractUnits As Double,  _
                    ByVal TotalPercentRequest As Decimal,  _
                    ByVal TotalUnitsCompleted As Decimal,  _
                    ByVal TotalAmountCompleted As Decimal,  _
                    ByVal TotalPriorAmount As Decimal,  _
                    ByVal ProjEntity As String,  _
                    ByVal GLAcct As String,  _
                    ByVal GLSub As String,  _
                    ByVal LaborClass As String,  _
                    ByVal AccountCategory As String,  _
                    ByVal RetentionMethod As String,  _
                    ByVal ItemPercent As Short,  _
                    ByVal Rate As Decimal,  _
                    ByVal LineDesc As String,  _
                    ByVal Cap As Boolean,  _
                    ByVal UOM As String) As SubcontractLineIdleDetailsRow
            Dim rowSubcontractLineIdleDetailsRow As SubcontractLineIdleDetailsRow = CType(Me.NewRow,SubcontractLineIdleDetailsRow)
            Dim columnValuesArray() As Object = New Object() {Project, Subcontract, ItemNumber, SCDocItemKey, ApprovedQuantity, ApprovedRetention, ApprovedAmount, ApprovedExpense, PendingChangeUnits, PendingChangeRetention, PendingChangeAmount, PendingChangeExpense, VoucheredUnits, VoucheredAmount, VoucheredSMAmount, VoucheredRetention, VoucheredSMRetention, PRInProgressQuantity, PRInProgressRetention, PRInProgressAmount, ReceivedUnits, ReceiptInProgressUnits, ContractAmount, ContractUnits, TotalPercentRequest, TotalUnitsCompleted, TotalAmountCompleted, TotalPriorAmount, ProjEntity, GLAcct, GLSub, LaborClass, AccountCategory, RetentionMethod, ItemPercent, Rate, LineDesc, Cap, UOM}
            rowSubcontractLineIdleDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSubcontractLineIdleDetailsRow)
            Return rowSubcontractLineIdleDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSubcontractLineIdleDetailsRow( _
                    ByVal Project As String,  _
                    ByVal Subcontract As String,  _
                    ByVal ItemNumber As String,  _
                    ByVal SCDocItemKey As Global.System.Guid,  _
                    ByVal ApprovedQuantity As Decimal,  _
                    ByVal ApprovedRetention As Decimal,  _
                    ByVal ApprovedAmount As Decimal,  _
                    ByVal ApprovedExpense As Decimal,  _
                    ByVal PendingChangeUnits As Decimal,  _
                    ByVal PendingChangeRetention As Decimal,  _
                    ByVal PendingChangeAmount As Decimal,  _
                    ByVal PendingChangeExpense As Decimal,  _
                    ByVal VoucheredUnits As Decimal,  _
                    ByVal VoucheredAmount As Decimal,  _
                    ByVal VoucheredSMAmount As Decimal,  _
                    ByVal VoucheredRetention As Decimal,  _
                    ByVal VoucheredSMRetention As Decimal,  _
                    ByVal PRInProgressQuantity As Decimal,  _
                    ByVal PRInProgressRetention As Decimal,  _
                    ByVal PRInProgressAmount As Decimal,  _
                    ByVal ReceivedUnits As Decimal,  _
                    ByVal ReceiptInProgressUnits As Decimal,  _
                    ByVal ContractAmount As Decimal,  _
                    ByVal ContractUnits As Double,  _
                    ByVal TotalPercentRequest As Decimal,  _
                    ByVal TotalUnitsCompleted As Decimal,  _
                    ByVal TotalAmountCompleted As Decimal,  _
                    ByVal ProjEntity As String,  _
                    ByVal GLAcct As String,  _
                    ByVal GLSub As String,  _
                    ByVal LaborClass As String,  _
                    ByVal AccountCategory As String,  _
                    ByVal RetentionMethod As String,  _
                    ByVal ItemPercent As Short,  _
                    ByVal Rate As Decimal,  _
                    ByVal LineDesc As String,  _
                    ByVal Cap As Boolean,  _
                    ByVal UOM As String) As SubcontractLineIdleDetailsRow
            Dim rowSubcontractLineIdleDetailsRow As SubcontractLineIdleDetailsRow = CType(Me.NewRow,SubcontractLineIdleDetailsRow)
            Dim columnValuesArray() As Object = New Object() {Project, Subcontract, ItemNumber, SCDocItemKey, ApprovedQuantity, ApprovedRetention, ApprovedAmount, ApprovedExpense, PendingChangeUnits, PendingChangeRetention, PendingChangeAmount, PendingChangeExpense, VoucheredUnits, VoucheredAmount, VoucheredSMAmount, VoucheredRetention, VoucheredSMRetention, PRInProgressQuantity, PRInProgressRetention, PRInProgressAmount, ReceivedUnits, ReceiptInProgressUnits, ContractAmount, ContractUnits, TotalPercentRequest, TotalUnitsCompleted, TotalAmountCompleted, Nothing, ProjEntity, GLAcct, GLSub, LaborClass, AccountCategory, RetentionMethod, ItemPercent, Rate, LineDesc, Cap, UOM}
            rowSubcontractLineIdleDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSubcontractLineIdleDetailsRow)
            Return rowSubcontractLineIdleDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByItemNumber(ByVal ItemNumber As String) As SubcontractLineIdleDetailsRow
            Return CType(Me.Rows.Find(New Object() {ItemNumber}),SubcontractLineIdleDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SubcontractLineIdleDetailsDataTable = CType(MyBase.Clone,SubcontractLineIdleDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SubcontractLineIdleDetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnProject = MyBase.Columns("Project")
            Me.columnSubcontract = MyBase.Columns("Subcontract")
            Me.columnItemNumber = MyBase.Columns("ItemNumber")
            Me.columnSCDocItemKey = MyBase.Columns("SCDocItemKey")
            Me.columnApprovedQuantity = MyBase.Columns("ApprovedQuantity")
            Me.columnApprovedRetention = MyBase.Columns("ApprovedRetention")
            Me.columnApprovedAmount = MyBase.Columns("ApprovedAmount")
            Me.columnApprovedExpense = MyBase.Columns("ApprovedExpense")
            Me.columnPendingChangeUnits = MyBase.Columns("PendingChangeUnits")
            Me.columnPendingChangeRetention = MyBase.Columns("PendingChangeRetention")
            Me.columnPendingChangeAmount = MyBase.Columns("PendingChangeAmount")
            Me.columnPendingChangeExpense = MyBase.Columns("PendingChangeExpense")
            Me.columnVoucheredUnits = MyBase.Columns("VoucheredUnits")
            Me.columnVoucheredAmount = MyBase.Columns("VoucheredAmount")
            Me.columnVoucheredSMAmount = MyBase.Columns("VoucheredSMAmount")
            Me.columnVoucheredRetention = MyBase.Columns("VoucheredRetention")
            Me.columnVoucheredSMRetention = MyBase.Columns("VoucheredSMRetention")
            Me.columnPRInProgressQuantity = MyBase.Columns("PRInProgressQuantity")
            Me.columnPRInProgressRetention = MyBase.Columns("PRInProgressRetention")
            Me.columnPRInProgressAmount = MyBase.Columns("PRInProgressAmount")
            Me.columnReceivedUnits = MyBase.Columns("ReceivedUnits")
            Me.columnReceiptInProgressUnits = MyBase.Columns("ReceiptInProgressUnits")
            Me.columnContractAmount = MyBase.Columns("ContractAmount")
            Me.columnContractUnits = MyBase.Columns("ContractUnits")
            Me.columnTotalPercentRequest = MyBase.Columns("TotalPercentRequest")
            Me.columnTotalUnitsCompleted = MyBase.Columns("TotalUnitsCompleted")
            Me.columnTotalAmountCompleted = MyBase.Columns("TotalAmountCompleted")
            Me.columnTotalPriorAmount = MyBase.Columns("TotalPriorAmount")
            Me.columnProjEntity = MyBase.Columns("ProjEntity")
            Me.columnGLAcct = MyBase.Columns("GLAcct")
            Me.columnGLSub = MyBase.Columns("GLSub")
            Me.columnLaborClass = MyBase.Columns("LaborClass")
            Me.columnAccountCategory = MyBase.Columns("AccountCategory")
            Me.columnRetentionMethod = MyBase.Columns("RetentionMethod")
            Me.columnItemPercent = MyBase.Columns("ItemPercent")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnLineDesc = MyBase.Columns("LineDesc")
            Me.columnCap = MyBase.Columns("Cap")
            Me.columnUOM = MyBase.Columns("UOM")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnProject = New Global.System.Data.DataColumn("Project", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProject)
            Me.columnSubcontract = New Global.System.Data.DataColumn("Subcontract", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubcontract)
            Me.columnItemNumber = New Global.System.Data.DataColumn("ItemNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNumber)
            Me.columnSCDocItemKey = New Global.System.Data.DataColumn("SCDocItemKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCDocItemKey)
            Me.columnApprovedQuantity = New Global.System.Data.DataColumn("ApprovedQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovedQuantity)
            Me.columnApprovedRetention = New Global.System.Data.DataColumn("ApprovedRetention", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovedRetention)
            Me.columnApprovedAmount = New Global.System.Data.DataColumn("ApprovedAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovedAmount)
            Me.columnApprovedExpense = New Global.System.Data.DataColumn("ApprovedExpense", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovedExpense)
            Me.columnPendingChangeUnits = New Global.System.Data.DataColumn("PendingChangeUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPendingChangeUnits)
            Me.columnPendingChangeRetention = New Global.System.Data.DataColumn("PendingChangeRetention", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPendingChangeRetention)
            Me.columnPendingChangeAmount = New Global.System.Data.DataColumn("PendingChangeAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPendingChangeAmount)
            Me.columnPendingChangeExpense = New Global.System.Data.DataColumn("PendingChangeExpense", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPendingChangeExpense)
            Me.columnVoucheredUnits = New Global.System.Data.DataColumn("VoucheredUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucheredUnits)
            Me.columnVoucheredAmount = New Global.System.Data.DataColumn("VoucheredAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucheredAmount)
            Me.columnVoucheredSMAmount = New Global.System.Data.DataColumn("VoucheredSMAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucheredSMAmount)
            Me.columnVoucheredRetention = New Global.System.Data.DataColumn("VoucheredRetention", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucheredRetention)
            Me.columnVoucheredSMRetention = New Global.System.Data.DataColumn("VoucheredSMRetention", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucheredSMRetention)
            Me.columnPRInProgressQuantity = New Global.System.Data.DataColumn("PRInProgressQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRInProgressQuantity)
            Me.columnPRInProgressRetention = New Global.System.Data.DataColumn("PRInProgressRetention", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRInProgressRetention)
            Me.columnPRInProgressAmount = New Global.System.Data.DataColumn("PRInProgressAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRInProgressAmount)
            Me.columnReceivedUnits = New Global.System.Data.DataColumn("ReceivedUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivedUnits)
            Me.columnReceiptInProgressUnits = New Global.System.Data.DataColumn("ReceiptInProgressUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceiptInProgressUnits)
            Me.columnContractAmount = New Global.System.Data.DataColumn("ContractAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractAmount)
            Me.columnContractUnits = New Global.System.Data.DataColumn("ContractUnits", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractUnits)
            Me.columnTotalPercentRequest = New Global.System.Data.DataColumn("TotalPercentRequest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPercentRequest)
            Me.columnTotalUnitsCompleted = New Global.System.Data.DataColumn("TotalUnitsCompleted", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalUnitsCompleted)
            Me.columnTotalAmountCompleted = New Global.System.Data.DataColumn("TotalAmountCompleted", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAmountCompleted)
            Me.columnTotalPriorAmount = New Global.System.Data.DataColumn("TotalPriorAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPriorAmount)
            Me.columnProjEntity = New Global.System.Data.DataColumn("ProjEntity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjEntity)
            Me.columnGLAcct = New Global.System.Data.DataColumn("GLAcct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLAcct)
            Me.columnGLSub = New Global.System.Data.DataColumn("GLSub", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLSub)
            Me.columnLaborClass = New Global.System.Data.DataColumn("LaborClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaborClass)
            Me.columnAccountCategory = New Global.System.Data.DataColumn("AccountCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountCategory)
            Me.columnRetentionMethod = New Global.System.Data.DataColumn("RetentionMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetentionMethod)
            Me.columnItemPercent = New Global.System.Data.DataColumn("ItemPercent", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemPercent)
            Me.columnRate = New Global.System.Data.DataColumn("Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnLineDesc = New Global.System.Data.DataColumn("LineDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineDesc)
            Me.columnCap = New Global.System.Data.DataColumn("Cap", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCap)
            Me.columnUOM = New Global.System.Data.DataColumn("UOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PMDataKey68", New Global.System.Data.DataColumn() {Me.columnItemNumber}, true))
            Me.columnProject.AllowDBNull = false
            Me.columnItemNumber.AllowDBNull = false
            Me.columnItemNumber.Unique = true
            Me.columnSCDocItemKey.AllowDBNull = false
            Me.columnVoucheredSMAmount.Caption = "VoucheredAmount"
            Me.columnVoucheredSMRetention.Caption = "VoucheredRetention"
            Me.columnReceivedUnits.Caption = "VoucheredUnits"
            Me.columnReceiptInProgressUnits.Caption = "VoucheredUnits"
            Me.columnTotalPriorAmount.ReadOnly = true
            Me.columnCap.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSubcontractLineIdleDetailsRow() As SubcontractLineIdleDetailsRow
            Return CType(Me.NewRow,SubcontractLineIdleDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SubcontractLineIdleDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SubcontractLineIdleDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitExpressions()
            Me.TotalPriorAmountColumn.Expression = "VoucheredAmount+PRInProgressAmount"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SubcontractLineIdleDetailsRowChangedEvent) Is Nothing) Then
                RaiseEvent SubcontractLineIdleDetailsRowChanged(Me, New SubcontractLineIdleDetailsRowChangeEvent(CType(e.Row,SubcontractLineIdleDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SubcontractLineIdleDetailsRowChangingEvent) Is Nothing) Then
                RaiseEvent SubcontractLineIdleDetailsRowChanging(Me, New SubcontractLineIdleDetailsRowChangeEvent(CType(e.Row,SubcontractLineIdleDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SubcontractLineIdleDetailsRowDeletedEvent) Is Nothing) Then
                RaiseEvent SubcontractLineIdleDetailsRowDeleted(Me, New SubcontractLineIdleDetailsRowChangeEvent(CType(e.Row,SubcontractLineIdleDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SubcontractLineIdleDetailsRowDeletingEvent) Is Nothing) Then
                RaiseEvent SubcontractLineIdleDetailsRowDeleting(Me, New SubcontractLineIdleDetailsRowChangeEvent(CType(e.Row,SubcontractLineIdleDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSubcontractLineIdleDetailsRow(ByVal row As SubcontractLineIdleDetailsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
