Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CompanyRegionMap() As CompanyRegionMapDataTable
        Get
            Return Me.tableCompanyRegionMap
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FlexKeyInfo() As FlexKeyInfoDataTable
        Get
            Return Me.tableFlexKeyInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DocSession() As DocSessionDataTable
        Get
            Return Me.tableDocSession
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DocSingleUser() As DocSingleUserDataTable
        Get
            Return Me.tableDocSingleUser
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DocSaveTX() As DocSaveTXDataTable
        Get
            Return Me.tableDocSaveTX
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DocSaveTXFact() As DocSaveTXFactDataTable
        Get
            Return Me.tableDocSaveTXFact
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DocPosting() As DocPostingDataTable
        Get
            Return Me.tableDocPosting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CurrentUserPermProjectList() As CurrentUserPermProjectListDataTable
        Get
            Return Me.tableCurrentUserPermProjectList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DocRouteStep() As DocRouteStepDataTable
        Get
            Return Me.tableDocRouteStep
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RoutedContent() As RoutedContentDataTable
        Get
            Return Me.tableRoutedContent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProjectProgram() As ProjectProgramDataTable
        Get
            Return Me.tableProjectProgram
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PageString() As PageStringDataTable
        Get
            Return Me.tablePageString
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PRProjectList() As PRProjectListDataTable
        Get
            Return Me.tablePRProjectList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UserFederated() As UserFederatedDataTable
        Get
            Return Me.tableUserFederated
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DocSessionSummary() As DocSessionSummaryDataTable
        Get
            Return Me.tableDocSessionSummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As PMData = CType(MyBase.Clone,PMData)
        cln.InitVars
        cln.InitExpressions()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("CODE_ASOF")) Is Nothing) Then
                MyBase.Tables.Add(New CODE_ASOFDataTable(ds.Tables("CODE_ASOF")))
            End If
            If (Not (ds.Tables("DocTypeList")) Is Nothing) Then
                MyBase.Tables.Add(New DocTypeListDataTable(ds.Tables("DocTypeList")))
            End If
            If (Not (ds.Tables("UserList")) Is Nothing) Then
                MyBase.Tables.Add(New UserListDataTable(ds.Tables("UserList")))
            End If
            If (Not (ds.Tables("UserDetail")) Is Nothing) Then
                MyBase.Tables.Add(New UserDetailDataTable(ds.Tables("UserDetail")))
            End If
            If (Not (ds.Tables("UserDetailNotify")) Is Nothing) Then
                MyBase.Tables.Add(New UserDetailNotifyDataTable(ds.Tables("UserDetailNotify")))
            End If
            If (Not (ds.Tables("AuditData")) Is Nothing) Then
                MyBase.Tables.Add(New AuditDataDataTable(ds.Tables("AuditData")))
            End If
            If (Not (ds.Tables("ViewAuditData")) Is Nothing) Then
                MyBase.Tables.Add(New ViewAuditDataDataTable(ds.Tables("ViewAuditData")))
            End If
            If (Not (ds.Tables("CurrentUser")) Is Nothing) Then
                MyBase.Tables.Add(New CurrentUserDataTable(ds.Tables("CurrentUser")))
            End If
            If (Not (ds.Tables("CurrentUserPerms")) Is Nothing) Then
                MyBase.Tables.Add(New CurrentUserPermsDataTable(ds.Tables("CurrentUserPerms")))
            End If
            If (Not (ds.Tables("CurrentUserNotify")) Is Nothing) Then
                MyBase.Tables.Add(New CurrentUserNotifyDataTable(ds.Tables("CurrentUserNotify")))
            End If
            If (Not (ds.Tables("UserActionItemList")) Is Nothing) Then
                MyBase.Tables.Add(New UserActionItemListDataTable(ds.Tables("UserActionItemList")))
            End If
            If (Not (ds.Tables("FileImage")) Is Nothing) Then
                MyBase.Tables.Add(New FileImageDataTable(ds.Tables("FileImage")))
            End If
            If (Not (ds.Tables("UserProjectList")) Is Nothing) Then
                MyBase.Tables.Add(New UserProjectListDataTable(ds.Tables("UserProjectList")))
            End If
            If (Not (ds.Tables("FileList")) Is Nothing) Then
                MyBase.Tables.Add(New FileListDataTable(ds.Tables("FileList")))
            End If
            If (Not (ds.Tables("ProjectTeamList")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectTeamListDataTable(ds.Tables("ProjectTeamList")))
            End If
            If (Not (ds.Tables("ProjectDocSummary")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectDocSummaryDataTable(ds.Tables("ProjectDocSummary")))
            End If
            If (Not (ds.Tables("ProjectDocsByType")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectDocsByTypeDataTable(ds.Tables("ProjectDocsByType")))
            End If
            If (Not (ds.Tables("UserLookupPartialList")) Is Nothing) Then
                MyBase.Tables.Add(New UserLookupPartialListDataTable(ds.Tables("UserLookupPartialList")))
            End If
            If (Not (ds.Tables("DocMasterDetail")) Is Nothing) Then
                MyBase.Tables.Add(New DocMasterDetailDataTable(ds.Tables("DocMasterDetail")))
            End If
            If (Not (ds.Tables("DocAttachedFile")) Is Nothing) Then
                MyBase.Tables.Add(New DocAttachedFileDataTable(ds.Tables("DocAttachedFile")))
            End If
            If (Not (ds.Tables("DocItemComment")) Is Nothing) Then
                MyBase.Tables.Add(New DocItemCommentDataTable(ds.Tables("DocItemComment")))
            End If
            If (Not (ds.Tables("DocItem")) Is Nothing) Then
                MyBase.Tables.Add(New DocItemDataTable(ds.Tables("DocItem")))
            End If
            If (Not (ds.Tables("DocItemTask")) Is Nothing) Then
                MyBase.Tables.Add(New DocItemTaskDataTable(ds.Tables("DocItemTask")))
            End If
            If (Not (ds.Tables("DocRoute")) Is Nothing) Then
                MyBase.Tables.Add(New DocRouteDataTable(ds.Tables("DocRoute")))
            End If
            If (Not (ds.Tables("DocDates")) Is Nothing) Then
                MyBase.Tables.Add(New DocDatesDataTable(ds.Tables("DocDates")))
            End If
            If (Not (ds.Tables("UserAlert")) Is Nothing) Then
                MyBase.Tables.Add(New UserAlertDataTable(ds.Tables("UserAlert")))
            End If
            If (Not (ds.Tables("UserRoles")) Is Nothing) Then
                MyBase.Tables.Add(New UserRolesDataTable(ds.Tables("UserRoles")))
            End If
            If (Not (ds.Tables("UserNonRoles")) Is Nothing) Then
                MyBase.Tables.Add(New UserNonRolesDataTable(ds.Tables("UserNonRoles")))
            End If
            If (Not (ds.Tables("UserFileList")) Is Nothing) Then
                MyBase.Tables.Add(New UserFileListDataTable(ds.Tables("UserFileList")))
            End If
            If (Not (ds.Tables("DocAddr")) Is Nothing) Then
                MyBase.Tables.Add(New DocAddrDataTable(ds.Tables("DocAddr")))
            End If
            If (Not (ds.Tables("DocMeetingAttendee")) Is Nothing) Then
                MyBase.Tables.Add(New DocMeetingAttendeeDataTable(ds.Tables("DocMeetingAttendee")))
            End If
            If (Not (ds.Tables("DocList")) Is Nothing) Then
                MyBase.Tables.Add(New DocListDataTable(ds.Tables("DocList")))
            End If
            If (Not (ds.Tables("DocInstruction")) Is Nothing) Then
                MyBase.Tables.Add(New DocInstructionDataTable(ds.Tables("DocInstruction")))
            End If
            If (Not (ds.Tables("DocCompliance")) Is Nothing) Then
                MyBase.Tables.Add(New DocComplianceDataTable(ds.Tables("DocCompliance")))
            End If
            If (Not (ds.Tables("ItemContainerList")) Is Nothing) Then
                MyBase.Tables.Add(New ItemContainerListDataTable(ds.Tables("ItemContainerList")))
            End If
            If (Not (ds.Tables("FileVersionHistory")) Is Nothing) Then
                MyBase.Tables.Add(New FileVersionHistoryDataTable(ds.Tables("FileVersionHistory")))
            End If
            If (Not (ds.Tables("CurrentUserPermDetail")) Is Nothing) Then
                MyBase.Tables.Add(New CurrentUserPermDetailDataTable(ds.Tables("CurrentUserPermDetail")))
            End If
            If (Not (ds.Tables("CurrentUserRoles")) Is Nothing) Then
                MyBase.Tables.Add(New CurrentUserRolesDataTable(ds.Tables("CurrentUserRoles")))
            End If
            If (Not (ds.Tables("DocRevision")) Is Nothing) Then
                MyBase.Tables.Add(New DocRevisionDataTable(ds.Tables("DocRevision")))
            End If
            If (Not (ds.Tables("DocRevisionList")) Is Nothing) Then
                MyBase.Tables.Add(New DocRevisionListDataTable(ds.Tables("DocRevisionList")))
            End If
            If (Not (ds.Tables("ProjectChgMarkup")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectChgMarkupDataTable(ds.Tables("ProjectChgMarkup")))
            End If
            If (Not (ds.Tables("ProjectDetail")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectDetailDataTable(ds.Tables("ProjectDetail")))
            End If
            If (Not (ds.Tables("ProjectKPI")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectKPIDataTable(ds.Tables("ProjectKPI")))
            End If
            If (Not (ds.Tables("WeatherZipList")) Is Nothing) Then
                MyBase.Tables.Add(New WeatherZipListDataTable(ds.Tables("WeatherZipList")))
            End If
            If (Not (ds.Tables("WeatherAtLocation")) Is Nothing) Then
                MyBase.Tables.Add(New WeatherAtLocationDataTable(ds.Tables("WeatherAtLocation")))
            End If
            If (Not (ds.Tables("DocRouteTransmittal")) Is Nothing) Then
                MyBase.Tables.Add(New DocRouteTransmittalDataTable(ds.Tables("DocRouteTransmittal")))
            End If
            If (Not (ds.Tables("ProjectCASummary")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectCASummaryDataTable(ds.Tables("ProjectCASummary")))
            End If
            If (Not (ds.Tables("ProjectCommitDetail")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectCommitDetailDataTable(ds.Tables("ProjectCommitDetail")))
            End If
            If (Not (ds.Tables("ProjectFBDetail")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectFBDetailDataTable(ds.Tables("ProjectFBDetail")))
            End If
            If (Not (ds.Tables("DocAccess")) Is Nothing) Then
                MyBase.Tables.Add(New DocAccessDataTable(ds.Tables("DocAccess")))
            End If
            If (Not (ds.Tables("DocAlert")) Is Nothing) Then
                MyBase.Tables.Add(New DocAlertDataTable(ds.Tables("DocAlert")))
            End If
            If (Not (ds.Tables("CommentList")) Is Nothing) Then
                MyBase.Tables.Add(New CommentListDataTable(ds.Tables("CommentList")))
            End If
            If (Not (ds.Tables("SubcontractDetails")) Is Nothing) Then
                MyBase.Tables.Add(New SubcontractDetailsDataTable(ds.Tables("SubcontractDetails")))
            End If
            If (Not (ds.Tables("SPRLineDetails")) Is Nothing) Then
                MyBase.Tables.Add(New SPRLineDetailsDataTable(ds.Tables("SPRLineDetails")))
            End If
            If (Not (ds.Tables("DocInclusion")) Is Nothing) Then
                MyBase.Tables.Add(New DocInclusionDataTable(ds.Tables("DocInclusion")))
            End If
            If (Not (ds.Tables("DocRevItem")) Is Nothing) Then
                MyBase.Tables.Add(New DocRevItemDataTable(ds.Tables("DocRevItem")))
            End If
            If (Not (ds.Tables("SubcontractLineIdleDetails")) Is Nothing) Then
                MyBase.Tables.Add(New SubcontractLineIdleDetailsDataTable(ds.Tables("SubcontractLineIdleDetails")))
            End If
            If (Not (ds.Tables("CORItem")) Is Nothing) Then
                MyBase.Tables.Add(New CORItemDataTable(ds.Tables("CORItem")))
            End If
            If (Not (ds.Tables("EventAgentList")) Is Nothing) Then
                MyBase.Tables.Add(New EventAgentListDataTable(ds.Tables("EventAgentList")))
            End If
            If (Not (ds.Tables("EventSubscriptionList")) Is Nothing) Then
                MyBase.Tables.Add(New EventSubscriptionListDataTable(ds.Tables("EventSubscriptionList")))
            End If
            If (Not (ds.Tables("EventPool")) Is Nothing) Then
                MyBase.Tables.Add(New EventPoolDataTable(ds.Tables("EventPool")))
            End If
            If (Not (ds.Tables("EventInstanceData")) Is Nothing) Then
                MyBase.Tables.Add(New EventInstanceDataDataTable(ds.Tables("EventInstanceData")))
            End If
            If (Not (ds.Tables("BudgetAccountCategories")) Is Nothing) Then
                MyBase.Tables.Add(New BudgetAccountCategoriesDataTable(ds.Tables("BudgetAccountCategories")))
            End If
            If (Not (ds.Tables("DataSetClean")) Is Nothing) Then
                MyBase.Tables.Add(New DataSetCleanDataTable(ds.Tables("DataSetClean")))
            End If
            If (Not (ds.Tables("FilterItem")) Is Nothing) Then
                MyBase.Tables.Add(New FilterItemDataTable(ds.Tables("FilterItem")))
            End If
            If (Not (ds.Tables("BillablePCOList")) Is Nothing) Then
                MyBase.Tables.Add(New BillablePCOListDataTable(ds.Tables("BillablePCOList")))
            End If
            If (Not (ds.Tables("AlertSubscription")) Is Nothing) Then
                MyBase.Tables.Add(New AlertSubscriptionDataTable(ds.Tables("AlertSubscription")))
            End If
            If (Not (ds.Tables("DocItemReferenceList")) Is Nothing) Then
                MyBase.Tables.Add(New DocItemReferenceListDataTable(ds.Tables("DocItemReferenceList")))
            End If
            If (Not (ds.Tables("CurrentUserDataStoreMap")) Is Nothing) Then
                MyBase.Tables.Add(New CurrentUserDataStoreMapDataTable(ds.Tables("CurrentUserDataStoreMap")))
            End If
            If (Not (ds.Tables("WBPartList")) Is Nothing) Then
                MyBase.Tables.Add(New WBPartListDataTable(ds.Tables("WBPartList")))
            End If
            If (Not (ds.Tables("CatalogFile")) Is Nothing) Then
                MyBase.Tables.Add(New CatalogFileDataTable(ds.Tables("CatalogFile")))
            End If
            If (Not (ds.Tables("CatalogFileCheckout")) Is Nothing) Then
                MyBase.Tables.Add(New CatalogFileCheckoutDataTable(ds.Tables("CatalogFileCheckout")))
            End If
            If (Not (ds.Tables("CatalogFileRStatus")) Is Nothing) Then
                MyBase.Tables.Add(New CatalogFileRStatusDataTable(ds.Tables("CatalogFileRStatus")))
            End If
            If (Not (ds.Tables("CatalogFileVersionInfo")) Is Nothing) Then
                MyBase.Tables.Add(New CatalogFileVersionInfoDataTable(ds.Tables("CatalogFileVersionInfo")))
            End If
            If (Not (ds.Tables("CatalogFileVersion")) Is Nothing) Then
                MyBase.Tables.Add(New CatalogFileVersionDataTable(ds.Tables("CatalogFileVersion")))
            End If
            If (Not (ds.Tables("ProjectPeriodDistrib")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectPeriodDistribDataTable(ds.Tables("ProjectPeriodDistrib")))
            End If
            If (Not (ds.Tables("ProjectPeriodMatz")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectPeriodMatzDataTable(ds.Tables("ProjectPeriodMatz")))
            End If
            If (Not (ds.Tables("ProjectWBS")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectWBSDataTable(ds.Tables("ProjectWBS")))
            End If
            If (Not (ds.Tables("ProjectLinks")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectLinksDataTable(ds.Tables("ProjectLinks")))
            End If
            If (Not (ds.Tables("TaxRateList")) Is Nothing) Then
                MyBase.Tables.Add(New TaxRateListDataTable(ds.Tables("TaxRateList")))
            End If
            If (Not (ds.Tables("ContactCompany")) Is Nothing) Then
                MyBase.Tables.Add(New ContactCompanyDataTable(ds.Tables("ContactCompany")))
            End If
            If (Not (ds.Tables("CompanyCSIMap")) Is Nothing) Then
                MyBase.Tables.Add(New CompanyCSIMapDataTable(ds.Tables("CompanyCSIMap")))
            End If
            If (Not (ds.Tables("CompanyRegionMap")) Is Nothing) Then
                MyBase.Tables.Add(New CompanyRegionMapDataTable(ds.Tables("CompanyRegionMap")))
            End If
            If (Not (ds.Tables("FlexKeyInfo")) Is Nothing) Then
                MyBase.Tables.Add(New FlexKeyInfoDataTable(ds.Tables("FlexKeyInfo")))
            End If
            If (Not (ds.Tables("DocSession")) Is Nothing) Then
                MyBase.Tables.Add(New DocSessionDataTable(ds.Tables("DocSession")))
            End If
            If (Not (ds.Tables("DocSingleUser")) Is Nothing) Then
                MyBase.Tables.Add(New DocSingleUserDataTable(ds.Tables("DocSingleUser")))
            End If
            If (Not (ds.Tables("DocSaveTX")) Is Nothing) Then
                MyBase.Tables.Add(New DocSaveTXDataTable(ds.Tables("DocSaveTX")))
            End If
            If (Not (ds.Tables("DocSaveTXFact")) Is Nothing) Then
                MyBase.Tables.Add(New DocSaveTXFactDataTable(ds.Tables("DocSaveTXFact")))
            End If
            If (Not (ds.Tables("DocPosting")) Is Nothing) Then
                MyBase.Tables.Add(New DocPostingDataTable(ds.Tables("DocPosting")))
            End If
            If (Not (ds.Tables("CurrentUserPermProjectList")) Is Nothing) Then
                MyBase.Tables.Add(New CurrentUserPermProjectListDataTable(ds.Tables("CurrentUserPermProjectList")))
            End If
            If (Not (ds.Tables("DocRouteStep")) Is Nothing) Then
                MyBase.Tables.Add(New DocRouteStepDataTable(ds.Tables("DocRouteStep")))
            End If
            If (Not (ds.Tables("RoutedContent")) Is Nothing) Then
                MyBase.Tables.Add(New RoutedContentDataTable(ds.Tables("RoutedContent")))
            End If
            If (Not (ds.Tables("ProjectProgram")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectProgramDataTable(ds.Tables("ProjectProgram")))
            End If
            If (Not (ds.Tables("PageString")) Is Nothing) Then
                MyBase.Tables.Add(New PageStringDataTable(ds.Tables("PageString")))
            End If
            If (Not (ds.Tables("PRProjectList")) Is Nothing) Then
                MyBase.Tables.Add(New PRProjectListDataTable(ds.Tables("PRProjectList")))
            End If
            If (Not (ds.Tables("UserFederated")) Is Nothing) Then
                MyBase.Tables.Add(New UserFederatedDataTable(ds.Tables("UserFederated")))
            End If
            If (Not (ds.Tables("DocSessionSummary")) Is Nothing) Then
                MyBase.Tables.Add(New DocSessionSummaryDataTable(ds.Tables("DocSessionSummary")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
