Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectFBDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddProjectFBDetailRow(ByVal row As ProjectFBDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddProjectFBDetailRow( _
                    ByVal ForecastRowKey As System.Guid,  _
                    ByVal TaskRowKey As System.Guid,  _
                    ByVal DocRevKey As System.Guid,  _
                    ByVal RowType As String,  _
                    ByVal ProjEntity As String,  _
                    ByVal AccountCategory As String,  _
                    ByVal Acct_Class As String,  _
                    ByVal Acct_Type As String,  _
                    ByVal Acct_Sort As Short,  _
                    ByVal BillingCode As String,  _
                    ByVal CostingMethod As String,  _
                    ByVal Projected As String,  _
                    ByVal Description As String,  _
                    ByVal UOM As String,  _
                    ByVal Threshold As Decimal,  _
                    ByVal BudgetedRevenue As Decimal,  _
                    ByVal OriginalRevenue As Decimal,  _
                    ByVal CurrentBudget As Decimal,  _
                    ByVal OriginalBudget As Decimal,  _
                    ByVal BudgetRevision As Decimal,  _
                    ByVal ApprovedCO As Decimal,  _
                    ByVal VerbalCO As Decimal,  _
                    ByVal PendingCO As Decimal,  _
                    ByVal ApprovedCORevenue As Decimal,  _
                    ByVal PendingCORevenue As Decimal,  _
                    ByVal PendingBudgetRevision As Decimal,  _
                    ByVal PendingBudgetUnits As Decimal,  _
                    ByVal PriorFACRevenue As Decimal,  _
                    ByVal OriginalUnits As Decimal,  _
                    ByVal RevisionUnits As Decimal,  _
                    ByVal ActualUnits As Decimal,  _
                    ByVal ActualToDate As Decimal,  _
                    ByVal CommittedToDate As Decimal,  _
                    ByVal ActualPY As Decimal,  _
                    ByVal ActualPP As Decimal,  _
                    ByVal ActualCY As Decimal,  _
                    ByVal ActualCP As Decimal,  _
                    ByVal ActualUnitsPY As Decimal,  _
                    ByVal ActualUnitsPP As Decimal,  _
                    ByVal ActualUnitsCY As Decimal,  _
                    ByVal ActualUnitsCP As Decimal,  _
                    ByVal ChargesToDate As Decimal,  _
                    ByVal OpenWO As Decimal,  _
                    ByVal CompletedWO As Decimal,  _
                    ByVal OpenWOUnits As Decimal,  _
                    ByVal CompletedWOUnits As Decimal,  _
                    ByVal VendorName As String,  _
                    ByVal OriginalSC As Decimal,  _
                    ByVal ApprovedSCO As Decimal,  _
                    ByVal PendingSCO As Decimal,  _
                    ByVal PotentialSCO As Decimal,  _
                    ByVal SCPayReqRetention As Decimal,  _
                    ByVal SCPayReqTotal As Decimal,  _
                    ByVal SCPayReqPaid As Decimal,  _
                    ByVal SCPPRRetention As Decimal,  _
                    ByVal PendingPayAmount As Decimal,  _
                    ByVal SCRemainingPay As Decimal,  _
                    ByVal PriorFTC As Decimal,  _
                    ByVal PriorPercentComplete As Decimal,  _
                    ByVal PriorFAC As Decimal,  _
                    ByVal PriorFACUnits As Decimal,  _
                    ByVal BTDRevenue As Decimal,  _
                    ByVal ChildCnt As Integer,  _
                    ByVal LastPosting As String,  _
                    ByVal Notes As String,  _
                    ByVal TrackingNotes As String,  _
                    ByVal czUDSAmt1 As Decimal,  _
                    ByVal czUDSAmt2 As Decimal,  _
                    ByVal czUDSAmt3 As Decimal,  _
                    ByVal czUDSText1 As String,  _
                    ByVal czUDSText2 As String,  _
                    ByVal DeclaredUnits As Decimal,  _
                    ByVal DeclaredPercentComplete As Decimal,  _
                    ByVal ChangeFACorFTC As Short,  _
                    ByVal ChangePercentComplete As Decimal,  _
                    ByVal ChangeTaskProductionUnits As Decimal,  _
                    ByVal ChangeAmount As Decimal,  _
                    ByVal ChangeProductionRate As Decimal,  _
                    ByVal ChangeAccountProductionUnits As Decimal,  _
                    ByVal ChangeDollarsPerUnit As Decimal,  _
                    ByVal ChangeHrsPerUnit As Decimal,  _
                    ByVal ChangeUnitsPerHr As Decimal,  _
                    ByVal ChangeProductivityFactor As Decimal,  _
                    ByVal ChangeWorkingFAC As Decimal,  _
                    ByVal ChangeWorkingFACUnits As Decimal,  _
                    ByVal ChangeWorkingPercentComplete As Decimal,  _
                    ByVal ChangeWorkingAmountGL As Decimal,  _
                    ByVal ChangeWorkingProdUnitGL As Decimal,  _
                    ByVal ChangeWorkingUnitGL As Decimal,  _
                    ByVal ChangeBudgetType As Short,  _
                    ByVal ChangeBudgetAmount As Decimal,  _
                    ByVal ChangeBudgetUnit As Decimal,  _
                    ByVal ChangeByUserKey As System.Guid,  _
                    ByVal PriorChangeKey As System.Guid,  _
                    ByVal PriorBudgetChangeKey As System.Guid,  _
                    ByVal UpdateTS() As Byte) As ProjectFBDetailRow
            Dim rowProjectFBDetailRow As ProjectFBDetailRow = CType(Me.NewRow,ProjectFBDetailRow)
            Dim columnValuesArray() As Object = New Object() {ForecastRowKey, TaskRowKey, DocRevKey, RowType, ProjEntity, AccountCategory, Acct_Class, Acct_Type, Acct_Sort, BillingCode, CostingMethod, Projected, Description, UOM, Threshold, BudgetedRevenue, OriginalRevenue, CurrentBudget, OriginalBudget, BudgetRevision, ApprovedCO, VerbalCO, PendingCO, ApprovedCORevenue, PendingCORevenue, PendingBudgetRevision, PendingBudgetUnits, PriorFACRevenue, OriginalUnits, RevisionUnits, ActualUnits, ActualToDate, CommittedToDate, ActualPY, ActualPP, ActualCY, ActualCP, ActualUnitsPY, ActualUnitsPP, ActualUnitsCY, ActualUnitsCP, ChargesToDate, OpenWO, CompletedWO, OpenWOUnits, CompletedWOUnits, VendorName, OriginalSC, ApprovedSCO, PendingSCO, PotentialSCO, SCPayReqRetention, SCPayReqTotal, SCPayReqPaid, SCPPRRetention, PendingPayAmount, SCRemainingPay, PriorFTC, PriorPercentComplete, PriorFAC, PriorFACUnits, BTDRevenue, ChildCnt, LastPosting, Notes, TrackingNotes, czUDSAmt1, czUDSAmt2, czUDSAmt3, czUDSText1, czUDSText2, DeclaredUnits, DeclaredPercentComplete, ChangeFACorFTC, ChangePercentComplete, ChangeTaskProductionUnits, ChangeAmount, ChangeProductionRate, ChangeAccountProductionUnits, ChangeDollarsPerUnit, ChangeHrsPerUnit, ChangeUnitsPerHr, ChangeProductivityFactor, ChangeWorkingFAC, ChangeWorkingFACUnits, ChangeWorkingPercentComplete, ChangeWorkingAmountGL, ChangeWorkingProdUnitGL, ChangeWorkingUnitGL, ChangeBudgetType, ChangeBudgetAmount, ChangeBudgetUnit, ChangeByUserKey, PriorChangeKey, PriorBudgetChangeKey, UpdateTS}
            rowProjectFBDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProjectFBDetailRow)
            Return rowProjectFBDetailRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByForecastRowKey(ByVal ForecastRowKey As System.Guid) As ProjectFBDetailRow
            Return CType(Me.Rows.Find(New Object() {ForecastRowKey}),ProjectFBDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProjectFBDetailDataTable = CType(MyBase.Clone,ProjectFBDetailDataTable)
            Call cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProjectFBDetailDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnForecastRowKey = MyBase.Columns("ForecastRowKey")
            Me.columnTaskRowKey = MyBase.Columns("TaskRowKey")
            Me.columnDocRevKey = MyBase.Columns("DocRevKey")
            Me.columnRowType = MyBase.Columns("RowType")
            Me.columnProjEntity = MyBase.Columns("ProjEntity")
            Me.columnAccountCategory = MyBase.Columns("AccountCategory")
            Me.columnAcct_Class = MyBase.Columns("Acct_Class")
            Me.columnAcct_Type = MyBase.Columns("Acct_Type")
            Me.columnAcct_Sort = MyBase.Columns("Acct_Sort")
            Me.columnBillingCode = MyBase.Columns("BillingCode")
            Me.columnCostingMethod = MyBase.Columns("CostingMethod")
            Me.columnProjected = MyBase.Columns("Projected")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnUOM = MyBase.Columns("UOM")
            Me.columnThreshold = MyBase.Columns("Threshold")
            Me.columnBudgetedRevenue = MyBase.Columns("BudgetedRevenue")
            Me.columnOriginalRevenue = MyBase.Columns("OriginalRevenue")
            Me.columnCurrentBudget = MyBase.Columns("CurrentBudget")
            Me.columnOriginalBudget = MyBase.Columns("OriginalBudget")
            Me.columnBudgetRevision = MyBase.Columns("BudgetRevision")
            Me.columnApprovedCO = MyBase.Columns("ApprovedCO")
            Me.columnVerbalCO = MyBase.Columns("VerbalCO")
            Me.columnPendingCO = MyBase.Columns("PendingCO")
            Me.columnApprovedCORevenue = MyBase.Columns("ApprovedCORevenue")
            Me.columnPendingCORevenue = MyBase.Columns("PendingCORevenue")
            Me.columnPendingBudgetRevision = MyBase.Columns("PendingBudgetRevision")
            Me.columnPendingBudgetUnits = MyBase.Columns("PendingBudgetUnits")
            Me.columnPriorFACRevenue = MyBase.Columns("PriorFACRevenue")
            Me.columnOriginalUnits = MyBase.Columns("OriginalUnits")
            Me.columnRevisionUnits = MyBase.Columns("RevisionUnits")
            Me.columnActualUnits = MyBase.Columns("ActualUnits")
            Me.columnActualToDate = MyBase.Columns("ActualToDate")
            Me.columnCommittedToDate = MyBase.Columns("CommittedToDate")
            Me.columnActualPY = MyBase.Columns("ActualPY")
            Me.columnActualPP = MyBase.Columns("ActualPP")
            Me.columnActualCY = MyBase.Columns("ActualCY")
            Me.columnActualCP = MyBase.Columns("ActualCP")
            Me.columnActualUnitsPY = MyBase.Columns("ActualUnitsPY")
            Me.columnActualUnitsPP = MyBase.Columns("ActualUnitsPP")
            Me.columnActualUnitsCY = MyBase.Columns("ActualUnitsCY")
            Me.columnActualUnitsCP = MyBase.Columns("ActualUnitsCP")
            Me.columnChargesToDate = MyBase.Columns("ChargesToDate")
            Me.columnOpenWO = MyBase.Columns("OpenWO")
            Me.columnCompletedWO = MyBase.Columns("CompletedWO")
            Me.columnOpenWOUnits = MyBase.Columns("OpenWOUnits")
            Me.columnCompletedWOUnits = MyBase.Columns("CompletedWOUnits")
            Me.columnVendorName = MyBase.Columns("VendorName")
            Me.columnOriginalSC = MyBase.Columns("OriginalSC")
            Me.columnApprovedSCO = MyBase.Columns("ApprovedSCO")
            Me.columnPendingSCO = MyBase.Columns("PendingSCO")
            Me.columnPotentialSCO = MyBase.Columns("PotentialSCO")
            Me.columnSCPayReqRetention = MyBase.Columns("SCPayReqRetention")
            Me.columnSCPayReqTotal = MyBase.Columns("SCPayReqTotal")
            Me.columnSCPayReqPaid = MyBase.Columns("SCPayReqPaid")
            Me.columnSCPPRRetention = MyBase.Columns("SCPPRRetention")
            Me.columnPendingPayAmount = MyBase.Columns("PendingPayAmount")
            Me.columnSCRemainingPay = MyBase.Columns("SCRemainingPay")
            Me.columnPriorFTC = MyBase.Columns("PriorFTC")
            Me.columnPriorPercentComplete = MyBase.Columns("PriorPercentComplete")
            Me.columnPriorFAC = MyBase.Columns("PriorFAC")
            Me.columnPriorFACUnits = MyBase.Columns("PriorFACUnits")
            Me.columnBTDRevenue = MyBase.Columns("BTDRevenue")
            Me.columnChildCnt = MyBase.Columns("ChildCnt")
            Me.columnLastPosting = MyBase.Columns("LastPosting")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnTrackingNotes = MyBase.Columns("TrackingNotes")
            Me.columnczUDSAmt1 = MyBase.Columns("czUDSAmt1")
            Me.columnczUDSAmt2 = MyBase.Columns("czUDSAmt2")
            Me.columnczUDSAmt3 = MyBase.Columns("czUDSAmt3")
            Me.columnczUDSText1 = MyBase.Columns("czUDSText1")
            Me.columnczUDSText2 = MyBase.Columns("czUDSText2")
            Me.columnDeclaredUnits = MyBase.Columns("DeclaredUnits")
            Me.columnDeclaredPercentComplete = MyBase.Columns("DeclaredPercentComplete")
            Me.columnChangeFACorFTC = MyBase.Columns("ChangeFACorFTC")
            Me.columnChangePercentComplete = MyBase.Columns("ChangePercentComplete")
            Me.columnChangeTaskProductionUnits = MyBase.Columns("ChangeTaskProductionUnits")
            Me.columnChangeAmount = MyBase.Columns("ChangeAmount")
            Me.columnChangeProductionRate = MyBase.Columns("ChangeProductionRate")
            Me.columnChangeAccountProductionUnits = MyBase.Columns("ChangeAccountProductionUnits")
            Me.columnChangeDollarsPerUnit = MyBase.Columns("ChangeDollarsPerUnit")
            Me.columnChangeHrsPerUnit = MyBase.Columns("ChangeHrsPerUnit")
            Me.columnChangeUnitsPerHr = MyBase.Columns("ChangeUnitsPerHr")
            Me.columnChangeProductivityFactor = MyBase.Columns("ChangeProductivityFactor")
            Me.columnChangeWorkingFAC = MyBase.Columns("ChangeWorkingFAC")
            Me.columnChangeWorkingFACUnits = MyBase.Columns("ChangeWorkingFACUnits")
            Me.columnChangeWorkingPercentComplete = MyBase.Columns("ChangeWorkingPercentComplete")
            Me.columnChangeWorkingAmountGL = MyBase.Columns("ChangeWorkingAmountGL")
            Me.columnChangeWorkingProdUnitGL = MyBase.Columns("ChangeWorkingProdUnitGL")
            Me.columnChangeWorkingUnitGL = MyBase.Columns("ChangeWorkingUnitGL")
            Me.columnChangeBudgetType = MyBase.Columns("ChangeBudgetType")
            Me.columnChangeBudgetAmount = MyBase.Columns("ChangeBudgetAmount")
            Me.columnChangeBudgetUnit = MyBase.Columns("ChangeBudgetUnit")
            Me.columnChangeByUserKey = MyBase.Columns("ChangeByUserKey")
            Me.columnPriorChangeKey = MyBase.Columns("PriorChangeKey")
            Me.columnPriorBudgetChangeKey = MyBase.Columns("PriorBudgetChangeKey")
            Me.columnUpdateTS = MyBase.Columns("UpdateTS")
        End Sub
        
    End Class
    
End Class
