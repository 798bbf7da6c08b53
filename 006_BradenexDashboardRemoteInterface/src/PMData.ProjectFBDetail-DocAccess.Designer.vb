Option Strict Off
Option Explicit On

Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectFBDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnForecastRowKey = New Global.System.Data.DataColumn("ForecastRowKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForecastRowKey)
            Me.columnTaskRowKey = New Global.System.Data.DataColumn("TaskRowKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskRowKey)
            Me.columnDocRevKey = New Global.System.Data.DataColumn("DocRevKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocRevKey)
            Me.columnRowType = New Global.System.Data.DataColumn("RowType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowType)
            Me.columnProjEntity = New Global.System.Data.DataColumn("ProjEntity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjEntity)
            Me.columnAccountCategory = New Global.System.Data.DataColumn("AccountCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountCategory)
            Me.columnAcct_Class = New Global.System.Data.DataColumn("Acct_Class", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Class)
            Me.columnAcct_Type = New Global.System.Data.DataColumn("Acct_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Type)
            Me.columnAcct_Sort = New Global.System.Data.DataColumn("Acct_Sort", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcct_Sort)
            Me.columnBillingCode = New Global.System.Data.DataColumn("BillingCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingCode)
            Me.columnCostingMethod = New Global.System.Data.DataColumn("CostingMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostingMethod)
            Me.columnProjected = New Global.System.Data.DataColumn("Projected", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjected)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnUOM = New Global.System.Data.DataColumn("UOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM)
            Me.columnThreshold = New Global.System.Data.DataColumn("Threshold", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThreshold)
            Me.columnBudgetedRevenue = New Global.System.Data.DataColumn("BudgetedRevenue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBudgetedRevenue)
            Me.columnOriginalRevenue = New Global.System.Data.DataColumn("OriginalRevenue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalRevenue)
            Me.columnCurrentBudget = New Global.System.Data.DataColumn("CurrentBudget", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentBudget)
            Me.columnOriginalBudget = New Global.System.Data.DataColumn("OriginalBudget", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalBudget)
            Me.columnBudgetRevision = New Global.System.Data.DataColumn("BudgetRevision", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBudgetRevision)
            Me.columnApprovedCO = New Global.System.Data.DataColumn("ApprovedCO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovedCO)
            Me.columnVerbalCO = New Global.System.Data.DataColumn("VerbalCO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerbalCO)
            Me.columnPendingCO = New Global.System.Data.DataColumn("PendingCO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPendingCO)
            Me.columnApprovedCORevenue = New Global.System.Data.DataColumn("ApprovedCORevenue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovedCORevenue)
            Me.columnPendingCORevenue = New Global.System.Data.DataColumn("PendingCORevenue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPendingCORevenue)
            Me.columnPendingBudgetRevision = New Global.System.Data.DataColumn("PendingBudgetRevision", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPendingBudgetRevision)
            Me.columnPendingBudgetUnits = New Global.System.Data.DataColumn("PendingBudgetUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPendingBudgetUnits)
            Me.columnPriorFACRevenue = New Global.System.Data.DataColumn("PriorFACRevenue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriorFACRevenue)
            Me.columnOriginalUnits = New Global.System.Data.DataColumn("OriginalUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalUnits)
            Me.columnRevisionUnits = New Global.System.Data.DataColumn("RevisionUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevisionUnits)
            Me.columnActualUnits = New Global.System.Data.DataColumn("ActualUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualUnits)
            Me.columnActualToDate = New Global.System.Data.DataColumn("ActualToDate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualToDate)
            Me.columnCommittedToDate = New Global.System.Data.DataColumn("CommittedToDate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommittedToDate)
            Me.columnActualPY = New Global.System.Data.DataColumn("ActualPY", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualPY)
            Me.columnActualPP = New Global.System.Data.DataColumn("ActualPP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualPP)
            Me.columnActualCY = New Global.System.Data.DataColumn("ActualCY", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualCY)
            Me.columnActualCP = New Global.System.Data.DataColumn("ActualCP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualCP)
            Me.columnActualUnitsPY = New Global.System.Data.DataColumn("ActualUnitsPY", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualUnitsPY)
            Me.columnActualUnitsPP = New Global.System.Data.DataColumn("ActualUnitsPP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualUnitsPP)
            Me.columnActualUnitsCY = New Global.System.Data.DataColumn("ActualUnitsCY", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualUnitsCY)
            Me.columnActualUnitsCP = New Global.System.Data.DataColumn("ActualUnitsCP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualUnitsCP)
            Me.columnChargesToDate = New Global.System.Data.DataColumn("ChargesToDate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargesToDate)
            Me.columnOpenWO = New Global.System.Data.DataColumn("OpenWO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpenWO)
            Me.columnCompletedWO = New Global.System.Data.DataColumn("CompletedWO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletedWO)
            Me.columnOpenWOUnits = New Global.System.Data.DataColumn("OpenWOUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpenWOUnits)
            Me.columnCompletedWOUnits = New Global.System.Data.DataColumn("CompletedWOUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompletedWOUnits)
            Me.columnVendorName = New Global.System.Data.DataColumn("VendorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorName)
            Me.columnOriginalSC = New Global.System.Data.DataColumn("OriginalSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalSC)
            Me.columnApprovedSCO = New Global.System.Data.DataColumn("ApprovedSCO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovedSCO)
            Me.columnPendingSCO = New Global.System.Data.DataColumn("PendingSCO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPendingSCO)
            Me.columnPotentialSCO = New Global.System.Data.DataColumn("PotentialSCO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotentialSCO)
            Me.columnSCPayReqRetention = New Global.System.Data.DataColumn("SCPayReqRetention", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCPayReqRetention)
            Me.columnSCPayReqTotal = New Global.System.Data.DataColumn("SCPayReqTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCPayReqTotal)
            Me.columnSCPayReqPaid = New Global.System.Data.DataColumn("SCPayReqPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCPayReqPaid)
            Me.columnSCPPRRetention = New Global.System.Data.DataColumn("SCPPRRetention", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCPPRRetention)
            Me.columnPendingPayAmount = New Global.System.Data.DataColumn("PendingPayAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPendingPayAmount)
            Me.columnSCRemainingPay = New Global.System.Data.DataColumn("SCRemainingPay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCRemainingPay)
            Me.columnPriorFTC = New Global.System.Data.DataColumn("PriorFTC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriorFTC)
            Me.columnPriorPercentComplete = New Global.System.Data.DataColumn("PriorPercentComplete", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriorPercentComplete)
            Me.columnPriorFAC = New Global.System.Data.DataColumn("PriorFAC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriorFAC)
            Me.columnPriorFACUnits = New Global.System.Data.DataColumn("PriorFACUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriorFACUnits)
            Me.columnBTDRevenue = New Global.System.Data.DataColumn("BTDRevenue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBTDRevenue)
            Me.columnChildCnt = New Global.System.Data.DataColumn("ChildCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChildCnt)
            Me.columnLastPosting = New Global.System.Data.DataColumn("LastPosting", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastPosting)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnTrackingNotes = New Global.System.Data.DataColumn("TrackingNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrackingNotes)
            Me.columnczUDSAmt1 = New Global.System.Data.DataColumn("czUDSAmt1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnczUDSAmt1)
            Me.columnczUDSAmt2 = New Global.System.Data.DataColumn("czUDSAmt2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnczUDSAmt2)
            Me.columnczUDSAmt3 = New Global.System.Data.DataColumn("czUDSAmt3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnczUDSAmt3)
            Me.columnczUDSText1 = New Global.System.Data.DataColumn("czUDSText1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnczUDSText1)
            Me.columnczUDSText2 = New Global.System.Data.DataColumn("czUDSText2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnczUDSText2)
            Me.columnDeclaredUnits = New Global.System.Data.DataColumn("DeclaredUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclaredUnits)
            Me.columnDeclaredPercentComplete = New Global.System.Data.DataColumn("DeclaredPercentComplete", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclaredPercentComplete)
            Me.columnChangeFACorFTC = New Global.System.Data.DataColumn("ChangeFACorFTC", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeFACorFTC)
            Me.columnChangePercentComplete = New Global.System.Data.DataColumn("ChangePercentComplete", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangePercentComplete)
            Me.columnChangeTaskProductionUnits = New Global.System.Data.DataColumn("ChangeTaskProductionUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeTaskProductionUnits)
            Me.columnChangeAmount = New Global.System.Data.DataColumn("ChangeAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeAmount)
            Me.columnChangeProductionRate = New Global.System.Data.DataColumn("ChangeProductionRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeProductionRate)
            Me.columnChangeAccountProductionUnits = New Global.System.Data.DataColumn("ChangeAccountProductionUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeAccountProductionUnits)
            Me.columnChangeDollarsPerUnit = New Global.System.Data.DataColumn("ChangeDollarsPerUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeDollarsPerUnit)
            Me.columnChangeHrsPerUnit = New Global.System.Data.DataColumn("ChangeHrsPerUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeHrsPerUnit)
            Me.columnChangeUnitsPerHr = New Global.System.Data.DataColumn("ChangeUnitsPerHr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeUnitsPerHr)
            Me.columnChangeProductivityFactor = New Global.System.Data.DataColumn("ChangeProductivityFactor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeProductivityFactor)
            Me.columnChangeWorkingFAC = New Global.System.Data.DataColumn("ChangeWorkingFAC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeWorkingFAC)
            Me.columnChangeWorkingFACUnits = New Global.System.Data.DataColumn("ChangeWorkingFACUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeWorkingFACUnits)
            Me.columnChangeWorkingPercentComplete = New Global.System.Data.DataColumn("ChangeWorkingPercentComplete", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeWorkingPercentComplete)
            Me.columnChangeWorkingAmountGL = New Global.System.Data.DataColumn("ChangeWorkingAmountGL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeWorkingAmountGL)
            Me.columnChangeWorkingProdUnitGL = New Global.System.Data.DataColumn("ChangeWorkingProdUnitGL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeWorkingProdUnitGL)
            Me.columnChangeWorkingUnitGL = New Global.System.Data.DataColumn("ChangeWorkingUnitGL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeWorkingUnitGL)
            Me.columnChangeBudgetType = New Global.System.Data.DataColumn("ChangeBudgetType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeBudgetType)
            Me.columnChangeBudgetAmount = New Global.System.Data.DataColumn("ChangeBudgetAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeBudgetAmount)
            Me.columnChangeBudgetUnit = New Global.System.Data.DataColumn("ChangeBudgetUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeBudgetUnit)
            Me.columnChangeByUserKey = New Global.System.Data.DataColumn("ChangeByUserKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeByUserKey)
            Me.columnPriorChangeKey = New Global.System.Data.DataColumn("PriorChangeKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriorChangeKey)
            Me.columnPriorBudgetChangeKey = New Global.System.Data.DataColumn("PriorBudgetChangeKey", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriorBudgetChangeKey)
            Me.columnUpdateTS = New Global.System.Data.DataColumn("UpdateTS", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateTS)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PMDataKey57", New Global.System.Data.DataColumn() {Me.columnForecastRowKey}, true))
            Me.columnForecastRowKey.AllowDBNull = false
            Me.columnForecastRowKey.Unique = true
            Me.columnTaskRowKey.AllowDBNull = false
            Me.columnTaskRowKey.ReadOnly = true
            Me.columnAcct_Class.ReadOnly = true
            Me.columnAcct_Type.ReadOnly = true
            Me.columnAcct_Sort.ReadOnly = true
            Me.columnDescription.ReadOnly = true
            Me.columnApprovedCORevenue.ReadOnly = true
            Me.columnPriorFACRevenue.ReadOnly = true
            Me.columnActualPY.Caption = "ActualToDate"
            Me.columnActualPP.Caption = "ActualToDate"
            Me.columnActualCY.Caption = "ActualToDate"
            Me.columnActualCP.Caption = "ActualToDate"
            Me.columnActualUnitsPY.Caption = "ActualToDate"
            Me.columnActualUnitsPP.Caption = "ActualToDate"
            Me.columnActualUnitsCY.Caption = "ActualToDate"
            Me.columnActualUnitsCP.Caption = "ActualToDate"
            Me.columnVendorName.AllowDBNull = false
            Me.columnVendorName.ReadOnly = true
            Me.columnOriginalSC.Caption = "Column1"
            Me.columnApprovedSCO.Caption = "Column7"
            Me.columnPendingSCO.Caption = "Column6"
            Me.columnSCPayReqRetention.Caption = "Column5"
            Me.columnSCPayReqTotal.Caption = "Column4"
            Me.columnSCPayReqPaid.Caption = "Column3"
            Me.columnSCPPRRetention.Caption = "Column2"
            Me.columnPriorFTC.ReadOnly = true
            Me.columnPriorPercentComplete.ReadOnly = true
            Me.columnBTDRevenue.ReadOnly = true
            Me.columnChildCnt.ReadOnly = true
            Me.columnLastPosting.ReadOnly = true
            Me.columnNotes.MaxLength = 2048
            Me.columnTrackingNotes.MaxLength = 2048
            Me.columnChangeFACorFTC.AllowDBNull = false
            Me.columnChangeBudgetType.AllowDBNull = false
            Me.columnUpdateTS.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewProjectFBDetailRow() As ProjectFBDetailRow
            Return CType(Me.NewRow,ProjectFBDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProjectFBDetailRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProjectFBDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProjectFBDetailRowChangedEvent) Is Nothing) Then
                RaiseEvent ProjectFBDetailRowChanged(Me, New ProjectFBDetailRowChangeEvent(CType(e.Row,ProjectFBDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProjectFBDetailRowChangingEvent) Is Nothing) Then
                RaiseEvent ProjectFBDetailRowChanging(Me, New ProjectFBDetailRowChangeEvent(CType(e.Row,ProjectFBDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProjectFBDetailRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProjectFBDetailRowDeleted(Me, New ProjectFBDetailRowChangeEvent(CType(e.Row,ProjectFBDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProjectFBDetailRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProjectFBDetailRowDeleting(Me, New ProjectFBDetailRowChangeEvent(CType(e.Row,ProjectFBDetailRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveProjectFBDetailRow(ByVal row As ProjectFBDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As PMData = New PMData
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ProjectFBDetailDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class DocAccessDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnUCName As Global.System.Data.DataColumn
        
        Private columnPermit As Global.System.Data.DataColumn
        
        Private columnuiEntryEnabled As Global.System.Data.DataColumn
        
        Private columnkeyValue As Global.System.Data.DataColumn
        
        Private columnauxValue As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DocAccess"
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
        Public ReadOnly Property UCNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUCName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PermitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermit
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocAccessRowChanging As DocAccessRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocAccessRowChanged As DocAccessRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocAccessRowDeleting As DocAccessRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DocAccessRowDeleted As DocAccessRowChangeEventHandler
        
    End Class
    
End Class
