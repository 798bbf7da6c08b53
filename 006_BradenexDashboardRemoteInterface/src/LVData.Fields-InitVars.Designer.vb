Option Strict Off
Option Explicit On

Partial Public Class LVData
    Inherits Global.System.Data.DataSet
    
    Private tableUCFunctionMap As UCFunctionMapDataTable
    
    Private tableCSIList As CSIListDataTable
    
    Private tableRegionList As RegionListDataTable
    
    Private tableCODE_ASOF As CODE_ASOFDataTable
    
    Private tableTemplateDefinitions As TemplateDefinitionsDataTable
    
    Private tableDocTypeList As DocTypeListDataTable
    
    Private tableDocTypeSubcodes As DocTypeSubcodesDataTable
    
    Private tableCodeList As CodeListDataTable
    
    Private tableCodeSet As CodeSetDataTable
    
    Private tableAuditData As AuditDataDataTable
    
    Private tableCurrentUser As CurrentUserDataTable
    
    Private tableRuleList As RuleListDataTable
    
    Private tableRuleItems As RuleItemsDataTable
    
    Private tableComplianceTypeList As ComplianceTypeListDataTable
    
    Private tableRouteListMaster As RouteListMasterDataTable
    
    Private tableRouteListDetail As RouteListDetailDataTable
    
    Private tableRouteRuleList As RouteRuleListDataTable
    
    Private tableTemplateList As TemplateListDataTable
    
    Private tableRouteStatusList As RouteStatusListDataTable
    
    Private tableDocReferenceList As DocReferenceListDataTable
    
    Private tableUniReferenceList As UniReferenceListDataTable
    
    Private tableDocDateTypeList As DocDateTypeListDataTable
    
    Private tableUsePhone As UsePhoneDataTable
    
    Private tablePriorityList As PriorityListDataTable
    
    Private tablePayControlList As PayControlListDataTable
    
    Private tableUCModuleList As UCModuleListDataTable
    
    Private tableUCFunction As UCFunctionDataTable
    
    Private tableAlertType As AlertTypeDataTable
    
    Private tableCompanyDivisionList As CompanyDivisionListDataTable
    
    Private tableWBPartList As WBPartListDataTable
    
    Private tableFlexKeyItem As FlexKeyItemDataTable
    
    Private tableFlexKeyInfo As FlexKeyInfoDataTable
    
    Private tableSysCatalog As SysCatalogDataTable
    
    Private tableUCRoleList As UCRoleListDataTable
    
    Private tableUCRoleFunctions As UCRoleFunctionsDataTable
    
    Private tableUCRoleNonFunctions As UCRoleNonFunctionsDataTable
    
    Private tableUCSubRoleList As UCSubRoleListDataTable
    
    Private tableItemPermits As ItemPermitsDataTable
    
    Private tableUnusedSubRoleList As UnusedSubRoleListDataTable
    
    Private tableEventAgentList As EventAgentListDataTable
    
    Private tableEventSubscriptionList As EventSubscriptionListDataTable
    
    Private tablePartConfig As PartConfigDataTable
    
    Private tableRuleItemValidationIssue As RuleItemValidationIssueDataTable
    
    Private tableComplianceTypeMap As ComplianceTypeMapDataTable
    
    Private tableRuleItemValidation As RuleItemValidationDataTable
    
    Private tableSQLCustomizedProcs As SQLCustomizedProcsDataTable
    
    Private tableUIPartItem As UIPartItemDataTable
    
    Private tableRouteListMap As RouteListMapDataTable
    
    Private tableProgramList As ProgramListDataTable
    
    Private tableProgramMap As ProgramMapDataTable
    
    Private tableComplianceMapInfo As ComplianceMapInfoDataTable
    
    Private tableUIPart As UIPartDataTable
    
    Private tableWorkflowScriptLib As WorkflowScriptLibDataTable
    
    Private tableWorkflowScriptEvents As WorkflowScriptEventsDataTable
    
    Private tableCloudStore As CloudStoreDataTable
    
    Private tableAttachmentSummary As AttachmentSummaryDataTable
    
    Private relationRuleListRuleItems As Global.System.Data.DataRelation
    
    Private relationRouteListMasterDetail As Global.System.Data.DataRelation
    
    Private relationRouteListMasterRule As Global.System.Data.DataRelation
    
    Private relationSubRoleUsage As Global.System.Data.DataRelation
    
    Private relationSubRoles As Global.System.Data.DataRelation
    
    Private relationEventAgentSubscriptions As Global.System.Data.DataRelation
    
    Private relationRuleItemValidationIssues As Global.System.Data.DataRelation
    
    Private relationFK_ComplianceTypeList_ComplianceTypeMap As Global.System.Data.DataRelation
    
    Private relationUIPartItems As Global.System.Data.DataRelation
    
    Private relationProgramProjectList As Global.System.Data.DataRelation
    
    Private relationFK_WorkflowScriptLib_xsfDocWorkflow As Global.System.Data.DataRelation
    
    Private relationPartConfigItem As Global.System.Data.DataRelation
    
    Private relationRuleList_RuleItemValidation As Global.System.Data.DataRelation
    
    Private relationComplianceTypeMapInfo As Global.System.Data.DataRelation
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableUCFunctionMap = CType(MyBase.Tables("UCFunctionMap"),UCFunctionMapDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUCFunctionMap) Is Nothing) Then
                Me.tableUCFunctionMap.InitVars
            End If
        End If
        Me.tableCSIList = CType(MyBase.Tables("CSIList"),CSIListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCSIList) Is Nothing) Then
                Me.tableCSIList.InitVars
            End If
        End If
        Me.tableRegionList = CType(MyBase.Tables("RegionList"),RegionListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRegionList) Is Nothing) Then
                Me.tableRegionList.InitVars
            End If
        End If
        Me.tableCODE_ASOF = CType(MyBase.Tables("CODE_ASOF"),CODE_ASOFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCODE_ASOF) Is Nothing) Then
                Me.tableCODE_ASOF.InitVars
            End If
        End If
        Me.tableTemplateDefinitions = CType(MyBase.Tables("TemplateDefinitions"),TemplateDefinitionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTemplateDefinitions) Is Nothing) Then
                Me.tableTemplateDefinitions.InitVars
            End If
        End If
        Me.tableDocTypeList = CType(MyBase.Tables("DocTypeList"),DocTypeListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocTypeList) Is Nothing) Then
                Me.tableDocTypeList.InitVars
            End If
        End If
        Me.tableDocTypeSubcodes = CType(MyBase.Tables("DocTypeSubcodes"),DocTypeSubcodesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocTypeSubcodes) Is Nothing) Then
                Me.tableDocTypeSubcodes.InitVars
            End If
        End If
        Me.tableCodeList = CType(MyBase.Tables("CodeList"),CodeListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCodeList) Is Nothing) Then
                Me.tableCodeList.InitVars
            End If
        End If
        Me.tableCodeSet = CType(MyBase.Tables("CodeSet"),CodeSetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCodeSet) Is Nothing) Then
                Me.tableCodeSet.InitVars
            End If
        End If
        Me.tableAuditData = CType(MyBase.Tables("AuditData"),AuditDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAuditData) Is Nothing) Then
                Me.tableAuditData.InitVars
            End If
        End If
        Me.tableCurrentUser = CType(MyBase.Tables("CurrentUser"),CurrentUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCurrentUser) Is Nothing) Then
                Me.tableCurrentUser.InitVars
            End If
        End If
        Me.tableRuleList = CType(MyBase.Tables("RuleList"),RuleListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRuleList) Is Nothing) Then
                Me.tableRuleList.InitVars
            End If
        End If
        Me.tableRuleItems = CType(MyBase.Tables("RuleItems"),RuleItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRuleItems) Is Nothing) Then
                Me.tableRuleItems.InitVars
            End If
        End If
        Me.tableComplianceTypeList = CType(MyBase.Tables("ComplianceTypeList"),ComplianceTypeListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComplianceTypeList) Is Nothing) Then
                Me.tableComplianceTypeList.InitVars
            End If
        End If
        Me.tableRouteListMaster = CType(MyBase.Tables("RouteListMaster"),RouteListMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRouteListMaster) Is Nothing) Then
                Me.tableRouteListMaster.InitVars
            End If
        End If
        Me.tableRouteListDetail = CType(MyBase.Tables("RouteListDetail"),RouteListDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRouteListDetail) Is Nothing) Then
                Me.tableRouteListDetail.InitVars
            End If
        End If
        Me.tableRouteRuleList = CType(MyBase.Tables("RouteRuleList"),RouteRuleListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRouteRuleList) Is Nothing) Then
                Me.tableRouteRuleList.InitVars
            End If
        End If
        Me.tableTemplateList = CType(MyBase.Tables("TemplateList"),TemplateListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTemplateList) Is Nothing) Then
                Me.tableTemplateList.InitVars
            End If
        End If
        Me.tableRouteStatusList = CType(MyBase.Tables("RouteStatusList"),RouteStatusListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRouteStatusList) Is Nothing) Then
                Me.tableRouteStatusList.InitVars
            End If
        End If
        Me.tableDocReferenceList = CType(MyBase.Tables("DocReferenceList"),DocReferenceListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocReferenceList) Is Nothing) Then
                Me.tableDocReferenceList.InitVars
            End If
        End If
        Me.tableUniReferenceList = CType(MyBase.Tables("UniReferenceList"),UniReferenceListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUniReferenceList) Is Nothing) Then
                Me.tableUniReferenceList.InitVars
            End If
        End If
        Me.tableDocDateTypeList = CType(MyBase.Tables("DocDateTypeList"),DocDateTypeListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocDateTypeList) Is Nothing) Then
                Me.tableDocDateTypeList.InitVars
            End If
        End If
        Me.tableUsePhone = CType(MyBase.Tables("UsePhone"),UsePhoneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsePhone) Is Nothing) Then
                Me.tableUsePhone.InitVars
            End If
        End If
        Me.tablePriorityList = CType(MyBase.Tables("PriorityList"),PriorityListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePriorityList) Is Nothing) Then
                Me.tablePriorityList.InitVars
            End If
        End If
        Me.tablePayControlList = CType(MyBase.Tables("PayControlList"),PayControlListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePayControlList) Is Nothing) Then
                Me.tablePayControlList.InitVars
            End If
        End If
        Me.tableUCModuleList = CType(MyBase.Tables("UCModuleList"),UCModuleListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUCModuleList) Is Nothing) Then
                Me.tableUCModuleList.InitVars
            End If
        End If
        Me.tableUCFunction = CType(MyBase.Tables("UCFunction"),UCFunctionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUCFunction) Is Nothing) Then
                Me.tableUCFunction.InitVars
            End If
        End If
        Me.tableAlertType = CType(MyBase.Tables("AlertType"),AlertTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlertType) Is Nothing) Then
                Me.tableAlertType.InitVars
            End If
        End If
        Me.tableCompanyDivisionList = CType(MyBase.Tables("CompanyDivisionList"),CompanyDivisionListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompanyDivisionList) Is Nothing) Then
                Me.tableCompanyDivisionList.InitVars
            End If
        End If
        Me.tableWBPartList = CType(MyBase.Tables("WBPartList"),WBPartListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWBPartList) Is Nothing) Then
                Me.tableWBPartList.InitVars
            End If
        End If
        Me.tableFlexKeyItem = CType(MyBase.Tables("FlexKeyItem"),FlexKeyItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFlexKeyItem) Is Nothing) Then
                Me.tableFlexKeyItem.InitVars
            End If
        End If
        Me.tableFlexKeyInfo = CType(MyBase.Tables("FlexKeyInfo"),FlexKeyInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFlexKeyInfo) Is Nothing) Then
                Me.tableFlexKeyInfo.InitVars
            End If
        End If
        Me.tableSysCatalog = CType(MyBase.Tables("SysCatalog"),SysCatalogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSysCatalog) Is Nothing) Then
                Me.tableSysCatalog.InitVars
            End If
        End If
        Me.tableUCRoleList = CType(MyBase.Tables("UCRoleList"),UCRoleListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUCRoleList) Is Nothing) Then
                Me.tableUCRoleList.InitVars
            End If
        End If
        Me.tableUCRoleFunctions = CType(MyBase.Tables("UCRoleFunctions"),UCRoleFunctionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUCRoleFunctions) Is Nothing) Then
                Me.tableUCRoleFunctions.InitVars
            End If
        End If
        Me.tableUCRoleNonFunctions = CType(MyBase.Tables("UCRoleNonFunctions"),UCRoleNonFunctionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUCRoleNonFunctions) Is Nothing) Then
                Me.tableUCRoleNonFunctions.InitVars
            End If
        End If
        Me.tableUCSubRoleList = CType(MyBase.Tables("UCSubRoleList"),UCSubRoleListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUCSubRoleList) Is Nothing) Then
                Me.tableUCSubRoleList.InitVars
            End If
        End If
        Me.tableItemPermits = CType(MyBase.Tables("ItemPermits"),ItemPermitsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItemPermits) Is Nothing) Then
                Me.tableItemPermits.InitVars
            End If
        End If
        Me.tableUnusedSubRoleList = CType(MyBase.Tables("UnusedSubRoleList"),UnusedSubRoleListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnusedSubRoleList) Is Nothing) Then
                Me.tableUnusedSubRoleList.InitVars
            End If
        End If
        Me.tableEventAgentList = CType(MyBase.Tables("EventAgentList"),EventAgentListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEventAgentList) Is Nothing) Then
                Me.tableEventAgentList.InitVars
            End If
        End If
        Me.tableEventSubscriptionList = CType(MyBase.Tables("EventSubscriptionList"),EventSubscriptionListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEventSubscriptionList) Is Nothing) Then
                Me.tableEventSubscriptionList.InitVars
            End If
        End If
        Me.tablePartConfig = CType(MyBase.Tables("PartConfig"),PartConfigDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePartConfig) Is Nothing) Then
                Me.tablePartConfig.InitVars
            End If
        End If
        Me.tableRuleItemValidationIssue = CType(MyBase.Tables("RuleItemValidationIssue"),RuleItemValidationIssueDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRuleItemValidationIssue) Is Nothing) Then
                Me.tableRuleItemValidationIssue.InitVars
            End If
        End If
        Me.tableComplianceTypeMap = CType(MyBase.Tables("ComplianceTypeMap"),ComplianceTypeMapDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComplianceTypeMap) Is Nothing) Then
                Me.tableComplianceTypeMap.InitVars
            End If
        End If
        Me.tableRuleItemValidation = CType(MyBase.Tables("RuleItemValidation"),RuleItemValidationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRuleItemValidation) Is Nothing) Then
                Me.tableRuleItemValidation.InitVars
            End If
        End If
        Me.tableSQLCustomizedProcs = CType(MyBase.Tables("SQLCustomizedProcs"),SQLCustomizedProcsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSQLCustomizedProcs) Is Nothing) Then
                Me.tableSQLCustomizedProcs.InitVars
            End If
        End If
        Me.tableUIPartItem = CType(MyBase.Tables("UIPartItem"),UIPartItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUIPartItem) Is Nothing) Then
                Me.tableUIPartItem.InitVars
            End If
        End If
        Me.tableRouteListMap = CType(MyBase.Tables("RouteListMap"),RouteListMapDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRouteListMap) Is Nothing) Then
                Me.tableRouteListMap.InitVars
            End If
        End If
        Me.tableProgramList = CType(MyBase.Tables("ProgramList"),ProgramListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProgramList) Is Nothing) Then
                Me.tableProgramList.InitVars
            End If
        End If
        Me.tableProgramMap = CType(MyBase.Tables("ProgramMap"),ProgramMapDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProgramMap) Is Nothing) Then
                Me.tableProgramMap.InitVars
            End If
        End If
        Me.tableComplianceMapInfo = CType(MyBase.Tables("ComplianceMapInfo"),ComplianceMapInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComplianceMapInfo) Is Nothing) Then
                Me.tableComplianceMapInfo.InitVars
            End If
        End If
        Me.tableUIPart = CType(MyBase.Tables("UIPart"),UIPartDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUIPart) Is Nothing) Then
                Me.tableUIPart.InitVars
            End If
        End If
        Me.tableWorkflowScriptLib = CType(MyBase.Tables("WorkflowScriptLib"),WorkflowScriptLibDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWorkflowScriptLib) Is Nothing) Then
                Me.tableWorkflowScriptLib.InitVars
            End If
        End If
        Me.tableWorkflowScriptEvents = CType(MyBase.Tables("WorkflowScriptEvents"),WorkflowScriptEventsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWorkflowScriptEvents) Is Nothing) Then
                Me.tableWorkflowScriptEvents.InitVars
            End If
        End If
        Me.tableCloudStore = CType(MyBase.Tables("CloudStore"),CloudStoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCloudStore) Is Nothing) Then
                Me.tableCloudStore.InitVars
            End If
        End If
        Me.tableAttachmentSummary = CType(MyBase.Tables("AttachmentSummary"),AttachmentSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAttachmentSummary) Is Nothing) Then
                Me.tableAttachmentSummary.InitVars
            End If
        End If
        Me.relationRuleListRuleItems = Me.Relations("RuleListRuleItems")
        Me.relationRouteListMasterDetail = Me.Relations("RouteListMasterDetail")
        Me.relationRouteListMasterRule = Me.Relations("RouteListMasterRule")
        Me.relationSubRoleUsage = Me.Relations("SubRoleUsage")
        Me.relationSubRoles = Me.Relations("SubRoles")
        Me.relationEventAgentSubscriptions = Me.Relations("EventAgentSubscriptions")
        Me.relationRuleItemValidationIssues = Me.Relations("RuleItemValidationIssues")
        Me.relationFK_ComplianceTypeList_ComplianceTypeMap = Me.Relations("FK_ComplianceTypeList_ComplianceTypeMap")
        Me.relationUIPartItems = Me.Relations("UIPartItems")
        Me.relationProgramProjectList = Me.Relations("ProgramProjectList")
        Me.relationFK_WorkflowScriptLib_xsfDocWorkflow = Me.Relations("FK_WorkflowScriptLib_xsfDocWorkflow")
        Me.relationPartConfigItem = Me.Relations("PartConfigItem")
        Me.relationRuleList_RuleItemValidation = Me.Relations("RuleList_RuleItemValidation")
        Me.relationComplianceTypeMapInfo = Me.Relations("ComplianceTypeMapInfo")
    End Sub
    
End Class
