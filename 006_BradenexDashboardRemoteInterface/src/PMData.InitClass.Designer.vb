Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "PMData"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PMData.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCODE_ASOF = New CODE_ASOFDataTable()
        MyBase.Tables.Add(Me.tableCODE_ASOF)
        Me.tableDocTypeList = New DocTypeListDataTable()
        MyBase.Tables.Add(Me.tableDocTypeList)
        Me.tableUserList = New UserListDataTable()
        MyBase.Tables.Add(Me.tableUserList)
        Me.tableUserDetail = New UserDetailDataTable()
        MyBase.Tables.Add(Me.tableUserDetail)
        Me.tableUserDetailNotify = New UserDetailNotifyDataTable()
        MyBase.Tables.Add(Me.tableUserDetailNotify)
        Me.tableAuditData = New AuditDataDataTable()
        MyBase.Tables.Add(Me.tableAuditData)
        Me.tableViewAuditData = New ViewAuditDataDataTable()
        MyBase.Tables.Add(Me.tableViewAuditData)
        Me.tableCurrentUser = New CurrentUserDataTable()
        MyBase.Tables.Add(Me.tableCurrentUser)
        Me.tableCurrentUserPerms = New CurrentUserPermsDataTable()
        MyBase.Tables.Add(Me.tableCurrentUserPerms)
        Me.tableCurrentUserNotify = New CurrentUserNotifyDataTable()
        MyBase.Tables.Add(Me.tableCurrentUserNotify)
        Me.tableUserActionItemList = New UserActionItemListDataTable()
        MyBase.Tables.Add(Me.tableUserActionItemList)
        Me.tableFileImage = New FileImageDataTable()
        MyBase.Tables.Add(Me.tableFileImage)
        Me.tableUserProjectList = New UserProjectListDataTable()
        MyBase.Tables.Add(Me.tableUserProjectList)
        Me.tableFileList = New FileListDataTable()
        MyBase.Tables.Add(Me.tableFileList)
        Me.tableProjectTeamList = New ProjectTeamListDataTable()
        MyBase.Tables.Add(Me.tableProjectTeamList)
        Me.tableProjectDocSummary = New ProjectDocSummaryDataTable()
        MyBase.Tables.Add(Me.tableProjectDocSummary)
        Me.tableProjectDocsByType = New ProjectDocsByTypeDataTable()
        MyBase.Tables.Add(Me.tableProjectDocsByType)
        Me.tableUserLookupPartialList = New UserLookupPartialListDataTable()
        MyBase.Tables.Add(Me.tableUserLookupPartialList)
        Me.tableDocMasterDetail = New DocMasterDetailDataTable()
        MyBase.Tables.Add(Me.tableDocMasterDetail)
        Me.tableDocAttachedFile = New DocAttachedFileDataTable()
        MyBase.Tables.Add(Me.tableDocAttachedFile)
        Me.tableDocItemComment = New DocItemCommentDataTable()
        MyBase.Tables.Add(Me.tableDocItemComment)
        Me.tableDocItem = New DocItemDataTable()
        MyBase.Tables.Add(Me.tableDocItem)
        Me.tableDocItemTask = New DocItemTaskDataTable()
        MyBase.Tables.Add(Me.tableDocItemTask)
        Me.tableDocRoute = New DocRouteDataTable()
        MyBase.Tables.Add(Me.tableDocRoute)
        Me.tableDocDates = New DocDatesDataTable()
        MyBase.Tables.Add(Me.tableDocDates)
        Me.tableUserAlert = New UserAlertDataTable()
        MyBase.Tables.Add(Me.tableUserAlert)
        Me.tableUserRoles = New UserRolesDataTable()
        MyBase.Tables.Add(Me.tableUserRoles)
        Me.tableUserNonRoles = New UserNonRolesDataTable()
        MyBase.Tables.Add(Me.tableUserNonRoles)
        Me.tableUserFileList = New UserFileListDataTable()
        MyBase.Tables.Add(Me.tableUserFileList)
        Me.tableDocAddr = New DocAddrDataTable()
        MyBase.Tables.Add(Me.tableDocAddr)
        Me.tableDocMeetingAttendee = New DocMeetingAttendeeDataTable()
        MyBase.Tables.Add(Me.tableDocMeetingAttendee)
        Me.tableDocList = New DocListDataTable()
        MyBase.Tables.Add(Me.tableDocList)
        Me.tableDocInstruction = New DocInstructionDataTable()
        MyBase.Tables.Add(Me.tableDocInstruction)
        Me.tableDocCompliance = New DocComplianceDataTable()
        MyBase.Tables.Add(Me.tableDocCompliance)
        Me.tableItemContainerList = New ItemContainerListDataTable()
        MyBase.Tables.Add(Me.tableItemContainerList)
        Me.tableFileVersionHistory = New FileVersionHistoryDataTable()
        MyBase.Tables.Add(Me.tableFileVersionHistory)
        Me.tableCurrentUserPermDetail = New CurrentUserPermDetailDataTable()
        MyBase.Tables.Add(Me.tableCurrentUserPermDetail)
        Me.tableCurrentUserRoles = New CurrentUserRolesDataTable()
        MyBase.Tables.Add(Me.tableCurrentUserRoles)
        Me.tableDocRevision = New DocRevisionDataTable()
        MyBase.Tables.Add(Me.tableDocRevision)
        Me.tableDocRevisionList = New DocRevisionListDataTable()
        MyBase.Tables.Add(Me.tableDocRevisionList)
        Me.tableProjectChgMarkup = New ProjectChgMarkupDataTable()
        MyBase.Tables.Add(Me.tableProjectChgMarkup)
        Me.tableProjectDetail = New ProjectDetailDataTable()
        MyBase.Tables.Add(Me.tableProjectDetail)
        Me.tableProjectKPI = New ProjectKPIDataTable()
        MyBase.Tables.Add(Me.tableProjectKPI)
        Me.tableWeatherZipList = New WeatherZipListDataTable()
        MyBase.Tables.Add(Me.tableWeatherZipList)
        Me.tableWeatherAtLocation = New WeatherAtLocationDataTable()
        MyBase.Tables.Add(Me.tableWeatherAtLocation)
        Me.tableDocRouteTransmittal = New DocRouteTransmittalDataTable()
        MyBase.Tables.Add(Me.tableDocRouteTransmittal)
        Me.tableProjectCASummary = New ProjectCASummaryDataTable()
        MyBase.Tables.Add(Me.tableProjectCASummary)
        Me.tableProjectCommitDetail = New ProjectCommitDetailDataTable()
        MyBase.Tables.Add(Me.tableProjectCommitDetail)
        Me.tableProjectFBDetail = New ProjectFBDetailDataTable()
        MyBase.Tables.Add(Me.tableProjectFBDetail)
        Me.tableDocAccess = New DocAccessDataTable()
        MyBase.Tables.Add(Me.tableDocAccess)
        Me.tableDocAlert = New DocAlertDataTable()
        MyBase.Tables.Add(Me.tableDocAlert)
        Me.tableCommentList = New CommentListDataTable()
        MyBase.Tables.Add(Me.tableCommentList)
        Me.tableSubcontractDetails = New SubcontractDetailsDataTable()
        MyBase.Tables.Add(Me.tableSubcontractDetails)
        Me.tableSPRLineDetails = New SPRLineDetailsDataTable(false)
        MyBase.Tables.Add(Me.tableSPRLineDetails)
        Me.tableDocInclusion = New DocInclusionDataTable()
        MyBase.Tables.Add(Me.tableDocInclusion)
        Me.tableDocRevItem = New DocRevItemDataTable()
        MyBase.Tables.Add(Me.tableDocRevItem)
        Me.tableSubcontractLineIdleDetails = New SubcontractLineIdleDetailsDataTable(false)
        MyBase.Tables.Add(Me.tableSubcontractLineIdleDetails)
        Me.tableCORItem = New CORItemDataTable()
        MyBase.Tables.Add(Me.tableCORItem)
        Me.tableEventAgentList = New EventAgentListDataTable()
        MyBase.Tables.Add(Me.tableEventAgentList)
        Me.tableEventSubscriptionList = New EventSubscriptionListDataTable()
        MyBase.Tables.Add(Me.tableEventSubscriptionList)
        Me.tableEventPool = New EventPoolDataTable()
        MyBase.Tables.Add(Me.tableEventPool)
        Me.tableEventInstanceData = New EventInstanceDataDataTable()
        MyBase.Tables.Add(Me.tableEventInstanceData)
        Me.tableBudgetAccountCategories = New BudgetAccountCategoriesDataTable()
        MyBase.Tables.Add(Me.tableBudgetAccountCategories)
        Me.tableDataSetClean = New DataSetCleanDataTable()
        MyBase.Tables.Add(Me.tableDataSetClean)
        Me.tableFilterItem = New FilterItemDataTable()
        MyBase.Tables.Add(Me.tableFilterItem)
        Me.tableBillablePCOList = New BillablePCOListDataTable()
        MyBase.Tables.Add(Me.tableBillablePCOList)
        Me.tableAlertSubscription = New AlertSubscriptionDataTable()
        MyBase.Tables.Add(Me.tableAlertSubscription)
        Me.tableDocItemReferenceList = New DocItemReferenceListDataTable()
        MyBase.Tables.Add(Me.tableDocItemReferenceList)
        Me.tableCurrentUserDataStoreMap = New CurrentUserDataStoreMapDataTable()
        MyBase.Tables.Add(Me.tableCurrentUserDataStoreMap)
        Me.tableWBPartList = New WBPartListDataTable()
        MyBase.Tables.Add(Me.tableWBPartList)
        Me.tableCatalogFile = New CatalogFileDataTable()
        MyBase.Tables.Add(Me.tableCatalogFile)
        Me.tableCatalogFileCheckout = New CatalogFileCheckoutDataTable()
        MyBase.Tables.Add(Me.tableCatalogFileCheckout)
        Me.tableCatalogFileRStatus = New CatalogFileRStatusDataTable()
        MyBase.Tables.Add(Me.tableCatalogFileRStatus)
        Me.tableCatalogFileVersionInfo = New CatalogFileVersionInfoDataTable()
        MyBase.Tables.Add(Me.tableCatalogFileVersionInfo)
        Me.tableCatalogFileVersion = New CatalogFileVersionDataTable()
        MyBase.Tables.Add(Me.tableCatalogFileVersion)
        Me.tableProjectPeriodDistrib = New ProjectPeriodDistribDataTable()
        MyBase.Tables.Add(Me.tableProjectPeriodDistrib)
        Me.tableProjectPeriodMatz = New ProjectPeriodMatzDataTable(false)
        MyBase.Tables.Add(Me.tableProjectPeriodMatz)
        Me.tableProjectWBS = New ProjectWBSDataTable()
        MyBase.Tables.Add(Me.tableProjectWBS)
        Me.tableProjectLinks = New ProjectLinksDataTable()
        MyBase.Tables.Add(Me.tableProjectLinks)
        Me.tableTaxRateList = New TaxRateListDataTable()
        MyBase.Tables.Add(Me.tableTaxRateList)
        Me.tableContactCompany = New ContactCompanyDataTable()
        MyBase.Tables.Add(Me.tableContactCompany)
        Me.tableCompanyCSIMap = New CompanyCSIMapDataTable()
        MyBase.Tables.Add(Me.tableCompanyCSIMap)
        Me.tableCompanyRegionMap = New CompanyRegionMapDataTable()
        MyBase.Tables.Add(Me.tableCompanyRegionMap)
        Me.tableFlexKeyInfo = New FlexKeyInfoDataTable()
        MyBase.Tables.Add(Me.tableFlexKeyInfo)
        Me.tableDocSession = New DocSessionDataTable()
        MyBase.Tables.Add(Me.tableDocSession)
        Me.tableDocSingleUser = New DocSingleUserDataTable()
        MyBase.Tables.Add(Me.tableDocSingleUser)
        Me.tableDocSaveTX = New DocSaveTXDataTable()
        MyBase.Tables.Add(Me.tableDocSaveTX)
        Me.tableDocSaveTXFact = New DocSaveTXFactDataTable()
        MyBase.Tables.Add(Me.tableDocSaveTXFact)
        Me.tableDocPosting = New DocPostingDataTable()
        MyBase.Tables.Add(Me.tableDocPosting)
        Me.tableCurrentUserPermProjectList = New CurrentUserPermProjectListDataTable()
        MyBase.Tables.Add(Me.tableCurrentUserPermProjectList)
        Me.tableDocRouteStep = New DocRouteStepDataTable()
        MyBase.Tables.Add(Me.tableDocRouteStep)
        Me.tableRoutedContent = New RoutedContentDataTable()
        MyBase.Tables.Add(Me.tableRoutedContent)
        Me.tableProjectProgram = New ProjectProgramDataTable()
        MyBase.Tables.Add(Me.tableProjectProgram)
        Me.tablePageString = New PageStringDataTable()
        MyBase.Tables.Add(Me.tablePageString)
        Me.tablePRProjectList = New PRProjectListDataTable()
        MyBase.Tables.Add(Me.tablePRProjectList)
        Me.tableUserFederated = New UserFederatedDataTable()
        MyBase.Tables.Add(Me.tableUserFederated)
        Me.tableDocSessionSummary = New DocSessionSummaryDataTable()
        MyBase.Tables.Add(Me.tableDocSessionSummary)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("UserDetailUserDetailNotify", New Global.System.Data.DataColumn() {Me.tableUserDetail.UserKeyColumn}, New Global.System.Data.DataColumn() {Me.tableUserDetailNotify.UserKeyColumn})
        Me.tableUserDetailNotify.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("CurrentUserPermissions", New Global.System.Data.DataColumn() {Me.tableCurrentUser.UserKeyColumn}, New Global.System.Data.DataColumn() {Me.tableCurrentUserPerms.UserKeyColumn})
        Me.tableCurrentUserPerms.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("CurrentUserNotificationLevels", New Global.System.Data.DataColumn() {Me.tableCurrentUser.UserKeyColumn}, New Global.System.Data.DataColumn() {Me.tableCurrentUserNotify.UserKeyColumn})
        Me.tableCurrentUserNotify.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DocMasterAttachedFiles", New Global.System.Data.DataColumn() {Me.tableDocMasterDetail.DocMasterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocAttachedFile.DocMasterKeyColumn})
        Me.tableDocAttachedFile.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DocItemComments", New Global.System.Data.DataColumn() {Me.tableDocItem.DocItemKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocItemComment.TopicKeyColumn})
        Me.tableDocItemComment.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DocItem", New Global.System.Data.DataColumn() {Me.tableDocRevItem.DocItemKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocItem.DocItemKeyColumn})
        Me.tableDocItem.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ItemTasks", New Global.System.Data.DataColumn() {Me.tableDocItem.DocItemKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocItemTask.DocItemKeyColumn})
        Me.tableDocItemTask.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DocMasterRoute", New Global.System.Data.DataColumn() {Me.tableDocMasterDetail.DocMasterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocRoute.DocMasterKeyColumn})
        Me.tableDocRoute.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DocMasterDates", New Global.System.Data.DataColumn() {Me.tableDocMasterDetail.DocMasterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocDates.DocMasterKeyColumn})
        Me.tableDocDates.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("UserDetailUserRoles", New Global.System.Data.DataColumn() {Me.tableUserDetail.UserKeyColumn}, New Global.System.Data.DataColumn() {Me.tableUserRoles.UserKeyColumn})
        Me.tableUserRoles.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DocMasterDetailDocAddr", New Global.System.Data.DataColumn() {Me.tableDocMasterDetail.DocMasterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocAddr.DocMasterKeyColumn})
        Me.tableDocAddr.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DocMasterDetailDocMeetingAttendee", New Global.System.Data.DataColumn() {Me.tableDocMasterDetail.DocMasterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocMeetingAttendee.DocMasterKeyColumn})
        Me.tableDocMeetingAttendee.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DocMasterDetailDocCompliance", New Global.System.Data.DataColumn() {Me.tableDocMasterDetail.DocMasterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocCompliance.DocMasterKeyColumn})
        Me.tableDocCompliance.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("CurrentUserPermDetail", New Global.System.Data.DataColumn() {Me.tableCurrentUserPerms.UCFunctionKeyColumn}, New Global.System.Data.DataColumn() {Me.tableCurrentUserPermDetail.UCFunctionKeyColumn})
        Me.tableCurrentUserPermDetail.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("CurrentUserRoles", New Global.System.Data.DataColumn() {Me.tableCurrentUser.UserKeyColumn}, New Global.System.Data.DataColumn() {Me.tableCurrentUserRoles.UserKeyColumn})
        Me.tableCurrentUserRoles.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DocDetailRevision", New Global.System.Data.DataColumn() {Me.tableDocMasterDetail.DocMasterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocRevision.DocMasterKeyColumn})
        Me.tableDocRevision.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DocDetailRevisionList", New Global.System.Data.DataColumn() {Me.tableDocMasterDetail.DocMasterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocRevisionList.DocMasterKeyColumn})
        Me.tableDocRevisionList.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DocRouteTransmittalLink", New Global.System.Data.DataColumn() {Me.tableDocRoute.RouteIDColumn}, New Global.System.Data.DataColumn() {Me.tableDocRouteTransmittal.RouteIDColumn})
        Me.tableDocRouteTransmittal.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DocMasterAlerts", New Global.System.Data.DataColumn() {Me.tableDocMasterDetail.DocMasterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocAlert.DocMasterKeyColumn})
        Me.tableDocAlert.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DocItemSPRLineDetails", New Global.System.Data.DataColumn() {Me.tableDocItem.DocItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSPRLineDetails.ItemNumberColumn})
        Me.tableSPRLineDetails.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DocRevisionInclusions", New Global.System.Data.DataColumn() {Me.tableDocRevision.DocRevKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocInclusion.DocRevKeyColumn})
        Me.tableDocInclusion.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DocRevisionItem", New Global.System.Data.DataColumn() {Me.tableDocRevision.DocRevKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocRevItem.DocRevKeyColumn})
        Me.tableDocRevItem.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("EventAgentSubscriptions", New Global.System.Data.DataColumn() {Me.tableEventAgentList.EventAgentKeyColumn}, New Global.System.Data.DataColumn() {Me.tableEventSubscriptionList.EventAgentKeyColumn})
        Me.tableEventSubscriptionList.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("EventNotifications", New Global.System.Data.DataColumn() {Me.tableEventSubscriptionList.SubscriptionKeyColumn}, New Global.System.Data.DataColumn() {Me.tableEventPool.SubscriptionKeyColumn})
        Me.tableEventPool.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("EventInstanceDataList", New Global.System.Data.DataColumn() {Me.tableEventPool.EventIDColumn}, New Global.System.Data.DataColumn() {Me.tableEventInstanceData.EventIDColumn})
        Me.tableEventInstanceData.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DocItemReferences", New Global.System.Data.DataColumn() {Me.tableDocItem.DocItemKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocItemReferenceList.DocItemKeyColumn})
        Me.tableDocItemReferenceList.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DocMasterDetail_DocSession", New Global.System.Data.DataColumn() {Me.tableDocMasterDetail.DocMasterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocSession.DocMasterKeyColumn})
        Me.tableDocSession.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DocMasterDetail_DocSingleUser", New Global.System.Data.DataColumn() {Me.tableDocMasterDetail.DocMasterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocSingleUser.DocMasterKeyColumn})
        Me.tableDocSingleUser.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DocSaveTX_Facts", New Global.System.Data.DataColumn() {Me.tableDocSaveTX.DocWriteKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocSaveTXFact.DocWriteKeyColumn})
        Me.tableDocSaveTXFact.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DocMasterDetailPostings", New Global.System.Data.DataColumn() {Me.tableDocMasterDetail.DocMasterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocPosting.DocMasterKeyColumn})
        Me.tableDocPosting.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationUserDetailUserDetailNotify = New Global.System.Data.DataRelation("UserDetailUserDetailNotify", New Global.System.Data.DataColumn() {Me.tableUserDetail.UserKeyColumn}, New Global.System.Data.DataColumn() {Me.tableUserDetailNotify.UserKeyColumn}, false)
        Me.Relations.Add(Me.relationUserDetailUserDetailNotify)
        Me.relationCurrentUserPermissions = New Global.System.Data.DataRelation("CurrentUserPermissions", New Global.System.Data.DataColumn() {Me.tableCurrentUser.UserKeyColumn}, New Global.System.Data.DataColumn() {Me.tableCurrentUserPerms.UserKeyColumn}, false)
        Me.Relations.Add(Me.relationCurrentUserPermissions)
        Me.relationCurrentUserNotificationLevels = New Global.System.Data.DataRelation("CurrentUserNotificationLevels", New Global.System.Data.DataColumn() {Me.tableCurrentUser.UserKeyColumn}, New Global.System.Data.DataColumn() {Me.tableCurrentUserNotify.UserKeyColumn}, false)
        Me.Relations.Add(Me.relationCurrentUserNotificationLevels)
        Me.relationDocMasterAttachedFiles = New Global.System.Data.DataRelation("DocMasterAttachedFiles", New Global.System.Data.DataColumn() {Me.tableDocMasterDetail.DocMasterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocAttachedFile.DocMasterKeyColumn}, false)
        Me.Relations.Add(Me.relationDocMasterAttachedFiles)
        Me.relationDocItemComments = New Global.System.Data.DataRelation("DocItemComments", New Global.System.Data.DataColumn() {Me.tableDocItem.DocItemKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocItemComment.TopicKeyColumn}, false)
        Me.Relations.Add(Me.relationDocItemComments)
        Me.relationDocItem = New Global.System.Data.DataRelation("DocItem", New Global.System.Data.DataColumn() {Me.tableDocRevItem.DocItemKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocItem.DocItemKeyColumn}, false)
        Me.Relations.Add(Me.relationDocItem)
        Me.relationItemTasks = New Global.System.Data.DataRelation("ItemTasks", New Global.System.Data.DataColumn() {Me.tableDocItem.DocItemKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocItemTask.DocItemKeyColumn}, false)
        Me.Relations.Add(Me.relationItemTasks)
        Me.relationDocMasterRoute = New Global.System.Data.DataRelation("DocMasterRoute", New Global.System.Data.DataColumn() {Me.tableDocMasterDetail.DocMasterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocRoute.DocMasterKeyColumn}, false)
        Me.Relations.Add(Me.relationDocMasterRoute)
        Me.relationDocMasterDates = New Global.System.Data.DataRelation("DocMasterDates", New Global.System.Data.DataColumn() {Me.tableDocMasterDetail.DocMasterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocDates.DocMasterKeyColumn}, false)
        Me.Relations.Add(Me.relationDocMasterDates)
        Me.relationUserDetailUserRoles = New Global.System.Data.DataRelation("UserDetailUserRoles", New Global.System.Data.DataColumn() {Me.tableUserDetail.UserKeyColumn}, New Global.System.Data.DataColumn() {Me.tableUserRoles.UserKeyColumn}, false)
        Me.Relations.Add(Me.relationUserDetailUserRoles)
        Me.relationDocMasterDetailDocAddr = New Global.System.Data.DataRelation("DocMasterDetailDocAddr", New Global.System.Data.DataColumn() {Me.tableDocMasterDetail.DocMasterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocAddr.DocMasterKeyColumn}, false)
        Me.Relations.Add(Me.relationDocMasterDetailDocAddr)
        Me.relationDocMasterDetailDocMeetingAttendee = New Global.System.Data.DataRelation("DocMasterDetailDocMeetingAttendee", New Global.System.Data.DataColumn() {Me.tableDocMasterDetail.DocMasterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocMeetingAttendee.DocMasterKeyColumn}, false)
        Me.Relations.Add(Me.relationDocMasterDetailDocMeetingAttendee)
        Me.relationDocMasterDetailDocCompliance = New Global.System.Data.DataRelation("DocMasterDetailDocCompliance", New Global.System.Data.DataColumn() {Me.tableDocMasterDetail.DocMasterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocCompliance.DocMasterKeyColumn}, false)
        Me.Relations.Add(Me.relationDocMasterDetailDocCompliance)
        Me.relationCurrentUserPermDetail = New Global.System.Data.DataRelation("CurrentUserPermDetail", New Global.System.Data.DataColumn() {Me.tableCurrentUserPerms.UCFunctionKeyColumn}, New Global.System.Data.DataColumn() {Me.tableCurrentUserPermDetail.UCFunctionKeyColumn}, false)
        Me.Relations.Add(Me.relationCurrentUserPermDetail)
        Me.relationCurrentUserRoles = New Global.System.Data.DataRelation("CurrentUserRoles", New Global.System.Data.DataColumn() {Me.tableCurrentUser.UserKeyColumn}, New Global.System.Data.DataColumn() {Me.tableCurrentUserRoles.UserKeyColumn}, false)
        Me.Relations.Add(Me.relationCurrentUserRoles)
        Me.relationDocDetailRevision = New Global.System.Data.DataRelation("DocDetailRevision", New Global.System.Data.DataColumn() {Me.tableDocMasterDetail.DocMasterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocRevision.DocMasterKeyColumn}, false)
        Me.Relations.Add(Me.relationDocDetailRevision)
        Me.relationDocDetailRevisionList = New Global.System.Data.DataRelation("DocDetailRevisionList", New Global.System.Data.DataColumn() {Me.tableDocMasterDetail.DocMasterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocRevisionList.DocMasterKeyColumn}, false)
        Me.Relations.Add(Me.relationDocDetailRevisionList)
        Me.relationDocRouteTransmittalLink = New Global.System.Data.DataRelation("DocRouteTransmittalLink", New Global.System.Data.DataColumn() {Me.tableDocRoute.RouteIDColumn}, New Global.System.Data.DataColumn() {Me.tableDocRouteTransmittal.RouteIDColumn}, false)
        Me.Relations.Add(Me.relationDocRouteTransmittalLink)
        Me.relationDocMasterAlerts = New Global.System.Data.DataRelation("DocMasterAlerts", New Global.System.Data.DataColumn() {Me.tableDocMasterDetail.DocMasterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocAlert.DocMasterKeyColumn}, false)
        Me.Relations.Add(Me.relationDocMasterAlerts)
        Me.relationDocItemSPRLineDetails = New Global.System.Data.DataRelation("DocItemSPRLineDetails", New Global.System.Data.DataColumn() {Me.tableDocItem.DocItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSPRLineDetails.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationDocItemSPRLineDetails)
        Me.relationDocRevisionInclusions = New Global.System.Data.DataRelation("DocRevisionInclusions", New Global.System.Data.DataColumn() {Me.tableDocRevision.DocRevKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocInclusion.DocRevKeyColumn}, false)
        Me.Relations.Add(Me.relationDocRevisionInclusions)
        Me.relationDocRevisionItem = New Global.System.Data.DataRelation("DocRevisionItem", New Global.System.Data.DataColumn() {Me.tableDocRevision.DocRevKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocRevItem.DocRevKeyColumn}, false)
        Me.Relations.Add(Me.relationDocRevisionItem)
        Me.relationEventAgentSubscriptions = New Global.System.Data.DataRelation("EventAgentSubscriptions", New Global.System.Data.DataColumn() {Me.tableEventAgentList.EventAgentKeyColumn}, New Global.System.Data.DataColumn() {Me.tableEventSubscriptionList.EventAgentKeyColumn}, false)
        Me.Relations.Add(Me.relationEventAgentSubscriptions)
        Me.relationEventNotifications = New Global.System.Data.DataRelation("EventNotifications", New Global.System.Data.DataColumn() {Me.tableEventSubscriptionList.SubscriptionKeyColumn}, New Global.System.Data.DataColumn() {Me.tableEventPool.SubscriptionKeyColumn}, false)
        Me.Relations.Add(Me.relationEventNotifications)
        Me.relationEventInstanceDataList = New Global.System.Data.DataRelation("EventInstanceDataList", New Global.System.Data.DataColumn() {Me.tableEventPool.EventIDColumn}, New Global.System.Data.DataColumn() {Me.tableEventInstanceData.EventIDColumn}, false)
        Me.Relations.Add(Me.relationEventInstanceDataList)
        Me.relationDocItemReferences = New Global.System.Data.DataRelation("DocItemReferences", New Global.System.Data.DataColumn() {Me.tableDocItem.DocItemKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocItemReferenceList.DocItemKeyColumn}, false)
        Me.Relations.Add(Me.relationDocItemReferences)
        Me.relationDocMasterDetail_DocSession = New Global.System.Data.DataRelation("DocMasterDetail_DocSession", New Global.System.Data.DataColumn() {Me.tableDocMasterDetail.DocMasterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocSession.DocMasterKeyColumn}, false)
        Me.Relations.Add(Me.relationDocMasterDetail_DocSession)
        Me.relationDocMasterDetail_DocSingleUser = New Global.System.Data.DataRelation("DocMasterDetail_DocSingleUser", New Global.System.Data.DataColumn() {Me.tableDocMasterDetail.DocMasterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocSingleUser.DocMasterKeyColumn}, false)
        Me.Relations.Add(Me.relationDocMasterDetail_DocSingleUser)
        Me.relationDocSaveTX_Facts = New Global.System.Data.DataRelation("DocSaveTX_Facts", New Global.System.Data.DataColumn() {Me.tableDocSaveTX.DocWriteKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocSaveTXFact.DocWriteKeyColumn}, false)
        Me.Relations.Add(Me.relationDocSaveTX_Facts)
        Me.relationDocMasterDetailPostings = New Global.System.Data.DataRelation("DocMasterDetailPostings", New Global.System.Data.DataColumn() {Me.tableDocMasterDetail.DocMasterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocPosting.DocMasterKeyColumn}, false)
        Me.Relations.Add(Me.relationDocMasterDetailPostings)
        Me.relationFileVersionCheckout = New Global.System.Data.DataRelation("FileVersionCheckout", New Global.System.Data.DataColumn() {Me.tableCatalogFileVersion.DocKeyColumn, Me.tableCatalogFileVersion.RevIDColumn}, New Global.System.Data.DataColumn() {Me.tableCatalogFileCheckout.FileDocKeyColumn, Me.tableCatalogFileCheckout.RevIDColumn}, false)
        Me.Relations.Add(Me.relationFileVersionCheckout)
        Me.relationFileVersionOCRStatus = New Global.System.Data.DataRelation("FileVersionOCRStatus", New Global.System.Data.DataColumn() {Me.tableCatalogFileVersion.DocKeyColumn, Me.tableCatalogFileVersion.RevIDColumn}, New Global.System.Data.DataColumn() {Me.tableCatalogFileRStatus.DocKeyColumn, Me.tableCatalogFileRStatus.RevIDColumn}, false)
        Me.Relations.Add(Me.relationFileVersionOCRStatus)
        Me.relationCatalogFileVersionsInformation = New Global.System.Data.DataRelation("CatalogFileVersionsInformation", New Global.System.Data.DataColumn() {Me.tableCatalogFile.DocKeyColumn}, New Global.System.Data.DataColumn() {Me.tableCatalogFileVersionInfo.DocKeyColumn}, false)
        Me.Relations.Add(Me.relationCatalogFileVersionsInformation)
        Me.relationCatalogFileVersions = New Global.System.Data.DataRelation("CatalogFileVersions", New Global.System.Data.DataColumn() {Me.tableCatalogFile.DocKeyColumn}, New Global.System.Data.DataColumn() {Me.tableCatalogFileVersion.DocKeyColumn}, false)
        Me.Relations.Add(Me.relationCatalogFileVersions)
        Me.relationProjectFBDetail_ProjectPeriodDistrib = New Global.System.Data.DataRelation("ProjectFBDetail_ProjectPeriodDistrib", New Global.System.Data.DataColumn() {Me.tableProjectFBDetail.ForecastRowKeyColumn}, New Global.System.Data.DataColumn() {Me.tableProjectPeriodDistrib.ForecastRowKeyColumn}, false)
        Me.Relations.Add(Me.relationProjectFBDetail_ProjectPeriodDistrib)
        Me.relationProjectFBDetail_ProjectPeriodMatz = New Global.System.Data.DataRelation("ProjectFBDetail_ProjectPeriodMatz", New Global.System.Data.DataColumn() {Me.tableProjectFBDetail.ForecastRowKeyColumn}, New Global.System.Data.DataColumn() {Me.tableProjectPeriodMatz.ForecastRowKeyColumn}, false)
        Me.Relations.Add(Me.relationProjectFBDetail_ProjectPeriodMatz)
        Me.relationUserDetail_xsfContactCompany = New Global.System.Data.DataRelation("UserDetail_xsfContactCompany", New Global.System.Data.DataColumn() {Me.tableUserDetail.ContactCompanyKeyColumn}, New Global.System.Data.DataColumn() {Me.tableContactCompany.ContactCompanyKeyColumn}, false)
        Me.Relations.Add(Me.relationUserDetail_xsfContactCompany)
        Me.relationContactCompany_CompanyCSIMap = New Global.System.Data.DataRelation("ContactCompany_CompanyCSIMap", New Global.System.Data.DataColumn() {Me.tableContactCompany.ContactCompanyKeyColumn}, New Global.System.Data.DataColumn() {Me.tableCompanyCSIMap.ContactCompanyKeyColumn}, false)
        Me.Relations.Add(Me.relationContactCompany_CompanyCSIMap)
        Me.relationContactCompany_RegionMap = New Global.System.Data.DataRelation("ContactCompany_RegionMap", New Global.System.Data.DataColumn() {Me.tableContactCompany.ContactCompanyKeyColumn}, New Global.System.Data.DataColumn() {Me.tableCompanyRegionMap.ContactCompanyKeyColumn}, false)
        Me.Relations.Add(Me.relationContactCompany_RegionMap)
        Me.relationDocMasterDetailDocInstruction = New Global.System.Data.DataRelation("DocMasterDetailDocInstruction", New Global.System.Data.DataColumn() {Me.tableDocMasterDetail.DocMasterKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocInstruction.AttrOwnerKeyColumn}, false)
        Me.Relations.Add(Me.relationDocMasterDetailDocInstruction)
        Me.relationContactCompanyAttributes = New Global.System.Data.DataRelation("ContactCompanyAttributes", New Global.System.Data.DataColumn() {Me.tableContactCompany.ContactCompanyKeyColumn}, New Global.System.Data.DataColumn() {Me.tableDocInstruction.AttrOwnerKeyColumn}, false)
        Me.Relations.Add(Me.relationContactCompanyAttributes)
        Me.relationCurrentUserProjectPermList = New Global.System.Data.DataRelation("CurrentUserProjectPermList", New Global.System.Data.DataColumn() {Me.tableCurrentUser.UserKeyColumn}, New Global.System.Data.DataColumn() {Me.tableCurrentUserPermProjectList.UserKeyColumn}, false)
        Me.Relations.Add(Me.relationCurrentUserProjectPermList)
        Me.relationDocRouteStep_RoutedContent = New Global.System.Data.DataRelation("DocRouteStep_RoutedContent", New Global.System.Data.DataColumn() {Me.tableDocRouteStep.RouteStepKeyColumn}, New Global.System.Data.DataColumn() {Me.tableRoutedContent.RouteStepKeyColumn}, false)
        Me.Relations.Add(Me.relationDocRouteStep_RoutedContent)
        Me.relationProjectPrograms = New Global.System.Data.DataRelation("ProjectPrograms", New Global.System.Data.DataColumn() {Me.tableProjectDetail.ProjectKeyColumn}, New Global.System.Data.DataColumn() {Me.tableProjectProgram.ProjectKeyColumn}, false)
        Me.Relations.Add(Me.relationProjectPrograms)
    End Sub
    
End Class
