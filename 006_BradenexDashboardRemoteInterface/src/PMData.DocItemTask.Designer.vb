Option Strict Off
Option Explicit On

Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocItemTaskDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StoredAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoredAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WorkAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RetentionAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetentionAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SMRetentionAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMRetentionAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SOVWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSOVWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SOVMaterialsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSOVMaterials
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MarkupRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarkupRate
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
        Public ReadOnly Property MarkupControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarkupControl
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
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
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
        Public ReadOnly Property CreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LinkedEstimateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkedEstimate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LinkedQuoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkedQuote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LinkedExpenseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkedExpense
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LinkedLinesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkedLines
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LinkedContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkedContact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LinkedRFQSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkedRFQSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LinkedStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkedStatus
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DocItemTaskRow
            Get
                Return CType(Me.Rows(index),DocItemTaskRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDocItemTaskRow(ByVal row As DocItemTaskRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDocItemTaskRow( _
                    ByVal ItemTaskKey As System.Guid,  _
                    ByVal parentDocItemRowByItemTasks As DocItemRow,  _
                    ByVal LinkedLineKey As System.Guid,  _
                    ByVal LinkedRFQKey As System.Guid,  _
                    ByVal LinkedCCCKey As System.Guid,  _
                    ByVal ProjEntity As String,  _
                    ByVal AccountCategory As String,  _
                    ByVal Subcontract As String,  _
                    ByVal SubChangeOrder As String,  _
                    ByVal CostType As String,  _
                    ByVal GLAcct As String,  _
                    ByVal GLSub As String,  _
                    ByVal LaborClass As String,  _
                    ByVal UOM As String,  _
                    ByVal RetentionMethod As String,  _
                    ByVal Vendor As String,  _
                    ByVal ProjectReference As String,  _
                    ByVal ItemPercent As Short,  _
                    ByVal Quantity As Decimal,  _
                    ByVal RevenueAmount As Decimal,  _
                    ByVal Rate As Decimal,  _
                    ByVal ExpenseAmount As Decimal,  _
                    ByVal StoredAmount As Decimal,  _
                    ByVal WorkAmount As Decimal,  _
                    ByVal RetentionAmount As Decimal,  _
                    ByVal SMRetentionAmount As Decimal,  _
                    ByVal SOVWork As Decimal,  _
                    ByVal SOVMaterials As Decimal,  _
                    ByVal MarkupRate As Decimal,  _
                    ByVal csAmount As Decimal,  _
                    ByVal csValue As Decimal,  _
                    ByVal csQty As Decimal,  _
                    ByVal csNumber As Integer,  _
                    ByVal MarkupControl As Boolean,  _
                    ByVal csCheck As Boolean,  _
                    ByVal csFlag As Boolean,  _
                    ByVal Note As String,  _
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
                    ByVal Created As Date,  _
                    ByVal LinkedEstimate As Decimal,  _
                    ByVal LinkedQuote As Decimal,  _
                    ByVal LinkedExpense As Decimal,  _
                    ByVal LinkedLines As Integer,  _
                    ByVal LinkedContact As System.Guid,  _
                    ByVal LinkedRFQSC As String,  _
                    ByVal LinkedStatus As String,  _
                    ByVal UpdateTS() As Byte) As DocItemTaskRow
            Dim rowDocItemTaskRow As DocItemTaskRow = CType(Me.NewRow,DocItemTaskRow)
            Dim columnValuesArray() As Object = New Object() {ItemTaskKey, Nothing, LinkedLineKey, LinkedRFQKey, LinkedCCCKey, ProjEntity, AccountCategory, Subcontract, SubChangeOrder, CostType, GLAcct, GLSub, LaborClass, UOM, RetentionMethod, Vendor, ProjectReference, ItemPercent, Quantity, RevenueAmount, Rate, ExpenseAmount, StoredAmount, WorkAmount, RetentionAmount, SMRetentionAmount, SOVWork, SOVMaterials, MarkupRate, csAmount, csValue, csQty, csNumber, MarkupControl, csCheck, csFlag, Note, csNote, csCode, csString016, csString030, csString040, csString050, csString060, csString080, csString100, csString120, csString240, csContactKey, csKey, csDate, csWhen, Created, LinkedEstimate, LinkedQuote, LinkedExpense, LinkedLines, LinkedContact, LinkedRFQSC, LinkedStatus, UpdateTS}
            If (Not (parentDocItemRowByItemTasks) Is Nothing) Then
                columnValuesArray(1) = parentDocItemRowByItemTasks(0)
            End If
            rowDocItemTaskRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocItemTaskRow)
            Return rowDocItemTaskRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByItemTaskKey(ByVal ItemTaskKey As System.Guid) As DocItemTaskRow
            Return CType(Me.Rows.Find(New Object() {ItemTaskKey}),DocItemTaskRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocItemTaskDataTable = CType(MyBase.Clone,DocItemTaskDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocItemTaskDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnItemTaskKey = MyBase.Columns("ItemTaskKey")
            Me.columnDocItemKey = MyBase.Columns("DocItemKey")
            Me.columnLinkedLineKey = MyBase.Columns("LinkedLineKey")
            Me.columnLinkedRFQKey = MyBase.Columns("LinkedRFQKey")
            Me.columnLinkedCCCKey = MyBase.Columns("LinkedCCCKey")
            Me.columnProjEntity = MyBase.Columns("ProjEntity")
            Me.columnAccountCategory = MyBase.Columns("AccountCategory")
            Me.columnSubcontract = MyBase.Columns("Subcontract")
            Me.columnSubChangeOrder = MyBase.Columns("SubChangeOrder")
            Me.columnCostType = MyBase.Columns("CostType")
            Me.columnGLAcct = MyBase.Columns("GLAcct")
            Me.columnGLSub = MyBase.Columns("GLSub")
            Me.columnLaborClass = MyBase.Columns("LaborClass")
            Me.columnUOM = MyBase.Columns("UOM")
            Me.columnRetentionMethod = MyBase.Columns("RetentionMethod")
            Me.columnVendor = MyBase.Columns("Vendor")
            Me.columnProjectReference = MyBase.Columns("ProjectReference")
            Me.columnItemPercent = MyBase.Columns("ItemPercent")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnRevenueAmount = MyBase.Columns("RevenueAmount")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnExpenseAmount = MyBase.Columns("ExpenseAmount")
            Me.columnStoredAmount = MyBase.Columns("StoredAmount")
            Me.columnWorkAmount = MyBase.Columns("WorkAmount")
            Me.columnRetentionAmount = MyBase.Columns("RetentionAmount")
            Me.columnSMRetentionAmount = MyBase.Columns("SMRetentionAmount")
            Me.columnSOVWork = MyBase.Columns("SOVWork")
            Me.columnSOVMaterials = MyBase.Columns("SOVMaterials")
            Me.columnMarkupRate = MyBase.Columns("MarkupRate")
            Me.columncsAmount = MyBase.Columns("csAmount")
            Me.columncsValue = MyBase.Columns("csValue")
            Me.columncsQty = MyBase.Columns("csQty")
            Me.columncsNumber = MyBase.Columns("csNumber")
            Me.columnMarkupControl = MyBase.Columns("MarkupControl")
            Me.columncsCheck = MyBase.Columns("csCheck")
            Me.columncsFlag = MyBase.Columns("csFlag")
            Me.columnNote = MyBase.Columns("Note")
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
            Me.columnCreated = MyBase.Columns("Created")
            Me.columnLinkedEstimate = MyBase.Columns("LinkedEstimate")
            Me.columnLinkedQuote = MyBase.Columns("LinkedQuote")
            Me.columnLinkedExpense = MyBase.Columns("LinkedExpense")
            Me.columnLinkedLines = MyBase.Columns("LinkedLines")
            Me.columnLinkedContact = MyBase.Columns("LinkedContact")
            Me.columnLinkedRFQSC = MyBase.Columns("LinkedRFQSC")
            Me.columnLinkedStatus = MyBase.Columns("LinkedStatus")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
        End Sub
        
    End Class
    
End Class
