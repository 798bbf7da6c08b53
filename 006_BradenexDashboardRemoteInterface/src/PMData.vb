' Defines PMData as a DataSet subclass with one typed table field and a set of DataRelation
' fields, marked for both binary and XML serialization. The XmlRoot attribute fixes PMData as the
' root element name. XmlSchemaProvider tells XmlSerializer to get the schema from a shared method
' named GetTypedDataSetSchema instead of by reflection. The constructor runs BeginInit, then
' InitClass, then attaches SchemaChanged to both the Tables and Relations collections, then
' EndInit, and finally InitExpressions. Option Strict Off permits late binding and implicit
' narrowing conversions, while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PMData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Partial Public Class PMData
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Holds the CODE_ASOF table. Like every table field below, it has no initializer, so it is
    ''' Nothing until assigned, and code that reads these fields directly must not assume a table is
    ''' there.
    ''' </summary>
    Private tableCODE_ASOF As CODE_ASOFDataTable
    
    Private tableDocTypeList As DocTypeListDataTable
    
    Private tableUserList As UserListDataTable
    
    Private tableUserDetail As UserDetailDataTable
    
    Private tableUserDetailNotify As UserDetailNotifyDataTable
    
    Private tableAuditData As AuditDataDataTable
    
    Private tableViewAuditData As ViewAuditDataDataTable
    
    Private tableCurrentUser As CurrentUserDataTable
    
    Private tableCurrentUserPerms As CurrentUserPermsDataTable
    
    Private tableCurrentUserNotify As CurrentUserNotifyDataTable
    
    Private tableUserActionItemList As UserActionItemListDataTable
    
    Private tableFileImage As FileImageDataTable
    
    Private tableUserProjectList As UserProjectListDataTable
    
    Private tableFileList As FileListDataTable
    
    Private tableProjectTeamList As ProjectTeamListDataTable
    
    Private tableProjectDocSummary As ProjectDocSummaryDataTable
    
    Private tableProjectDocsByType As ProjectDocsByTypeDataTable
    
    Private tableUserLookupPartialList As UserLookupPartialListDataTable
    
    Private tableDocMasterDetail As DocMasterDetailDataTable
    
    Private tableDocAttachedFile As DocAttachedFileDataTable
    
    Private tableDocItemComment As DocItemCommentDataTable
    
    Private tableDocItem As DocItemDataTable
    
    Private tableDocItemTask As DocItemTaskDataTable
    
    Private tableDocRoute As DocRouteDataTable
    
    Private tableDocDates As DocDatesDataTable
    
    Private tableUserAlert As UserAlertDataTable
    
    Private tableUserRoles As UserRolesDataTable
    
    Private tableUserNonRoles As UserNonRolesDataTable
    
    Private tableUserFileList As UserFileListDataTable
    
    Private tableDocAddr As DocAddrDataTable
    
    Private tableDocMeetingAttendee As DocMeetingAttendeeDataTable
    
    Private tableDocList As DocListDataTable
    
    Private tableDocInstruction As DocInstructionDataTable
    
    Private tableDocCompliance As DocComplianceDataTable
    
    Private tableItemContainerList As ItemContainerListDataTable
    
    Private tableFileVersionHistory As FileVersionHistoryDataTable
    
    Private tableCurrentUserPermDetail As CurrentUserPermDetailDataTable
    
    Private tableCurrentUserRoles As CurrentUserRolesDataTable
    
    Private tableDocRevision As DocRevisionDataTable
    
    Private tableDocRevisionList As DocRevisionListDataTable
    
    Private tableProjectChgMarkup As ProjectChgMarkupDataTable
    
    Private tableProjectDetail As ProjectDetailDataTable
    
    Private tableProjectKPI As ProjectKPIDataTable
    
    Private tableWeatherZipList As WeatherZipListDataTable
    
    Private tableWeatherAtLocation As WeatherAtLocationDataTable
    
    Private tableDocRouteTransmittal As DocRouteTransmittalDataTable
    
    Private tableProjectCASummary As ProjectCASummaryDataTable
    
    Private tableProjectCommitDetail As ProjectCommitDetailDataTable
    
    Private tableProjectFBDetail As ProjectFBDetailDataTable
    
    Private tableDocAccess As DocAccessDataTable
    
    Private tableDocAlert As DocAlertDataTable
    
    Private tableCommentList As CommentListDataTable
    
    Private tableSubcontractDetails As SubcontractDetailsDataTable
    
    Private tableSPRLineDetails As SPRLineDetailsDataTable
    
    Private tableDocInclusion As DocInclusionDataTable
    
    Private tableDocRevItem As DocRevItemDataTable
    
    Private tableSubcontractLineIdleDetails As SubcontractLineIdleDetailsDataTable
    
    Private tableCORItem As CORItemDataTable
    
    Private tableEventAgentList As EventAgentListDataTable
    
    Private tableEventSubscriptionList As EventSubscriptionListDataTable
    
    Private tableEventPool As EventPoolDataTable
    
    Private tableEventInstanceData As EventInstanceDataDataTable
    
    Private tableBudgetAccountCategories As BudgetAccountCategoriesDataTable
    
    Private tableDataSetClean As DataSetCleanDataTable
    
    Private tableFilterItem As FilterItemDataTable
    
    Private tableBillablePCOList As BillablePCOListDataTable
    
    Private tableAlertSubscription As AlertSubscriptionDataTable
    
    Private tableDocItemReferenceList As DocItemReferenceListDataTable
    
    Private tableCurrentUserDataStoreMap As CurrentUserDataStoreMapDataTable
    
    Private tableWBPartList As WBPartListDataTable
    
    Private tableCatalogFile As CatalogFileDataTable
    
    Private tableCatalogFileCheckout As CatalogFileCheckoutDataTable
    
    Private tableCatalogFileRStatus As CatalogFileRStatusDataTable
    
    Private tableCatalogFileVersionInfo As CatalogFileVersionInfoDataTable
    
    Private tableCatalogFileVersion As CatalogFileVersionDataTable
    
    Private tableProjectPeriodDistrib As ProjectPeriodDistribDataTable
    
    Private tableProjectPeriodMatz As ProjectPeriodMatzDataTable
    
    Private tableProjectWBS As ProjectWBSDataTable
    
    Private tableProjectLinks As ProjectLinksDataTable
    
    Private tableTaxRateList As TaxRateListDataTable
    
    Private tableContactCompany As ContactCompanyDataTable
    
    Private tableCompanyCSIMap As CompanyCSIMapDataTable
    
    Private tableCompanyRegionMap As CompanyRegionMapDataTable
    
    Private tableFlexKeyInfo As FlexKeyInfoDataTable
    
    Private tableDocSession As DocSessionDataTable
    
    Private tableDocSingleUser As DocSingleUserDataTable
    
    Private tableDocSaveTX As DocSaveTXDataTable
    
    Private tableDocSaveTXFact As DocSaveTXFactDataTable
    
    Private tableDocPosting As DocPostingDataTable
    
    Private tableCurrentUserPermProjectList As CurrentUserPermProjectListDataTable
    
    Private tableDocRouteStep As DocRouteStepDataTable
    
    Private tableRoutedContent As RoutedContentDataTable
    
    Private tableProjectProgram As ProjectProgramDataTable
    ''' <summary>
    ''' These four fields follow the same pattern as those above, without blank lines between them.
    ''' Each type named here must resolve, as a nested or outside class, for the file to compile.
    ''' </summary>
    Private tablePageString As PageStringDataTable
    Private tablePRProjectList As PRProjectListDataTable
    Private tableUserFederated As UserFederatedDataTable
    Private tableDocSessionSummary As DocSessionSummaryDataTable
    
    ''' <summary>
    ''' The DataRelation fields start here, one per named link. They also have no initializer and
    ''' are Nothing until assigned. A DataRelation can only join columns of tables in the same
    ''' DataSet, so a relation built from columns in tables this instance does not hold is rejected
    ''' by the framework.
    ''' </summary>
    Private relationUserDetailUserDetailNotify As Global.System.Data.DataRelation
    
    Private relationCurrentUserPermissions As Global.System.Data.DataRelation
    
    Private relationCurrentUserNotificationLevels As Global.System.Data.DataRelation
    
    Private relationDocMasterAttachedFiles As Global.System.Data.DataRelation
    
    Private relationDocItemComments As Global.System.Data.DataRelation
    
    Private relationDocItem As Global.System.Data.DataRelation
    
    Private relationItemTasks As Global.System.Data.DataRelation
    
    Private relationDocMasterRoute As Global.System.Data.DataRelation
    
    Private relationDocMasterDates As Global.System.Data.DataRelation
    
    Private relationUserDetailUserRoles As Global.System.Data.DataRelation
    
    Private relationDocMasterDetailDocAddr As Global.System.Data.DataRelation
    
    Private relationDocMasterDetailDocMeetingAttendee As Global.System.Data.DataRelation
    
    Private relationDocMasterDetailDocCompliance As Global.System.Data.DataRelation
    
    Private relationCurrentUserPermDetail As Global.System.Data.DataRelation
    
    Private relationCurrentUserRoles As Global.System.Data.DataRelation
    
    Private relationDocDetailRevision As Global.System.Data.DataRelation
    
    Private relationDocDetailRevisionList As Global.System.Data.DataRelation
    
    Private relationDocRouteTransmittalLink As Global.System.Data.DataRelation
    
    Private relationDocMasterAlerts As Global.System.Data.DataRelation
    
    Private relationDocItemSPRLineDetails As Global.System.Data.DataRelation
    Private relationDocRevisionInclusions As Global.System.Data.DataRelation
    
    Private relationDocRevisionItem As Global.System.Data.DataRelation
    
    Private relationEventAgentSubscriptions As Global.System.Data.DataRelation
    
    Private relationEventNotifications As Global.System.Data.DataRelation
    
    Private relationEventInstanceDataList As Global.System.Data.DataRelation
    
    Private relationDocItemReferences As Global.System.Data.DataRelation
    
    Private relationDocMasterDetail_DocSession As Global.System.Data.DataRelation
    
    Private relationDocMasterDetail_DocSingleUser As Global.System.Data.DataRelation
    
    Private relationDocSaveTX_Facts As Global.System.Data.DataRelation
    
    Private relationDocMasterDetailPostings As Global.System.Data.DataRelation
    
    Private relationFileVersionCheckout As Global.System.Data.DataRelation
    
    Private relationFileVersionOCRStatus As Global.System.Data.DataRelation
    
    Private relationCatalogFileVersionsInformation As Global.System.Data.DataRelation
    
    Private relationCatalogFileVersions As Global.System.Data.DataRelation
    
    Private relationProjectFBDetail_ProjectPeriodDistrib As Global.System.Data.DataRelation
    
    Private relationProjectFBDetail_ProjectPeriodMatz As Global.System.Data.DataRelation
    
    Private relationUserDetail_xsfContactCompany As Global.System.Data.DataRelation
    
    Private relationContactCompany_CompanyCSIMap As Global.System.Data.DataRelation
    
    Private relationContactCompany_RegionMap As Global.System.Data.DataRelation
    
    Private relationDocMasterDetailDocInstruction As Global.System.Data.DataRelation
    ''' <summary>
    ''' Unlike the fields around it, this one and the next write System.Data without the Global
    ''' prefix. The type therefore resolves correctly only while no namespace or type called System
    ''' is reachable from PMData's own namespace.
    ''' </summary>
    Private relationContactCompanyAttributes As System.Data.DataRelation
    Private relationCurrentUserProjectPermList As System.Data.DataRelation
    
    Private relationDocRouteStep_RoutedContent As Global.System.Data.DataRelation
    
    Private relationProjectPrograms As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Starts at IncludeSchema, the SchemaSerializationMode under which a serialized DataSet
    ''' carries its schema along with its rows. ExcludeSchema is the other mode.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds a new PMData through a fixed order of init steps. The DebuggerNonUserCode attribute
    ''' keeps the debugger from stepping into this constructor by default.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        ' Runs the base DataSet constructor first, so the Tables and Relations collections exist
        ' before anything touches them.
        MyBase.New
        ' BeginInit and EndInit come from the ISupportInitialize support on DataSet. Work done
        ' between the two calls is treated as one initialization phase.
        Me.BeginInit
        ' InitClass runs inside that phase, before any schema handler is attached.
        Me.InitClass
        ' A single delegate serves both collections. A table or relation that is added, removed or
        ' refreshed later therefore reaches the same SchemaChanged method whichever collection
        ' changed.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' Attached only after InitClass, so changes InitClass makes to Tables or Relations do not
        ' raise SchemaChanged. Moving these two lines above InitClass would route those setup
        ' changes through the handler as well.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' Closes the initialization phase opened by BeginInit and must stay paired with that call.
        Me.EndInit
        ' Called last, after EndInit and after both handlers are attached. Any change it makes to
        ' Tables or Relations would therefore reach SchemaChanged.
        Me.InitExpressions
    End Sub
    
End Class
