Option Strict Off
Option Explicit On

Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCODE_ASOF = CType(MyBase.Tables("CODE_ASOF"),CODE_ASOFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCODE_ASOF) Is Nothing) Then
                Me.tableCODE_ASOF.InitVars
            End If
        End If
        Me.tableDocTypeList = CType(MyBase.Tables("DocTypeList"),DocTypeListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocTypeList) Is Nothing) Then
                Me.tableDocTypeList.InitVars
            End If
        End If
        Me.tableUserList = CType(MyBase.Tables("UserList"),UserListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserList) Is Nothing) Then
                Me.tableUserList.InitVars
            End If
        End If
        Me.tableUserDetail = CType(MyBase.Tables("UserDetail"),UserDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserDetail) Is Nothing) Then
                Me.tableUserDetail.InitVars
            End If
        End If
        Me.tableUserDetailNotify = CType(MyBase.Tables("UserDetailNotify"),UserDetailNotifyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserDetailNotify) Is Nothing) Then
                Me.tableUserDetailNotify.InitVars
            End If
        End If
        Me.tableAuditData = CType(MyBase.Tables("AuditData"),AuditDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAuditData) Is Nothing) Then
                Me.tableAuditData.InitVars
            End If
        End If
        Me.tableViewAuditData = CType(MyBase.Tables("ViewAuditData"),ViewAuditDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableViewAuditData) Is Nothing) Then
                Me.tableViewAuditData.InitVars
            End If
        End If
        Me.tableCurrentUser = CType(MyBase.Tables("CurrentUser"),CurrentUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCurrentUser) Is Nothing) Then
                Me.tableCurrentUser.InitVars
            End If
        End If
        Me.tableCurrentUserPerms = CType(MyBase.Tables("CurrentUserPerms"),CurrentUserPermsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCurrentUserPerms) Is Nothing) Then
                Me.tableCurrentUserPerms.InitVars
            End If
        End If
        Me.tableCurrentUserNotify = CType(MyBase.Tables("CurrentUserNotify"),CurrentUserNotifyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCurrentUserNotify) Is Nothing) Then
                Me.tableCurrentUserNotify.InitVars
            End If
        End If
        Me.tableUserActionItemList = CType(MyBase.Tables("UserActionItemList"),UserActionItemListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserActionItemList) Is Nothing) Then
                Me.tableUserActionItemList.InitVars
            End If
        End If
        Me.tableFileImage = CType(MyBase.Tables("FileImage"),FileImageDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFileImage) Is Nothing) Then
                Me.tableFileImage.InitVars
            End If
        End If
        Me.tableUserProjectList = CType(MyBase.Tables("UserProjectList"),UserProjectListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserProjectList) Is Nothing) Then
                Me.tableUserProjectList.InitVars
            End If
        End If
        Me.tableFileList = CType(MyBase.Tables("FileList"),FileListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFileList) Is Nothing) Then
                Me.tableFileList.InitVars
            End If
        End If
        Me.tableProjectTeamList = CType(MyBase.Tables("ProjectTeamList"),ProjectTeamListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectTeamList) Is Nothing) Then
                Me.tableProjectTeamList.InitVars
            End If
        End If
        Me.tableProjectDocSummary = CType(MyBase.Tables("ProjectDocSummary"),ProjectDocSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectDocSummary) Is Nothing) Then
                Me.tableProjectDocSummary.InitVars
            End If
        End If
        Me.tableProjectDocsByType = CType(MyBase.Tables("ProjectDocsByType"),ProjectDocsByTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectDocsByType) Is Nothing) Then
                Me.tableProjectDocsByType.InitVars
            End If
        End If
        Me.tableUserLookupPartialList = CType(MyBase.Tables("UserLookupPartialList"),UserLookupPartialListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserLookupPartialList) Is Nothing) Then
                Me.tableUserLookupPartialList.InitVars
            End If
        End If
        Me.tableDocMasterDetail = CType(MyBase.Tables("DocMasterDetail"),DocMasterDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocMasterDetail) Is Nothing) Then
                Me.tableDocMasterDetail.InitVars
            End If
        End If
        Me.tableDocAttachedFile = CType(MyBase.Tables("DocAttachedFile"),DocAttachedFileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocAttachedFile) Is Nothing) Then
                Me.tableDocAttachedFile.InitVars
            End If
        End If
        Me.tableDocItemComment = CType(MyBase.Tables("DocItemComment"),DocItemCommentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocItemComment) Is Nothing) Then
                Me.tableDocItemComment.InitVars
            End If
        End If
        Me.tableDocItem = CType(MyBase.Tables("DocItem"),DocItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocItem) Is Nothing) Then
                Me.tableDocItem.InitVars
            End If
        End If
        Me.tableDocItemTask = CType(MyBase.Tables("DocItemTask"),DocItemTaskDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocItemTask) Is Nothing) Then
                Me.tableDocItemTask.InitVars
            End If
        End If
        Me.tableDocRoute = CType(MyBase.Tables("DocRoute"),DocRouteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocRoute) Is Nothing) Then
                Me.tableDocRoute.InitVars
            End If
        End If
        Me.tableDocDates = CType(MyBase.Tables("DocDates"),DocDatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocDates) Is Nothing) Then
                Me.tableDocDates.InitVars
            End If
        End If
        Me.tableUserAlert = CType(MyBase.Tables("UserAlert"),UserAlertDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserAlert) Is Nothing) Then
                Me.tableUserAlert.InitVars
            End If
        End If
        Me.tableUserRoles = CType(MyBase.Tables("UserRoles"),UserRolesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserRoles) Is Nothing) Then
                Me.tableUserRoles.InitVars
            End If
        End If
        Me.tableUserNonRoles = CType(MyBase.Tables("UserNonRoles"),UserNonRolesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserNonRoles) Is Nothing) Then
                Me.tableUserNonRoles.InitVars
            End If
        End If
        Me.tableUserFileList = CType(MyBase.Tables("UserFileList"),UserFileListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserFileList) Is Nothing) Then
                Me.tableUserFileList.InitVars
            End If
        End If
        Me.tableDocAddr = CType(MyBase.Tables("DocAddr"),DocAddrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocAddr) Is Nothing) Then
                Me.tableDocAddr.InitVars
            End If
        End If
        Me.tableDocMeetingAttendee = CType(MyBase.Tables("DocMeetingAttendee"),DocMeetingAttendeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocMeetingAttendee) Is Nothing) Then
                Me.tableDocMeetingAttendee.InitVars
            End If
        End If
        Me.tableDocList = CType(MyBase.Tables("DocList"),DocListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocList) Is Nothing) Then
                Me.tableDocList.InitVars
            End If
        End If
        Me.tableDocInstruction = CType(MyBase.Tables("DocInstruction"),DocInstructionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocInstruction) Is Nothing) Then
                Me.tableDocInstruction.InitVars
            End If
        End If
        Me.tableDocCompliance = CType(MyBase.Tables("DocCompliance"),DocComplianceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocCompliance) Is Nothing) Then
                Me.tableDocCompliance.InitVars
            End If
        End If
        Me.tableItemContainerList = CType(MyBase.Tables("ItemContainerList"),ItemContainerListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItemContainerList) Is Nothing) Then
                Me.tableItemContainerList.InitVars
            End If
        End If
        Me.tableFileVersionHistory = CType(MyBase.Tables("FileVersionHistory"),FileVersionHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFileVersionHistory) Is Nothing) Then
                Me.tableFileVersionHistory.InitVars
            End If
        End If
        Me.tableCurrentUserPermDetail = CType(MyBase.Tables("CurrentUserPermDetail"),CurrentUserPermDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCurrentUserPermDetail) Is Nothing) Then
                Me.tableCurrentUserPermDetail.InitVars
            End If
        End If
        Me.tableCurrentUserRoles = CType(MyBase.Tables("CurrentUserRoles"),CurrentUserRolesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCurrentUserRoles) Is Nothing) Then
                Me.tableCurrentUserRoles.InitVars
            End If
        End If
        Me.tableDocRevision = CType(MyBase.Tables("DocRevision"),DocRevisionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocRevision) Is Nothing) Then
                Me.tableDocRevision.InitVars
            End If
        End If
        Me.tableDocRevisionList = CType(MyBase.Tables("DocRevisionList"),DocRevisionListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocRevisionList) Is Nothing) Then
                Me.tableDocRevisionList.InitVars
            End If
        End If
        Me.tableProjectChgMarkup = CType(MyBase.Tables("ProjectChgMarkup"),ProjectChgMarkupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectChgMarkup) Is Nothing) Then
                Me.tableProjectChgMarkup.InitVars
            End If
        End If
        Me.tableProjectDetail = CType(MyBase.Tables("ProjectDetail"),ProjectDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectDetail) Is Nothing) Then
                Me.tableProjectDetail.InitVars
            End If
        End If
        Me.tableProjectKPI = CType(MyBase.Tables("ProjectKPI"),ProjectKPIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectKPI) Is Nothing) Then
                Me.tableProjectKPI.InitVars
            End If
        End If
        Me.tableWeatherZipList = CType(MyBase.Tables("WeatherZipList"),WeatherZipListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWeatherZipList) Is Nothing) Then
                Me.tableWeatherZipList.InitVars
            End If
        End If
        Me.tableWeatherAtLocation = CType(MyBase.Tables("WeatherAtLocation"),WeatherAtLocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWeatherAtLocation) Is Nothing) Then
                Me.tableWeatherAtLocation.InitVars
            End If
        End If
        Me.tableDocRouteTransmittal = CType(MyBase.Tables("DocRouteTransmittal"),DocRouteTransmittalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocRouteTransmittal) Is Nothing) Then
                Me.tableDocRouteTransmittal.InitVars
            End If
        End If
        Me.tableProjectCASummary = CType(MyBase.Tables("ProjectCASummary"),ProjectCASummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectCASummary) Is Nothing) Then
                Me.tableProjectCASummary.InitVars
            End If
        End If
        Me.tableProjectCommitDetail = CType(MyBase.Tables("ProjectCommitDetail"),ProjectCommitDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectCommitDetail) Is Nothing) Then
                Me.tableProjectCommitDetail.InitVars
            End If
        End If
        Me.tableProjectFBDetail = CType(MyBase.Tables("ProjectFBDetail"),ProjectFBDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectFBDetail) Is Nothing) Then
                Me.tableProjectFBDetail.InitVars
            End If
        End If
        Me.tableDocAccess = CType(MyBase.Tables("DocAccess"),DocAccessDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocAccess) Is Nothing) Then
                Me.tableDocAccess.InitVars
            End If
        End If
        Me.tableDocAlert = CType(MyBase.Tables("DocAlert"),DocAlertDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocAlert) Is Nothing) Then
                Me.tableDocAlert.InitVars
            End If
        End If
        Me.tableCommentList = CType(MyBase.Tables("CommentList"),CommentListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCommentList) Is Nothing) Then
                Me.tableCommentList.InitVars
            End If
        End If
        Me.tableSubcontractDetails = CType(MyBase.Tables("SubcontractDetails"),SubcontractDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSubcontractDetails) Is Nothing) Then
                Me.tableSubcontractDetails.InitVars
            End If
        End If
        Me.tableSPRLineDetails = CType(MyBase.Tables("SPRLineDetails"),SPRLineDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPRLineDetails) Is Nothing) Then
                Me.tableSPRLineDetails.InitVars
            End If
        End If
        Me.tableDocInclusion = CType(MyBase.Tables("DocInclusion"),DocInclusionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocInclusion) Is Nothing) Then
                Me.tableDocInclusion.InitVars
            End If
        End If
        Me.tableDocRevItem = CType(MyBase.Tables("DocRevItem"),DocRevItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocRevItem) Is Nothing) Then
                Me.tableDocRevItem.InitVars
            End If
        End If
        Me.tableSubcontractLineIdleDetails = CType(MyBase.Tables("SubcontractLineIdleDetails"),SubcontractLineIdleDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSubcontractLineIdleDetails) Is Nothing) Then
                Me.tableSubcontractLineIdleDetails.InitVars
            End If
        End If
        Me.tableCORItem = CType(MyBase.Tables("CORItem"),CORItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCORItem) Is Nothing) Then
                Me.tableCORItem.InitVars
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
        Me.tableEventPool = CType(MyBase.Tables("EventPool"),EventPoolDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEventPool) Is Nothing) Then
                Me.tableEventPool.InitVars
            End If
        End If
        Me.tableEventInstanceData = CType(MyBase.Tables("EventInstanceData"),EventInstanceDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEventInstanceData) Is Nothing) Then
                Me.tableEventInstanceData.InitVars
            End If
        End If
        Me.tableBudgetAccountCategories = CType(MyBase.Tables("BudgetAccountCategories"),BudgetAccountCategoriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBudgetAccountCategories) Is Nothing) Then
                Me.tableBudgetAccountCategories.InitVars
            End If
        End If
        Me.tableDataSetClean = CType(MyBase.Tables("DataSetClean"),DataSetCleanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataSetClean) Is Nothing) Then
                Me.tableDataSetClean.InitVars
            End If
        End If
        Me.tableFilterItem = CType(MyBase.Tables("FilterItem"),FilterItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFilterItem) Is Nothing) Then
                Me.tableFilterItem.InitVars
            End If
        End If
        Me.tableBillablePCOList = CType(MyBase.Tables("BillablePCOList"),BillablePCOListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBillablePCOList) Is Nothing) Then
                Me.tableBillablePCOList.InitVars
            End If
        End If
        Me.tableAlertSubscription = CType(MyBase.Tables("AlertSubscription"),AlertSubscriptionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlertSubscription) Is Nothing) Then
                Me.tableAlertSubscription.InitVars
            End If
        End If
        Me.tableDocItemReferenceList = CType(MyBase.Tables("DocItemReferenceList"),DocItemReferenceListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocItemReferenceList) Is Nothing) Then
                Me.tableDocItemReferenceList.InitVars
            End If
        End If
        Me.tableCurrentUserDataStoreMap = CType(MyBase.Tables("CurrentUserDataStoreMap"),CurrentUserDataStoreMapDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCurrentUserDataStoreMap) Is Nothing) Then
                Me.tableCurrentUserDataStoreMap.InitVars
            End If
        End If
        Me.tableWBPartList = CType(MyBase.Tables("WBPartList"),WBPartListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWBPartList) Is Nothing) Then
                Me.tableWBPartList.InitVars
            End If
        End If
        Me.tableCatalogFile = CType(MyBase.Tables("CatalogFile"),CatalogFileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCatalogFile) Is Nothing) Then
                Me.tableCatalogFile.InitVars
            End If
        End If
        Me.tableCatalogFileCheckout = CType(MyBase.Tables("CatalogFileCheckout"),CatalogFileCheckoutDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCatalogFileCheckout) Is Nothing) Then
                Me.tableCatalogFileCheckout.InitVars
            End If
        End If
        Me.tableCatalogFileRStatus = CType(MyBase.Tables("CatalogFileRStatus"),CatalogFileRStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCatalogFileRStatus) Is Nothing) Then
                Me.tableCatalogFileRStatus.InitVars
            End If
        End If
        Me.tableCatalogFileVersionInfo = CType(MyBase.Tables("CatalogFileVersionInfo"),CatalogFileVersionInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCatalogFileVersionInfo) Is Nothing) Then
                Me.tableCatalogFileVersionInfo.InitVars
            End If
        End If
        Me.tableCatalogFileVersion = CType(MyBase.Tables("CatalogFileVersion"),CatalogFileVersionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCatalogFileVersion) Is Nothing) Then
                Me.tableCatalogFileVersion.InitVars
            End If
        End If
        Me.tableProjectPeriodDistrib = CType(MyBase.Tables("ProjectPeriodDistrib"),ProjectPeriodDistribDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectPeriodDistrib) Is Nothing) Then
                Me.tableProjectPeriodDistrib.InitVars
            End If
        End If
        Me.tableProjectPeriodMatz = CType(MyBase.Tables("ProjectPeriodMatz"),ProjectPeriodMatzDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectPeriodMatz) Is Nothing) Then
                Me.tableProjectPeriodMatz.InitVars
            End If
        End If
        Me.tableProjectWBS = CType(MyBase.Tables("ProjectWBS"),ProjectWBSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectWBS) Is Nothing) Then
                Me.tableProjectWBS.InitVars
            End If
        End If
        Me.tableProjectLinks = CType(MyBase.Tables("ProjectLinks"),ProjectLinksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectLinks) Is Nothing) Then
                Me.tableProjectLinks.InitVars
            End If
        End If
        Me.tableTaxRateList = CType(MyBase.Tables("TaxRateList"),TaxRateListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTaxRateList) Is Nothing) Then
                Me.tableTaxRateList.InitVars
            End If
        End If
        Me.tableContactCompany = CType(MyBase.Tables("ContactCompany"),ContactCompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContactCompany) Is Nothing) Then
                Me.tableContactCompany.InitVars
            End If
        End If
        Me.tableCompanyCSIMap = CType(MyBase.Tables("CompanyCSIMap"),CompanyCSIMapDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompanyCSIMap) Is Nothing) Then
                Me.tableCompanyCSIMap.InitVars
            End If
        End If
        Me.tableCompanyRegionMap = CType(MyBase.Tables("CompanyRegionMap"),CompanyRegionMapDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompanyRegionMap) Is Nothing) Then
                Me.tableCompanyRegionMap.InitVars
            End If
        End If
        Me.tableFlexKeyInfo = CType(MyBase.Tables("FlexKeyInfo"),FlexKeyInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFlexKeyInfo) Is Nothing) Then
                Me.tableFlexKeyInfo.InitVars
            End If
        End If
        Me.tableDocSession = CType(MyBase.Tables("DocSession"),DocSessionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocSession) Is Nothing) Then
                Me.tableDocSession.InitVars
            End If
        End If
        Me.tableDocSingleUser = CType(MyBase.Tables("DocSingleUser"),DocSingleUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocSingleUser) Is Nothing) Then
                Me.tableDocSingleUser.InitVars
            End If
        End If
        Me.tableDocSaveTX = CType(MyBase.Tables("DocSaveTX"),DocSaveTXDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocSaveTX) Is Nothing) Then
                Me.tableDocSaveTX.InitVars
            End If
        End If
        Me.tableDocSaveTXFact = CType(MyBase.Tables("DocSaveTXFact"),DocSaveTXFactDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocSaveTXFact) Is Nothing) Then
                Me.tableDocSaveTXFact.InitVars
            End If
        End If
        Me.tableDocPosting = CType(MyBase.Tables("DocPosting"),DocPostingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocPosting) Is Nothing) Then
                Me.tableDocPosting.InitVars
            End If
        End If
        Me.tableCurrentUserPermProjectList = CType(MyBase.Tables("CurrentUserPermProjectList"),CurrentUserPermProjectListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCurrentUserPermProjectList) Is Nothing) Then
                Me.tableCurrentUserPermProjectList.InitVars
            End If
        End If
        Me.tableDocRouteStep = CType(MyBase.Tables("DocRouteStep"),DocRouteStepDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocRouteStep) Is Nothing) Then
                Me.tableDocRouteStep.InitVars
            End If
        End If
        Me.tableRoutedContent = CType(MyBase.Tables("RoutedContent"),RoutedContentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRoutedContent) Is Nothing) Then
                Me.tableRoutedContent.InitVars
            End If
        End If
        Me.tableProjectProgram = CType(MyBase.Tables("ProjectProgram"),ProjectProgramDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectProgram) Is Nothing) Then
                Me.tableProjectProgram.InitVars
            End If
        End If
        Me.tablePageString = CType(MyBase.Tables("PageString"),PageStringDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePageString) Is Nothing) Then
                Me.tablePageString.InitVars
            End If
        End If
        Me.tablePRProjectList = CType(MyBase.Tables("PRProjectList"),PRProjectListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePRProjectList) Is Nothing) Then
                Me.tablePRProjectList.InitVars
            End If
        End If
        Me.tableUserFederated = CType(MyBase.Tables("UserFederated"),UserFederatedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserFederated) Is Nothing) Then
                Me.tableUserFederated.InitVars
            End If
        End If
        Me.tableDocSessionSummary = CType(MyBase.Tables("DocSessionSummary"),DocSessionSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocSessionSummary) Is Nothing) Then
                Me.tableDocSessionSummary.InitVars
            End If
        End If
        Me.relationUserDetailUserDetailNotify = Me.Relations("UserDetailUserDetailNotify")
        Me.relationCurrentUserPermissions = Me.Relations("CurrentUserPermissions")
        Me.relationCurrentUserNotificationLevels = Me.Relations("CurrentUserNotificationLevels")
        Me.relationDocMasterAttachedFiles = Me.Relations("DocMasterAttachedFiles")
        Me.relationDocItemComments = Me.Relations("DocItemComments")
        Me.relationDocItem = Me.Relations("DocItem")
        Me.relationItemTasks = Me.Relations("ItemTasks")
        Me.relationDocMasterRoute = Me.Relations("DocMasterRoute")
        Me.relationDocMasterDates = Me.Relations("DocMasterDates")
        Me.relationUserDetailUserRoles = Me.Relations("UserDetailUserRoles")
        Me.relationDocMasterDetailDocAddr = Me.Relations("DocMasterDetailDocAddr")
        Me.relationDocMasterDetailDocMeetingAttendee = Me.Relations("DocMasterDetailDocMeetingAttendee")
        Me.relationDocMasterDetailDocCompliance = Me.Relations("DocMasterDetailDocCompliance")
        Me.relationCurrentUserPermDetail = Me.Relations("CurrentUserPermDetail")
        Me.relationCurrentUserRoles = Me.Relations("CurrentUserRoles")
        Me.relationDocDetailRevision = Me.Relations("DocDetailRevision")
        Me.relationDocDetailRevisionList = Me.Relations("DocDetailRevisionList")
        Me.relationDocRouteTransmittalLink = Me.Relations("DocRouteTransmittalLink")
        Me.relationDocMasterAlerts = Me.Relations("DocMasterAlerts")
        Me.relationDocItemSPRLineDetails = Me.Relations("DocItemSPRLineDetails")
        Me.relationDocRevisionInclusions = Me.Relations("DocRevisionInclusions")
        Me.relationDocRevisionItem = Me.Relations("DocRevisionItem")
        Me.relationEventAgentSubscriptions = Me.Relations("EventAgentSubscriptions")
        Me.relationEventNotifications = Me.Relations("EventNotifications")
        Me.relationEventInstanceDataList = Me.Relations("EventInstanceDataList")
        Me.relationDocItemReferences = Me.Relations("DocItemReferences")
        Me.relationDocMasterDetail_DocSession = Me.Relations("DocMasterDetail_DocSession")
        Me.relationDocMasterDetail_DocSingleUser = Me.Relations("DocMasterDetail_DocSingleUser")
        Me.relationDocSaveTX_Facts = Me.Relations("DocSaveTX_Facts")
        Me.relationDocMasterDetailPostings = Me.Relations("DocMasterDetailPostings")
        Me.relationFileVersionCheckout = Me.Relations("FileVersionCheckout")
        Me.relationFileVersionOCRStatus = Me.Relations("FileVersionOCRStatus")
        Me.relationCatalogFileVersionsInformation = Me.Relations("CatalogFileVersionsInformation")
        Me.relationCatalogFileVersions = Me.Relations("CatalogFileVersions")
        Me.relationProjectFBDetail_ProjectPeriodDistrib = Me.Relations("ProjectFBDetail_ProjectPeriodDistrib")
        Me.relationProjectFBDetail_ProjectPeriodMatz = Me.Relations("ProjectFBDetail_ProjectPeriodMatz")
        Me.relationUserDetail_xsfContactCompany = Me.Relations("UserDetail_xsfContactCompany")
        Me.relationContactCompany_CompanyCSIMap = Me.Relations("ContactCompany_CompanyCSIMap")
        Me.relationContactCompany_RegionMap = Me.Relations("ContactCompany_RegionMap")
        Me.relationDocMasterDetailDocInstruction = Me.Relations("DocMasterDetailDocInstruction")
        Me.relationContactCompanyAttributes = Me.Relations("ContactCompanyAttributes")
        Me.relationCurrentUserProjectPermList = Me.Relations("CurrentUserProjectPermList")
        Me.relationDocRouteStep_RoutedContent = Me.Relations("DocRouteStep_RoutedContent")
        Me.relationProjectPrograms = Me.Relations("ProjectPrograms")
    End Sub
    
End Class
