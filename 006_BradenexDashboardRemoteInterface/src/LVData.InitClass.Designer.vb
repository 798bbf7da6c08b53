Partial Public Class LVData
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "LVData"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/LVData.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableUCFunctionMap = New UCFunctionMapDataTable
        MyBase.Tables.Add(Me.tableUCFunctionMap)
        Me.tableCSIList = New CSIListDataTable
        MyBase.Tables.Add(Me.tableCSIList)
        Me.tableRegionList = New RegionListDataTable
        MyBase.Tables.Add(Me.tableRegionList)
        Me.tableCODE_ASOF = New CODE_ASOFDataTable
        MyBase.Tables.Add(Me.tableCODE_ASOF)
        Me.tableTemplateDefinitions = New TemplateDefinitionsDataTable
        MyBase.Tables.Add(Me.tableTemplateDefinitions)
        Me.tableDocTypeList = New DocTypeListDataTable
        MyBase.Tables.Add(Me.tableDocTypeList)
        Me.tableDocTypeSubcodes = New DocTypeSubcodesDataTable
        MyBase.Tables.Add(Me.tableDocTypeSubcodes)
        Me.tableCodeList = New CodeListDataTable
        MyBase.Tables.Add(Me.tableCodeList)
        Me.tableCodeSet = New CodeSetDataTable
        MyBase.Tables.Add(Me.tableCodeSet)
        Me.tableAuditData = New AuditDataDataTable
        MyBase.Tables.Add(Me.tableAuditData)
        Me.tableCurrentUser = New CurrentUserDataTable
        MyBase.Tables.Add(Me.tableCurrentUser)
        Me.tableRuleList = New RuleListDataTable
        MyBase.Tables.Add(Me.tableRuleList)
        Me.tableRuleItems = New RuleItemsDataTable
        MyBase.Tables.Add(Me.tableRuleItems)
        Me.tableComplianceTypeList = New ComplianceTypeListDataTable
        MyBase.Tables.Add(Me.tableComplianceTypeList)
        Me.tableRouteListMaster = New RouteListMasterDataTable
        MyBase.Tables.Add(Me.tableRouteListMaster)
        Me.tableRouteListDetail = New RouteListDetailDataTable
        MyBase.Tables.Add(Me.tableRouteListDetail)
        Me.tableRouteRuleList = New RouteRuleListDataTable
        MyBase.Tables.Add(Me.tableRouteRuleList)
        Me.tableTemplateList = New TemplateListDataTable
        MyBase.Tables.Add(Me.tableTemplateList)
        Me.tableRouteStatusList = New RouteStatusListDataTable
        MyBase.Tables.Add(Me.tableRouteStatusList)
        Me.tableDocReferenceList = New DocReferenceListDataTable
        MyBase.Tables.Add(Me.tableDocReferenceList)
        Me.tableUniReferenceList = New UniReferenceListDataTable
        MyBase.Tables.Add(Me.tableUniReferenceList)
        Me.tableDocDateTypeList = New DocDateTypeListDataTable
        MyBase.Tables.Add(Me.tableDocDateTypeList)
        Me.tableUsePhone = New UsePhoneDataTable
        MyBase.Tables.Add(Me.tableUsePhone)
        Me.tablePriorityList = New PriorityListDataTable
        MyBase.Tables.Add(Me.tablePriorityList)
        Me.tablePayControlList = New PayControlListDataTable
        MyBase.Tables.Add(Me.tablePayControlList)
        Me.tableUCModuleList = New UCModuleListDataTable
        MyBase.Tables.Add(Me.tableUCModuleList)
        Me.tableUCFunction = New UCFunctionDataTable
        MyBase.Tables.Add(Me.tableUCFunction)
        Me.tableAlertType = New AlertTypeDataTable
        MyBase.Tables.Add(Me.tableAlertType)
        Me.tableCompanyDivisionList = New CompanyDivisionListDataTable
        MyBase.Tables.Add(Me.tableCompanyDivisionList)
        Me.tableWBPartList = New WBPartListDataTable
        MyBase.Tables.Add(Me.tableWBPartList)
        Me.tableFlexKeyItem = New FlexKeyItemDataTable
        MyBase.Tables.Add(Me.tableFlexKeyItem)
        Me.tableFlexKeyInfo = New FlexKeyInfoDataTable
        MyBase.Tables.Add(Me.tableFlexKeyInfo)
        Me.tableSysCatalog = New SysCatalogDataTable
        MyBase.Tables.Add(Me.tableSysCatalog)
        Me.tableUCRoleList = New UCRoleListDataTable
        MyBase.Tables.Add(Me.tableUCRoleList)
        Me.tableUCRoleFunctions = New UCRoleFunctionsDataTable
        MyBase.Tables.Add(Me.tableUCRoleFunctions)
        Me.tableUCRoleNonFunctions = New UCRoleNonFunctionsDataTable
        MyBase.Tables.Add(Me.tableUCRoleNonFunctions)
        Me.tableUCSubRoleList = New UCSubRoleListDataTable
        MyBase.Tables.Add(Me.tableUCSubRoleList)
        Me.tableItemPermits = New ItemPermitsDataTable
        MyBase.Tables.Add(Me.tableItemPermits)
        Me.tableUnusedSubRoleList = New UnusedSubRoleListDataTable
        MyBase.Tables.Add(Me.tableUnusedSubRoleList)
        Me.tableEventAgentList = New EventAgentListDataTable
        MyBase.Tables.Add(Me.tableEventAgentList)
        Me.tableEventSubscriptionList = New EventSubscriptionListDataTable
        MyBase.Tables.Add(Me.tableEventSubscriptionList)
        Me.tablePartConfig = New PartConfigDataTable
        MyBase.Tables.Add(Me.tablePartConfig)
        Me.tableRuleItemValidationIssue = New RuleItemValidationIssueDataTable
        MyBase.Tables.Add(Me.tableRuleItemValidationIssue)
        Me.tableComplianceTypeMap = New ComplianceTypeMapDataTable(false)
        MyBase.Tables.Add(Me.tableComplianceTypeMap)
        Me.tableRuleItemValidation = New RuleItemValidationDataTable
        MyBase.Tables.Add(Me.tableRuleItemValidation)
        Me.tableSQLCustomizedProcs = New SQLCustomizedProcsDataTable
        MyBase.Tables.Add(Me.tableSQLCustomizedProcs)
        Me.tableUIPartItem = New UIPartItemDataTable
        MyBase.Tables.Add(Me.tableUIPartItem)
        Me.tableRouteListMap = New RouteListMapDataTable
        MyBase.Tables.Add(Me.tableRouteListMap)
        Me.tableProgramList = New ProgramListDataTable
        MyBase.Tables.Add(Me.tableProgramList)
        Me.tableProgramMap = New ProgramMapDataTable
        MyBase.Tables.Add(Me.tableProgramMap)
        Me.tableComplianceMapInfo = New ComplianceMapInfoDataTable
        MyBase.Tables.Add(Me.tableComplianceMapInfo)
        Me.tableUIPart = New UIPartDataTable
        MyBase.Tables.Add(Me.tableUIPart)
        Me.tableWorkflowScriptLib = New WorkflowScriptLibDataTable
        MyBase.Tables.Add(Me.tableWorkflowScriptLib)
        Me.tableWorkflowScriptEvents = New WorkflowScriptEventsDataTable
        MyBase.Tables.Add(Me.tableWorkflowScriptEvents)
        Me.tableCloudStore = New CloudStoreDataTable
        MyBase.Tables.Add(Me.tableCloudStore)
        Me.tableAttachmentSummary = New AttachmentSummaryDataTable
        MyBase.Tables.Add(Me.tableAttachmentSummary)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("RuleListRuleItems", New Global.System.Data.DataColumn() {Me.tableRuleList.RuleKeyColumn}, New Global.System.Data.DataColumn() {Me.tableRuleItems.RuleKeyColumn})
        Me.tableRuleItems.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("RouteListMasterDetail", New Global.System.Data.DataColumn() {Me.tableRouteListMaster.RouteKeyColumn}, New Global.System.Data.DataColumn() {Me.tableRouteListDetail.RouteKeyColumn})
        Me.tableRouteListDetail.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("RouteListMasterRule", New Global.System.Data.DataColumn() {Me.tableRouteListMaster.RouteKeyColumn}, New Global.System.Data.DataColumn() {Me.tableRouteRuleList.RouteKeyColumn})
        Me.tableRouteRuleList.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("SubRoleUsage", New Global.System.Data.DataColumn() {Me.tableUCRoleList.UCRoleKeyColumn}, New Global.System.Data.DataColumn() {Me.tableUCSubRoleList.SubUCRoleKeyColumn})
        Me.tableUCSubRoleList.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("SubRoles", New Global.System.Data.DataColumn() {Me.tableUCRoleList.UCRoleKeyColumn}, New Global.System.Data.DataColumn() {Me.tableUCSubRoleList.UCRoleKeyColumn})
        Me.tableUCSubRoleList.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("EventAgentSubscriptions", New Global.System.Data.DataColumn() {Me.tableEventAgentList.EventAgentKeyColumn}, New Global.System.Data.DataColumn() {Me.tableEventSubscriptionList.EventAgentKeyColumn})
        Me.tableEventSubscriptionList.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("RuleItemValidationIssues", New Global.System.Data.DataColumn() {Me.tableRuleItems.RuleItemKeyColumn}, New Global.System.Data.DataColumn() {Me.tableRuleItemValidationIssue.RuleItemKeyColumn})
        Me.tableRuleItemValidationIssue.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_ComplianceTypeList_ComplianceTypeMap", New Global.System.Data.DataColumn() {Me.tableComplianceTypeList.ComplianceTypeKeyColumn}, New Global.System.Data.DataColumn() {Me.tableComplianceTypeMap.ComplianceTypeKeyColumn})
        Me.tableComplianceTypeMap.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("UIPartItems", New Global.System.Data.DataColumn() {Me.tableUIPart.PartNameColumn}, New Global.System.Data.DataColumn() {Me.tableUIPartItem.PartNameColumn})
        Me.tableUIPartItem.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ProgramProjectList", New Global.System.Data.DataColumn() {Me.tableProgramList.ProgramKeyColumn}, New Global.System.Data.DataColumn() {Me.tableProgramMap.ProgramKeyColumn})
        Me.tableProgramMap.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_WorkflowScriptLib_xsfDocWorkflow", New Global.System.Data.DataColumn() {Me.tableWorkflowScriptLib.WorkflowScriptKeyColumn}, New Global.System.Data.DataColumn() {Me.tableWorkflowScriptEvents.WorkflowScriptKeyColumn})
        Me.tableWorkflowScriptEvents.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationRuleListRuleItems = New Global.System.Data.DataRelation("RuleListRuleItems", New Global.System.Data.DataColumn() {Me.tableRuleList.RuleKeyColumn}, New Global.System.Data.DataColumn() {Me.tableRuleItems.RuleKeyColumn}, false)
        Me.Relations.Add(Me.relationRuleListRuleItems)
        Me.relationRouteListMasterDetail = New Global.System.Data.DataRelation("RouteListMasterDetail", New Global.System.Data.DataColumn() {Me.tableRouteListMaster.RouteKeyColumn}, New Global.System.Data.DataColumn() {Me.tableRouteListDetail.RouteKeyColumn}, false)
        Me.Relations.Add(Me.relationRouteListMasterDetail)
        Me.relationRouteListMasterRule = New Global.System.Data.DataRelation("RouteListMasterRule", New Global.System.Data.DataColumn() {Me.tableRouteListMaster.RouteKeyColumn}, New Global.System.Data.DataColumn() {Me.tableRouteRuleList.RouteKeyColumn}, false)
        Me.Relations.Add(Me.relationRouteListMasterRule)
        Me.relationSubRoleUsage = New Global.System.Data.DataRelation("SubRoleUsage", New Global.System.Data.DataColumn() {Me.tableUCRoleList.UCRoleKeyColumn}, New Global.System.Data.DataColumn() {Me.tableUCSubRoleList.SubUCRoleKeyColumn}, false)
        Me.Relations.Add(Me.relationSubRoleUsage)
        Me.relationSubRoles = New Global.System.Data.DataRelation("SubRoles", New Global.System.Data.DataColumn() {Me.tableUCRoleList.UCRoleKeyColumn}, New Global.System.Data.DataColumn() {Me.tableUCSubRoleList.UCRoleKeyColumn}, false)
        Me.Relations.Add(Me.relationSubRoles)
        Me.relationEventAgentSubscriptions = New Global.System.Data.DataRelation("EventAgentSubscriptions", New Global.System.Data.DataColumn() {Me.tableEventAgentList.EventAgentKeyColumn}, New Global.System.Data.DataColumn() {Me.tableEventSubscriptionList.EventAgentKeyColumn}, false)
        Me.Relations.Add(Me.relationEventAgentSubscriptions)
        Me.relationRuleItemValidationIssues = New Global.System.Data.DataRelation("RuleItemValidationIssues", New Global.System.Data.DataColumn() {Me.tableRuleItems.RuleItemKeyColumn}, New Global.System.Data.DataColumn() {Me.tableRuleItemValidationIssue.RuleItemKeyColumn}, false)
        Me.Relations.Add(Me.relationRuleItemValidationIssues)
        Me.relationFK_ComplianceTypeList_ComplianceTypeMap = New Global.System.Data.DataRelation("FK_ComplianceTypeList_ComplianceTypeMap", New Global.System.Data.DataColumn() {Me.tableComplianceTypeList.ComplianceTypeKeyColumn}, New Global.System.Data.DataColumn() {Me.tableComplianceTypeMap.ComplianceTypeKeyColumn}, false)
        Me.Relations.Add(Me.relationFK_ComplianceTypeList_ComplianceTypeMap)
        Me.relationUIPartItems = New Global.System.Data.DataRelation("UIPartItems", New Global.System.Data.DataColumn() {Me.tableUIPart.PartNameColumn}, New Global.System.Data.DataColumn() {Me.tableUIPartItem.PartNameColumn}, false)
        Me.Relations.Add(Me.relationUIPartItems)
        Me.relationProgramProjectList = New Global.System.Data.DataRelation("ProgramProjectList", New Global.System.Data.DataColumn() {Me.tableProgramList.ProgramKeyColumn}, New Global.System.Data.DataColumn() {Me.tableProgramMap.ProgramKeyColumn}, false)
        Me.Relations.Add(Me.relationProgramProjectList)
        Me.relationFK_WorkflowScriptLib_xsfDocWorkflow = New Global.System.Data.DataRelation("FK_WorkflowScriptLib_xsfDocWorkflow", New Global.System.Data.DataColumn() {Me.tableWorkflowScriptLib.WorkflowScriptKeyColumn}, New Global.System.Data.DataColumn() {Me.tableWorkflowScriptEvents.WorkflowScriptKeyColumn}, false)
        Me.Relations.Add(Me.relationFK_WorkflowScriptLib_xsfDocWorkflow)
        Me.relationPartConfigItem = New Global.System.Data.DataRelation("PartConfigItem", New Global.System.Data.DataColumn() {Me.tableUIPartItem.PartNameColumn, Me.tableUIPartItem.ItemNameColumn}, New Global.System.Data.DataColumn() {Me.tablePartConfig.PartNameColumn, Me.tablePartConfig.ItemNameColumn}, false)
        Me.Relations.Add(Me.relationPartConfigItem)
        Me.relationRuleList_RuleItemValidation = New Global.System.Data.DataRelation("RuleList_RuleItemValidation", New Global.System.Data.DataColumn() {Me.tableRuleList.RuleKeyColumn}, New Global.System.Data.DataColumn() {Me.tableRuleItemValidation.RuleKeyColumn}, false)
        Me.Relations.Add(Me.relationRuleList_RuleItemValidation)
        Me.relationComplianceTypeMapInfo = New Global.System.Data.DataRelation("ComplianceTypeMapInfo", New Global.System.Data.DataColumn() {Me.tableComplianceTypeList.ComplianceTypeKeyColumn}, New Global.System.Data.DataColumn() {Me.tableComplianceMapInfo.ComplianceTypeKeyColumn}, false)
        Me.Relations.Add(Me.relationComplianceTypeMapInfo)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUCFunctionMap() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCSIList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRegionList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCODE_ASOF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTemplateDefinitions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDocTypeList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDocTypeSubcodes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCodeList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCodeSet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAuditData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCurrentUser() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRuleList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRuleItems() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeComplianceTypeList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRouteListMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRouteListDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRouteRuleList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTemplateList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRouteStatusList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDocReferenceList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUniReferenceList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDocDateTypeList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUsePhone() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePriorityList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePayControlList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUCModuleList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUCFunction() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAlertType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCompanyDivisionList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeWBPartList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFlexKeyItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFlexKeyInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSysCatalog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUCRoleList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUCRoleFunctions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUCRoleNonFunctions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUCSubRoleList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeItemPermits() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUnusedSubRoleList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEventAgentList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEventSubscriptionList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePartConfig() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRuleItemValidationIssue() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeComplianceTypeMap() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRuleItemValidation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSQLCustomizedProcs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUIPartItem() As Boolean
        Return false
    End Function
    
End Class
