Option Strict Off
Option Explicit On

Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectKPIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnProject As Global.System.Data.DataColumn
        
        Private columnApprovedCO As Global.System.Data.DataColumn
        
        Private columnCommittedCO As Global.System.Data.DataColumn
        
        Private columnPendingCO As Global.System.Data.DataColumn
        
        Private columnActual_amt As Global.System.Data.DataColumn
        
        Private columnCommitted_amt As Global.System.Data.DataColumn
        
        Private columnCurrentContract As Global.System.Data.DataColumn
        
        Private columnCurrentBudget As Global.System.Data.DataColumn
        
        Private columnCurrentForecast As Global.System.Data.DataColumn
        
        Private columnOriginalBudget As Global.System.Data.DataColumn
        
        Private columnOriginalSC As Global.System.Data.DataColumn
        
        Private columnApprovedSC As Global.System.Data.DataColumn
        
        Private columnPendingSC As Global.System.Data.DataColumn
        
        Private columnSCPayReqRetention As Global.System.Data.DataColumn
        
        Private columnSCPayReqTotal As Global.System.Data.DataColumn
        
        Private columnSCPayReqPaid As Global.System.Data.DataColumn
        
        Private columnChargesToDate As Global.System.Data.DataColumn
        
        Private columnSCPPRRetention As Global.System.Data.DataColumn
        
        Private columnSCPPRTotal As Global.System.Data.DataColumn
        
        Private columnSCRemainingPay As Global.System.Data.DataColumn
        
        Private columnTotalAR As Global.System.Data.DataColumn
        
        Private columnAR30 As Global.System.Data.DataColumn
        
        Private columnAR60 As Global.System.Data.DataColumn
        
        Private columnAR90 As Global.System.Data.DataColumn
        
        Private columnOldAR As Global.System.Data.DataColumn
        
        Private columnTotalUB As Global.System.Data.DataColumn
        
        Private columnUB30 As Global.System.Data.DataColumn
        
        Private columnUB60 As Global.System.Data.DataColumn
        
        Private columnUB90 As Global.System.Data.DataColumn
        
        Private columnOldUB As Global.System.Data.DataColumn
        
        Private columnTotalAP As Global.System.Data.DataColumn
        
        Private columnTotalCost As Global.System.Data.DataColumn
        
        Private columnAPRetention As Global.System.Data.DataColumn
        
        Private columnRetention As Global.System.Data.DataColumn
        
        Private columnBTD As Global.System.Data.DataColumn
        
        Private columnApprovedCODays As Global.System.Data.DataColumn
        
        Private columnCommittedCODays As Global.System.Data.DataColumn
        
        Private columnPendingCODays As Global.System.Data.DataColumn
        
        Private columnInProcessCODays As Global.System.Data.DataColumn
        
        Private columnExpApprovedCO As Global.System.Data.DataColumn
        
        Private columnExpCommittedCO As Global.System.Data.DataColumn
        
        Private columnExpPendingCO As Global.System.Data.DataColumn
        
        Private columnExpInProcessCO As Global.System.Data.DataColumn
        
        Private columnInProcessCO As Global.System.Data.DataColumn
        
        Private columnProjectCloseout As Global.System.Data.DataColumn
        
        Private columnProjectFinish As Global.System.Data.DataColumn
        
        Private columnProjectStart As Global.System.Data.DataColumn
        
        Private columnSalesTax As Global.System.Data.DataColumn
        
        Private columnForecastRev As Global.System.Data.DataColumn
        
        Private columnCurrentRevenue As Global.System.Data.DataColumn
        
        Private columnBillings As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjectKPIRowDeleted As ProjectKPIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddProjectKPIRow(ByVal row As ProjectKPIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddProjectKPIRow( _
                    ByVal Project As String,  _
                    ByVal ApprovedCO As Decimal,  _
                    ByVal CommittedCO As Decimal,  _
                    ByVal PendingCO As Decimal,  _
                    ByVal Actual_amt As Decimal,  _
                    ByVal Committed_amt As Decimal,  _
                    ByVal CurrentContract As Decimal,  _
                    ByVal CurrentBudget As Decimal,  _
                    ByVal CurrentForecast As Decimal,  _
                    ByVal OriginalBudget As Decimal,  _
                    ByVal OriginalSC As Decimal,  _
                    ByVal ApprovedSC As Decimal,  _
                    ByVal PendingSC As Decimal,  _
                    ByVal SCPayReqRetention As Decimal,  _
                    ByVal SCPayReqTotal As Decimal,  _
                    ByVal SCPayReqPaid As Decimal,  _
                    ByVal ChargesToDate As Decimal,  _
                    ByVal SCPPRRetention As Decimal,  _
                    ByVal SCPPRTotal As Decimal,  _
                    ByVal SCRemainingPay As Decimal,  _
                    ByVal TotalAR As Decimal,  _
                    ByVal AR30 As Decimal,  _
                    ByVal AR60 As Decimal,  _
                    ByVal AR90 As Decimal,  _
                    ByVal OldAR As Decimal,  _
                    ByVal TotalUB As Decimal,  _
                    ByVal UB30 As Decimal,  _
                    ByVal UB60 As Decimal,  _
                    ByVal UB90 As Decimal,  _
                    ByVal OldUB As Decimal,  _
                    ByVal TotalAP As Decimal,  _
                    ByVal TotalCost As Decimal,  _
                    ByVal APRetention As Decimal,  _
                    ByVal Retention As Decimal,  _
                    ByVal BTD As Decimal,  _
                    ByVal ApprovedCODays As Integer,  _
                    ByVal CommittedCODays As Integer,  _
                    ByVal PendingCODays As Integer,  _
                    ByVal InProcessCODays As Integer,  _
                    ByVal ExpApprovedCO As Decimal,  _
                    ByVal ExpCommittedCO As Decimal,  _
                    ByVal ExpPendingCO As Decimal,  _
                    ByVal ExpInProcessCO As Decimal,  _
                    ByVal InProcessCO As Decimal,  _
                    ByVal ProjectCloseout As Date,  _
                    ByVal ProjectFinish As Date,  _
                    ByVal ProjectStart As Date,  _
                    ByVal SalesTax As Decimal,  _
                    ByVal ForecastRev As Decimal,  _
                    ByVal CurrentRevenue As Decimal,  _
                    ByVal Billings As Decimal) As ProjectKPIRow
            Dim rowProjectKPIRow As ProjectKPIRow = CType(Me.NewRow,ProjectKPIRow)
            Dim columnValuesArray() As Object = New Object() {Project, ApprovedCO, CommittedCO, PendingCO, Actual_amt, Committed_amt, CurrentContract, CurrentBudget, CurrentForecast, OriginalBudget, OriginalSC, ApprovedSC, PendingSC, SCPayReqRetention, SCPayReqTotal, SCPayReqPaid, ChargesToDate, SCPPRRetention, SCPPRTotal, SCRemainingPay, TotalAR, AR30, AR60, AR90, OldAR, TotalUB, UB30, UB60, UB90, OldUB, TotalAP, TotalCost, APRetention, Retention, BTD, ApprovedCODays, CommittedCODays, PendingCODays, InProcessCODays, ExpApprovedCO, ExpCommittedCO, ExpPendingCO, ExpInProcessCO, InProcessCO, ProjectCloseout, ProjectFinish, ProjectStart, SalesTax, ForecastRev, CurrentRevenue, Billings}
            rowProjectKPIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProjectKPIRow)
            Return rowProjectKPIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByProject(ByVal Project As String) As ProjectKPIRow
            Return CType(Me.Rows.Find(New Object() {Project}),ProjectKPIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProjectKPIDataTable = CType(MyBase.Clone,ProjectKPIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProjectKPIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnProject = MyBase.Columns("Project")
            Me.columnApprovedCO = MyBase.Columns("ApprovedCO")
            Me.columnCommittedCO = MyBase.Columns("CommittedCO")
            Me.columnPendingCO = MyBase.Columns("PendingCO")
            Me.columnActual_amt = MyBase.Columns("Actual_amt")
            Me.columnCommitted_amt = MyBase.Columns("Committed_amt")
            Me.columnCurrentContract = MyBase.Columns("CurrentContract")
            Me.columnCurrentBudget = MyBase.Columns("CurrentBudget")
            Me.columnCurrentForecast = MyBase.Columns("CurrentForecast")
            Me.columnOriginalBudget = MyBase.Columns("OriginalBudget")
            Me.columnOriginalSC = MyBase.Columns("OriginalSC")
            Me.columnApprovedSC = MyBase.Columns("ApprovedSC")
            Me.columnPendingSC = MyBase.Columns("PendingSC")
            Me.columnSCPayReqRetention = MyBase.Columns("SCPayReqRetention")
            Me.columnSCPayReqTotal = MyBase.Columns("SCPayReqTotal")
            Me.columnSCPayReqPaid = MyBase.Columns("SCPayReqPaid")
            Me.columnChargesToDate = MyBase.Columns("ChargesToDate")
            Me.columnSCPPRRetention = MyBase.Columns("SCPPRRetention")
            Me.columnSCPPRTotal = MyBase.Columns("SCPPRTotal")
            Me.columnSCRemainingPay = MyBase.Columns("SCRemainingPay")
            Me.columnTotalAR = MyBase.Columns("TotalAR")
            Me.columnAR30 = MyBase.Columns("AR30")
            Me.columnAR60 = MyBase.Columns("AR60")
            Me.columnAR90 = MyBase.Columns("AR90")
            Me.columnOldAR = MyBase.Columns("OldAR")
            Me.columnTotalUB = MyBase.Columns("TotalUB")
            Me.columnUB30 = MyBase.Columns("UB30")
            Me.columnUB60 = MyBase.Columns("UB60")
            Me.columnUB90 = MyBase.Columns("UB90")
            Me.columnOldUB = MyBase.Columns("OldUB")
            Me.columnTotalAP = MyBase.Columns("TotalAP")
            Me.columnTotalCost = MyBase.Columns("TotalCost")
            Me.columnAPRetention = MyBase.Columns("APRetention")
            Me.columnRetention = MyBase.Columns("Retention")
            Me.columnBTD = MyBase.Columns("BTD")
            Me.columnApprovedCODays = MyBase.Columns("ApprovedCODays")
            Me.columnCommittedCODays = MyBase.Columns("CommittedCODays")
            Me.columnPendingCODays = MyBase.Columns("PendingCODays")
            Me.columnInProcessCODays = MyBase.Columns("InProcessCODays")
            Me.columnExpApprovedCO = MyBase.Columns("ExpApprovedCO")
            Me.columnExpCommittedCO = MyBase.Columns("ExpCommittedCO")
            Me.columnExpPendingCO = MyBase.Columns("ExpPendingCO")
            Me.columnExpInProcessCO = MyBase.Columns("ExpInProcessCO")
            Me.columnInProcessCO = MyBase.Columns("InProcessCO")
            Me.columnProjectCloseout = MyBase.Columns("ProjectCloseout")
            Me.columnProjectFinish = MyBase.Columns("ProjectFinish")
            Me.columnProjectStart = MyBase.Columns("ProjectStart")
            Me.columnSalesTax = MyBase.Columns("SalesTax")
            Me.columnForecastRev = MyBase.Columns("ForecastRev")
            Me.columnCurrentRevenue = MyBase.Columns("CurrentRevenue")
            Me.columnBillings = MyBase.Columns("Billings")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnProject = New Global.System.Data.DataColumn("Project", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProject)
            Me.columnApprovedCO = New Global.System.Data.DataColumn("ApprovedCO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovedCO)
            Me.columnCommittedCO = New Global.System.Data.DataColumn("CommittedCO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommittedCO)
            Me.columnPendingCO = New Global.System.Data.DataColumn("PendingCO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPendingCO)
            Me.columnActual_amt = New Global.System.Data.DataColumn("Actual_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActual_amt)
            Me.columnCommitted_amt = New Global.System.Data.DataColumn("Committed_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommitted_amt)
            Me.columnCurrentContract = New Global.System.Data.DataColumn("CurrentContract", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentContract)
            Me.columnCurrentBudget = New Global.System.Data.DataColumn("CurrentBudget", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentBudget)
            Me.columnCurrentForecast = New Global.System.Data.DataColumn("CurrentForecast", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentForecast)
            Me.columnOriginalBudget = New Global.System.Data.DataColumn("OriginalBudget", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalBudget)
            Me.columnOriginalSC = New Global.System.Data.DataColumn("OriginalSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalSC)
            Me.columnApprovedSC = New Global.System.Data.DataColumn("ApprovedSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovedSC)
            Me.columnPendingSC = New Global.System.Data.DataColumn("PendingSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPendingSC)
            Me.columnSCPayReqRetention = New Global.System.Data.DataColumn("SCPayReqRetention", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCPayReqRetention)
            Me.columnSCPayReqTotal = New Global.System.Data.DataColumn("SCPayReqTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCPayReqTotal)
            Me.columnSCPayReqPaid = New Global.System.Data.DataColumn("SCPayReqPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCPayReqPaid)
            Me.columnChargesToDate = New Global.System.Data.DataColumn("ChargesToDate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargesToDate)
            Me.columnSCPPRRetention = New Global.System.Data.DataColumn("SCPPRRetention", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCPPRRetention)
            Me.columnSCPPRTotal = New Global.System.Data.DataColumn("SCPPRTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCPPRTotal)
            Me.columnSCRemainingPay = New Global.System.Data.DataColumn("SCRemainingPay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCRemainingPay)
            Me.columnTotalAR = New Global.System.Data.DataColumn("TotalAR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAR)
            Me.columnAR30 = New Global.System.Data.DataColumn("AR30", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAR30)
            Me.columnAR60 = New Global.System.Data.DataColumn("AR60", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAR60)
            Me.columnAR90 = New Global.System.Data.DataColumn("AR90", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAR90)
            Me.columnOldAR = New Global.System.Data.DataColumn("OldAR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOldAR)
            Me.columnTotalUB = New Global.System.Data.DataColumn("TotalUB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalUB)
            Me.columnUB30 = New Global.System.Data.DataColumn("UB30", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUB30)
            Me.columnUB60 = New Global.System.Data.DataColumn("UB60", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUB60)
            Me.columnUB90 = New Global.System.Data.DataColumn("UB90", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUB90)
            Me.columnOldUB = New Global.System.Data.DataColumn("OldUB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOldUB)
            Me.columnTotalAP = New Global.System.Data.DataColumn("TotalAP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAP)
            Me.columnTotalCost = New Global.System.Data.DataColumn("TotalCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCost)
            Me.columnAPRetention = New Global.System.Data.DataColumn("APRetention", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPRetention)
            Me.columnRetention = New Global.System.Data.DataColumn("Retention", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetention)
            Me.columnBTD = New Global.System.Data.DataColumn("BTD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBTD)
            Me.columnApprovedCODays = New Global.System.Data.DataColumn("ApprovedCODays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovedCODays)
            Me.columnCommittedCODays = New Global.System.Data.DataColumn("CommittedCODays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommittedCODays)
            Me.columnPendingCODays = New Global.System.Data.DataColumn("PendingCODays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPendingCODays)
            Me.columnInProcessCODays = New Global.System.Data.DataColumn("InProcessCODays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInProcessCODays)
            Me.columnExpApprovedCO = New Global.System.Data.DataColumn("ExpApprovedCO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpApprovedCO)
            Me.columnExpCommittedCO = New Global.System.Data.DataColumn("ExpCommittedCO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpCommittedCO)
            Me.columnExpPendingCO = New Global.System.Data.DataColumn("ExpPendingCO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpPendingCO)
            Me.columnExpInProcessCO = New Global.System.Data.DataColumn("ExpInProcessCO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpInProcessCO)
            Me.columnInProcessCO = New Global.System.Data.DataColumn("InProcessCO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInProcessCO)
            Me.columnProjectCloseout = New Global.System.Data.DataColumn("ProjectCloseout", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectCloseout)
            Me.columnProjectFinish = New Global.System.Data.DataColumn("ProjectFinish", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectFinish)
            Me.columnProjectStart = New Global.System.Data.DataColumn("ProjectStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectStart)
            Me.columnSalesTax = New Global.System.Data.DataColumn("SalesTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesTax)
            Me.columnForecastRev = New Global.System.Data.DataColumn("ForecastRev", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForecastRev)
            Me.columnCurrentRevenue = New Global.System.Data.DataColumn("CurrentRevenue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentRevenue)
            Me.columnBillings = New Global.System.Data.DataColumn("Billings", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillings)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PMDataKey52", New Global.System.Data.DataColumn() {Me.columnProject}, true))
            Me.columnProject.AllowDBNull = false
            Me.columnProject.Unique = true
            Me.columnApprovedCO.AllowDBNull = false
            Me.columnCommittedCO.AllowDBNull = false
            Me.columnPendingCO.AllowDBNull = false
            Me.columnOriginalSC.Caption = "CurrentForecast"
            Me.columnApprovedSC.Caption = "CurrentForecast"
            Me.columnPendingSC.Caption = "CurrentForecast"
            Me.columnSCPayReqRetention.Caption = "CurrentForecast"
            Me.columnSCPayReqTotal.Caption = "CurrentForecast"
            Me.columnSCPayReqPaid.Caption = "CurrentForecast"
            Me.columnSCPPRRetention.Caption = "CurrentForecast"
            Me.columnSCPPRTotal.Caption = "CurrentForecast"
            Me.columnApprovedCODays.AllowDBNull = false
            Me.columnCommittedCODays.AllowDBNull = false
            Me.columnPendingCODays.AllowDBNull = false
            Me.columnInProcessCODays.AllowDBNull = false
            Me.columnExpApprovedCO.AllowDBNull = false
            Me.columnExpCommittedCO.AllowDBNull = false
            Me.columnExpPendingCO.AllowDBNull = false
            Me.columnExpInProcessCO.AllowDBNull = false
            Me.columnInProcessCO.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewProjectKPIRow() As ProjectKPIRow
            Return CType(Me.NewRow,ProjectKPIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProjectKPIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProjectKPIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProjectKPIRowChangedEvent) Is Nothing) Then
                RaiseEvent ProjectKPIRowChanged(Me, New ProjectKPIRowChangeEvent(CType(e.Row,ProjectKPIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProjectKPIRowChangingEvent) Is Nothing) Then
                RaiseEvent ProjectKPIRowChanging(Me, New ProjectKPIRowChangeEvent(CType(e.Row,ProjectKPIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProjectKPIRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProjectKPIRowDeleted(Me, New ProjectKPIRowChangeEvent(CType(e.Row,ProjectKPIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProjectKPIRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProjectKPIRowDeleting(Me, New ProjectKPIRowChangeEvent(CType(e.Row,ProjectKPIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveProjectKPIRow(ByVal row As ProjectKPIRow)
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
            attribute2.FixedValue = "ProjectKPIDataTable"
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
    Partial Public Class WeatherZipListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnzip As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "WeatherZipList"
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
        Public ReadOnly Property zipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzip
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As WeatherZipListRow
            Get
                Return CType(Me.Rows(index),WeatherZipListRow)
            End Get
        End Property
        
    End Class
    
End Class
