' Holds the state of a SOAP client for the sfData web service. Because it derives from
' SoapHttpClientProtocol, each call is written as XML, posted over HTTP and read back through
' XmlSerializer, and XmlInclude lets that serializer handle UploadSessionState wherever a base or
' Object type is declared. The SessionLost event and the connection flags are Shared, so they
' apply to every sfData object in the process. The connection dictionary, auth cookie text,
' catalog limits and request counters belong to one instance. For the event-based asynchronous
' calls, each private SendOrPostCallback field is named after the same operation as a public
' Completed event declared below it. With Option Strict Off, late binding and implicit narrowing
' conversions compile in this file, and DebuggerStepThrough makes the debugger step over its code.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="sfDataSoap", [Namespace]:="http://BradenexManagement.com/sfPMS/sfData"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UploadSessionState))>  _
Partial Public Class sfData
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Shared Event SessionLost As SessionLostEventHandler
    
    ''' <summary>
    ''' Shared and public, so any code can change it for every sfData instance at once, including
    ''' instances already created; a Boolean field starts as False.
    ''' </summary>
    Public Shared ResponseCompressionEnabled As Boolean
    
    ''' <summary>
    ''' Process-wide like ResponseCompressionEnabled and also False until assigned, so a client that
    ''' never sets it gets False rather than the HTTP default of keeping connections alive.
    ''' </summary>
    Public Shared HTTPKeepAlive As Boolean
    
    ''' <summary>
    ''' Shared flag, False by default; it is a separate field from SetExpect100ContinueOption, so
    ''' setting one leaves the other unchanged and both must be set where both matter.
    ''' </summary>
    Public Shared Expect100Continue As Boolean
    
    ''' <summary>
    ''' Shared Boolean paired by name with Expect100Continue; both start False, so setting only one
    ''' of the two still leaves the other at False for all instances.
    ''' </summary>
    Public Shared SetExpect100ContinueOption As Boolean
    
    ''' <summary>
    ''' Protected, so derived classes can read and replace it; it is per instance and Nothing until
    ''' assigned, so code that dereferences it must run after it is set.
    ''' </summary>
    Protected WSLVDataIntance As LVData
    
    ''' <summary>
    ''' Shared ReadOnly, so it can be assigned only by a variable initializer or a Shared
    ''' constructor, once per process; it reads 0 until then. It is held as Integer rather than the
    ''' enum type, so any use needs a conversion, which Option Strict Off lets compile without a
    ''' cast.
    ''' </summary>
    Private Shared ReadOnly Tls12SecurityProtocolType As Integer
    
    ''' <summary>
    ''' Same rules as the field above: written at most once during type initialization, 0 if never
    ''' written, and shared by every instance.
    ''' </summary>
    Private Shared ReadOnly Tls11SecurityProtocolType As Integer
    
    ''' <summary>
    ''' Shared ReadOnly Integer like its two neighbours; after type initialization its value cannot
    ''' change for the life of the process, so a different value needs a restart of the process.
    ''' </summary>
    Private Shared ReadOnly Tls13SecurityProtocolType As Integer
    
    ''' <summary>
    ''' StringDictionary stores keys in lowercase, so "Server" and "SERVER" find the same entry;
    ''' values may be Nothing, and a Nothing key throws ArgumentNullException. The field itself is
    ''' Nothing until a dictionary is assigned.
    ''' </summary>
    Private theConnectionData As System.Collections.Specialized.StringDictionary
    
    ''' <summary>
    ''' Per-instance string, Nothing until assigned, so two sfData objects keep separate values; a
    ''' Nothing value and a zero-length string are different states for callers that check it.
    ''' </summary>
    Private sfPMSAuthCookieContent As String
    
    ''' <summary>
    ''' Instance string that starts as Nothing; since it is Private, only members of sfData can set
    ''' or read it.
    ''' </summary>
    Private DVURL As String
    
    ''' <summary>
    ''' Array reference that is Nothing until assigned; a Nothing array and a zero-length array
    ''' differ, and a call such as IndexOfAny throws on Nothing but returns -1 against an empty
    ''' array.
    ''' </summary>
    Private DVDisallowedChars As Char()
    
    ''' <summary>
    ''' Starts False; the b_ fields that follow are Integers starting at 0 and Strings starting at
    ''' Nothing, and this is the only Boolean among them.
    ''' </summary>
    Private b_HaveCatalogConfig As Boolean
    
    ''' <summary>
    ''' Integer, so it holds at most 2,147,483,647; turning it into a byte count with Integer
    ''' arithmetic overflows past 2,097,151, because 2,097,152 × 1024 = 2,147,483,648, one above
    ''' Integer.MaxValue, and VB raises OverflowException when overflow checks are on.
    ''' </summary>
    Private b_MaxAttachmentSizeKB As Integer
    
    ''' <summary>
    ''' String that is Nothing until assigned; a caller that splits or searches it must handle
    ''' Nothing separately from a zero-length list.
    ''' </summary>
    Private b_AttachmentTypeList As String
    
    ''' <summary>
    ''' Same rules as b_AttachmentTypeList: per instance, Private, Nothing until set.
    ''' </summary>
    Private b_GZDisabledFileTypeList As String
    
    ''' <summary>
    ''' Same Integer range limit as b_MaxAttachmentSizeKB: a value of 0 is also what an unset field
    ''' reads, so 0 alone cannot show whether a limit was ever stored.
    ''' </summary>
    Private b_MaxUploadKB As Integer
    
    ''' <summary>
    ''' Integer that starts at 0; compared with a size in KB, every positive size is greater than 0,
    ''' so an unset value makes any such "greater than" test pass.
    ''' </summary>
    Private b_DirectUploadOverKB As Integer
    
    ''' <summary>
    ''' DateTime defaults to DateTime.MinValue with Kind Unspecified, so elapsed time measured
    ''' against an unset value is very large rather than zero.
    ''' </summary>
    Private LastWSReq As System.DateTime
    
    ''' <summary>
    ''' Long counter that starts at 0 for each new instance; being per instance, two sfData objects
    ''' keep separate totals.
    ''' </summary>
    Private TotalWSSent As Long
    
    ''' <summary>
    ''' Long like TotalWSSent, so it can grow far beyond Integer.MaxValue before overflow; it too
    ''' resets only with a new instance.
    ''' </summary>
    Private TotalWSRecv As Long
    
    ''' <summary>
    ''' Double, so dividing it by TotalWSRq gives a Double mean, for example 1500 / 3 = 500; with no
    ''' requests yet, 0 / 0 gives NaN rather than throwing.
    ''' </summary>
    Private TotalWSMs As Double
    
    ''' <summary>
    ''' Long request count that starts at 0; as the divisor for a mean of TotalWSMs, it makes the
    ''' result NaN until at least one request is counted.
    ''' </summary>
    Private TotalWSRq As Long
    
    ''' <summary>
    ''' Public instance flag that starts False, so callers can change it per sfData object, unlike
    ''' the Shared flags above.
    ''' </summary>
    Public ShowWSDetailStats As Boolean
    
    ''' <summary>
    ''' Shared, unlike the per-instance statistics above, so its value is common to every sfData
    ''' object in the process and starts at 0.
    ''' </summary>
    Private Shared ShowTimeoutInfoLastTS As Integer
    
    ''' <summary>
    ''' Per-instance SessionHeader reference that is Nothing until assigned, so each client object
    ''' holds its own value.
    ''' </summary>
    Private sessionHeaderValueField As SessionHeader
    
    ''' <summary>
    ''' SendOrPostCallback is the System.Threading delegate that takes one Object state argument,
    ''' the form a SynchronizationContext posts. This field and the ones below are Private, per
    ''' instance and Nothing until assigned, and each is named after the same operation as a public
    ''' Completed event declared further down.
    ''' </summary>
    Private FileAccessControlOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ReleaseDataSetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private StoreUpdatedForcastDataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private StoreUpdatedPeriodDistributionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetBPDDataForDocOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetFBDataForDocOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetBudgetChangesSinceThisSnapshotOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSOVCommitmentMapOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSOVPeriodWorkAmountsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SaveSOVCommitmentMapOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetUnbilledProjectCOListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseWebServiceSessionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetFBDataForProjectViaDocOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Private like its neighbours, so outside code cannot bind to it; callers subscribe to the
    ''' public AuthenticateCompleted event instead, and that subscription belongs to one sfData
    ''' object only.
    ''' </summary>
    Private AuthenticateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private LogEventOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JoinASPNETOperationCompleted As System.Threading.SendOrPostCallback
    
    Private HelloOperationCompleted As System.Threading.SendOrPostCallback
    
    Private VerifyWSSOperationCompleted As System.Threading.SendOrPostCallback
    
    Private VersionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UTCOffsetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private IntegratedAccountingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private IntegratedProjectOperationCompleted As System.Threading.SendOrPostCallback
    
    Private IntegratedAccountingCompanyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private LicenseTypeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private LastSqlResultOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ErrorInfoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCodeTablesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCodeAndConfigTablesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCodeSetFilterOperationCompleted As System.Threading.SendOrPostCallback
    
    Private IsImageInCatalogOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ResolveQueryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetLookupResultOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DescribeValueViaSoapOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DescribeValueFreshOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RuleResultLongOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RuleResultOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RuleResultBooleanOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddContainerUnderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ContainerNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CatalogFolderKeyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ContainerNestingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private IsFileAttachedToDocOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CatalogFileVersionApprovalOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CatalogApproveFileVersionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ContainersUnderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ScreenSizeCapabilityOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ScreenDocTypeKeyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private FindDocMasterKeyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDocForRouteNotificationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDocReportOutputOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDocReportOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDocByKeyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDocOperationCompleted As System.Threading.SendOrPostCallback
    
    Private NewDocMasterOperationCompleted As System.Threading.SendOrPostCallback
    
    Private NewDocMasterForProjectOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateOrUpdateDocumentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private FindOrCreateContactOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateContactFromEmailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CheckTaskOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CRTSaveDocOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CRTSaveDocResultOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SaveDocMasterOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SaveDocAndReleaseOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SaveContactDetailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SaveCSIListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddDocumentRevisionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddItemToDocumentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddItemsToDocumentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ResolveDocumentItemAccessOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CopyDocumentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CopyDocumentWithFiltersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AlertUserOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AlertDeleteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DocRouteResponseOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DocRoutingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetUserInfoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetAlertedFlagOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetAlertNotificationSentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPermitsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPermitsWithContextOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' StartUpload and UploadChunk have separate delegate fields and separate Completed events, so
    ''' subscribing to one of the two events leaves the other without handlers.
    ''' </summary>
    Private StartUploadOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UploadChunkOperationCompleted As System.Threading.SendOrPostCallback
    
    Private StoreUploadedDocMasterOfficeDataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SaveDocMasterOfficeDataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SaveDocTemplateDataOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Search and SearchForVendorInvoice are separate operations with separate fields and events,
    ''' so a handler on SearchCompleted is not attached to the vendor-invoice event.
    ''' </summary>
    Private SearchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SearchForVendorInvoiceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateCatalogOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetFileListByTypeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetFileListByHashOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetNextFileToRecognizeInfoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SaveFileRecognizeInfoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseProcessedDocumentsByTypeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetFileImageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetFileFromLocationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSpecificFileImageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetFileVersionHistoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetUserLoginOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetFileCatalogSettingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetConnectionDataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPublicSitePathOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ServerResourceFlushOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetContactAddressOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetProjectLocationZipCodesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private StoreNewProjectCommentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetProjectGEOOperationCompleted As System.Threading.SendOrPostCallback
    
    Private StoreNewWeatherOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetAuditDataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetUserMenuDataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CheckInFileImageDataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private VerifyCurrentFileHashOperationCompleted As System.Threading.SendOrPostCallback
    
    Private StoreFileImageDataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private StoreFileImageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetExtendedDocumentDataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DocumentExclusiveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private MarkDocumentForSaveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetProjectSummaryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDataSetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetProjectTeamOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetProjectLocationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCompetitiveBidResultsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SaveProjectTeamOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPartConfigForFieldOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Last callback field; FileVersionControlCompleted is likewise the last event, and the fields
    ''' and events follow the same order, so a new operation keeps that order if it adds its field
    ''' here and its event at the end.
    ''' </summary>
    Private FileVersionControlOperationCompleted As System.Threading.SendOrPostCallback
    
    '''<remarks/>
    Public Event FileAccessControlCompleted As FileAccessControlCompletedEventHandler
    
    '''<remarks/>
    Public Event ReleaseDataSetCompleted As ReleaseDataSetCompletedEventHandler
    
    '''<remarks/>
    Public Event StoreUpdatedForcastDataCompleted As StoreUpdatedForcastDataCompletedEventHandler
    
    '''<remarks/>
    Public Event StoreUpdatedPeriodDistributionCompleted As StoreUpdatedPeriodDistributionCompletedEventHandler
    
    '''<remarks/>
    Public Event GetBPDDataForDocCompleted As GetBPDDataForDocCompletedEventHandler
    
    '''<remarks/>
    Public Event GetFBDataForDocCompleted As GetFBDataForDocCompletedEventHandler
    
    '''<remarks/>
    Public Event GetBudgetChangesSinceThisSnapshotCompleted As GetBudgetChangesSinceThisSnapshotCompletedEventHandler
    
    '''<remarks/>
    Public Event GetSOVCommitmentMapCompleted As GetSOVCommitmentMapCompletedEventHandler
    
    '''<remarks/>
    Public Event GetSOVPeriodWorkAmountsCompleted As GetSOVPeriodWorkAmountsCompletedEventHandler
    
    '''<remarks/>
    Public Event SaveSOVCommitmentMapCompleted As SaveSOVCommitmentMapCompletedEventHandler
    
    '''<remarks/>
    Public Event GetUnbilledProjectCOListCompleted As GetUnbilledProjectCOListCompletedEventHandler
    
    '''<remarks/>
    Public Event CloseWebServiceSessionCompleted As CloseWebServiceSessionCompletedEventHandler
    
    '''<remarks/>
    Public Event GetFBDataForProjectViaDocCompleted As GetFBDataForProjectViaDocCompletedEventHandler
    
    '''<remarks/>
    Public Event AuthenticateCompleted As AuthenticateCompletedEventHandler
    
    '''<remarks/>
    Public Event LogEventCompleted As LogEventCompletedEventHandler
    
    '''<remarks/>
    Public Event JoinASPNETCompleted As JoinASPNETCompletedEventHandler
    
    '''<remarks/>
    Public Event HelloCompleted As HelloCompletedEventHandler
    
    '''<remarks/>
    Public Event VerifyWSSCompleted As VerifyWSSCompletedEventHandler
    
    '''<remarks/>
    Public Event VersionCompleted As VersionCompletedEventHandler
    
    '''<remarks/>
    Public Event UTCOffsetCompleted As UTCOffsetCompletedEventHandler
    
    '''<remarks/>
    Public Event IntegratedAccountingCompleted As IntegratedAccountingCompletedEventHandler
    
    '''<remarks/>
    Public Event IntegratedProjectCompleted As IntegratedProjectCompletedEventHandler
    
    '''<remarks/>
    Public Event IntegratedAccountingCompanyCompleted As IntegratedAccountingCompanyCompletedEventHandler
    
    '''<remarks/>
    Public Event LicenseTypeCompleted As LicenseTypeCompletedEventHandler
    
    '''<remarks/>
    Public Event LastSqlResultCompleted As LastSqlResultCompletedEventHandler
    
    '''<remarks/>
    Public Event ErrorInfoCompleted As ErrorInfoCompletedEventHandler
    
    '''<remarks/>
    Public Event GetCodeTablesCompleted As GetCodeTablesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetCodeAndConfigTablesCompleted As GetCodeAndConfigTablesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetCodeSetFilterCompleted As GetCodeSetFilterCompletedEventHandler
    
    '''<remarks/>
    Public Event IsImageInCatalogCompleted As IsImageInCatalogCompletedEventHandler
    
    '''<remarks/>
    Public Event ResolveQueryCompleted As ResolveQueryCompletedEventHandler
    
    '''<remarks/>
    Public Event GetLookupResultCompleted As GetLookupResultCompletedEventHandler
    
    '''<remarks/>
    Public Event DescribeValueViaSoapCompleted As DescribeValueViaSoapCompletedEventHandler
    
    '''<remarks/>
    Public Event DescribeValueFreshCompleted As DescribeValueFreshCompletedEventHandler
    
    '''<remarks/>
    Public Event RuleResultLongCompleted As RuleResultLongCompletedEventHandler
    
    '''<remarks/>
    Public Event RuleResultCompleted As RuleResultCompletedEventHandler
    
    '''<remarks/>
    Public Event RuleResultBooleanCompleted As RuleResultBooleanCompletedEventHandler
    
    '''<remarks/>
    Public Event AddContainerUnderCompleted As AddContainerUnderCompletedEventHandler
    
    '''<remarks/>
    Public Event ContainerNameCompleted As ContainerNameCompletedEventHandler
    
    '''<remarks/>
    Public Event CatalogFolderKeyCompleted As CatalogFolderKeyCompletedEventHandler
    
    '''<remarks/>
    Public Event ContainerNestingCompleted As ContainerNestingCompletedEventHandler
    
    '''<remarks/>
    Public Event IsFileAttachedToDocCompleted As IsFileAttachedToDocCompletedEventHandler
    
    '''<remarks/>
    Public Event CatalogFileVersionApprovalCompleted As CatalogFileVersionApprovalCompletedEventHandler
    
    '''<remarks/>
    Public Event CatalogApproveFileVersionCompleted As CatalogApproveFileVersionCompletedEventHandler
    
    '''<remarks/>
    Public Event ContainersUnderCompleted As ContainersUnderCompletedEventHandler
    
    '''<remarks/>
    Public Event ScreenSizeCapabilityCompleted As ScreenSizeCapabilityCompletedEventHandler
    
    '''<remarks/>
    Public Event ScreenDocTypeKeyCompleted As ScreenDocTypeKeyCompletedEventHandler
    
    '''<remarks/>
    Public Event FindDocMasterKeyCompleted As FindDocMasterKeyCompletedEventHandler
    
    '''<remarks/>
    Public Event GetDocForRouteNotificationsCompleted As GetDocForRouteNotificationsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetDocReportOutputCompleted As GetDocReportOutputCompletedEventHandler
    
    '''<remarks/>
    Public Event GetDocReportCompleted As GetDocReportCompletedEventHandler
    
    '''<remarks/>
    Public Event GetDocByKeyCompleted As GetDocByKeyCompletedEventHandler
    
    '''<remarks/>
    Public Event GetDocCompleted As GetDocCompletedEventHandler
    
    '''<remarks/>
    Public Event NewDocMasterCompleted As NewDocMasterCompletedEventHandler
    
    '''<remarks/>
    Public Event NewDocMasterForProjectCompleted As NewDocMasterForProjectCompletedEventHandler
    
    '''<remarks/>
    Public Event CreateOrUpdateDocumentCompleted As CreateOrUpdateDocumentCompletedEventHandler
    
    '''<remarks/>
    Public Event FindOrCreateContactCompleted As FindOrCreateContactCompletedEventHandler
    
    '''<remarks/>
    Public Event CreateContactFromEmailCompleted As CreateContactFromEmailCompletedEventHandler
    
    '''<remarks/>
    Public Event CheckTaskCompleted As CheckTaskCompletedEventHandler
    
    '''<remarks/>
    Public Event CRTSaveDocCompleted As CRTSaveDocCompletedEventHandler
    
    '''<remarks/>
    Public Event CRTSaveDocResultCompleted As CRTSaveDocResultCompletedEventHandler
    
    '''<remarks/>
    Public Event SaveDocMasterCompleted As SaveDocMasterCompletedEventHandler
    
    '''<remarks/>
    Public Event SaveDocAndReleaseCompleted As SaveDocAndReleaseCompletedEventHandler
    
    '''<remarks/>
    Public Event SaveContactDetailCompleted As SaveContactDetailCompletedEventHandler
    
    '''<remarks/>
    Public Event SaveCSIListCompleted As SaveCSIListCompletedEventHandler
    
    '''<remarks/>
    Public Event AddDocumentRevisionCompleted As AddDocumentRevisionCompletedEventHandler
    
    '''<remarks/>
    Public Event AddItemToDocumentCompleted As AddItemToDocumentCompletedEventHandler
    
    '''<remarks/>
    Public Event AddItemsToDocumentCompleted As AddItemsToDocumentCompletedEventHandler
    
    '''<remarks/>
    Public Event ResolveDocumentItemAccessCompleted As ResolveDocumentItemAccessCompletedEventHandler
    
    '''<remarks/>
    Public Event CopyDocumentCompleted As CopyDocumentCompletedEventHandler
    
    '''<remarks/>
    Public Event CopyDocumentWithFiltersCompleted As CopyDocumentWithFiltersCompletedEventHandler
    
    '''<remarks/>
    Public Event AlertUserCompleted As AlertUserCompletedEventHandler
    
    '''<remarks/>
    Public Event AlertDeleteCompleted As AlertDeleteCompletedEventHandler
    
    '''<remarks/>
    Public Event DocRouteResponseCompleted As DocRouteResponseCompletedEventHandler
    
    '''<remarks/>
    Public Event DocRoutingCompleted As DocRoutingCompletedEventHandler
    
    '''<remarks/>
    Public Event GetUserInfoCompleted As GetUserInfoCompletedEventHandler
    
    '''<remarks/>
    Public Event SetAlertedFlagCompleted As SetAlertedFlagCompletedEventHandler
    
    '''<remarks/>
    Public Event SetAlertNotificationSentCompleted As SetAlertNotificationSentCompletedEventHandler
    
    '''<remarks/>
    Public Event GetPermitsCompleted As GetPermitsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetPermitsWithContextCompleted As GetPermitsWithContextCompletedEventHandler
    
    '''<remarks/>
    Public Event StartUploadCompleted As StartUploadCompletedEventHandler
    
    '''<remarks/>
    Public Event UploadChunkCompleted As UploadChunkCompletedEventHandler
    
    '''<remarks/>
    Public Event StoreUploadedDocMasterOfficeDataCompleted As StoreUploadedDocMasterOfficeDataCompletedEventHandler
    
    '''<remarks/>
    Public Event SaveDocMasterOfficeDataCompleted As SaveDocMasterOfficeDataCompletedEventHandler
    
    '''<remarks/>
    Public Event SaveDocTemplateDataCompleted As SaveDocTemplateDataCompletedEventHandler
    
    '''<remarks/>
    Public Event SearchCompleted As SearchCompletedEventHandler
    
    '''<remarks/>
    Public Event SearchForVendorInvoiceCompleted As SearchForVendorInvoiceCompletedEventHandler
    
    '''<remarks/>
    Public Event UpdateCatalogCompleted As UpdateCatalogCompletedEventHandler
    
    '''<remarks/>
    Public Event GetFileListByTypeCompleted As GetFileListByTypeCompletedEventHandler
    
    '''<remarks/>
    Public Event GetFileListByHashCompleted As GetFileListByHashCompletedEventHandler
    
    '''<remarks/>
    Public Event GetNextFileToRecognizeInfoCompleted As GetNextFileToRecognizeInfoCompletedEventHandler
    
    '''<remarks/>
    Public Event SaveFileRecognizeInfoCompleted As SaveFileRecognizeInfoCompletedEventHandler
    
    '''<remarks/>
    Public Event CloseProcessedDocumentsByTypeCompleted As CloseProcessedDocumentsByTypeCompletedEventHandler
    
    '''<remarks/>
    Public Event GetFileImageCompleted As GetFileImageCompletedEventHandler
    
    '''<remarks/>
    Public Event GetFileFromLocationCompleted As GetFileFromLocationCompletedEventHandler
    
    '''<remarks/>
    Public Event GetSpecificFileImageCompleted As GetSpecificFileImageCompletedEventHandler
    
    '''<remarks/>
    Public Event GetFileVersionHistoryCompleted As GetFileVersionHistoryCompletedEventHandler
    
    '''<remarks/>
    Public Event GetUserLoginCompleted As GetUserLoginCompletedEventHandler
    
    '''<remarks/>
    Public Event GetFileCatalogSettingsCompleted As GetFileCatalogSettingsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetConnectionDataCompleted As GetConnectionDataCompletedEventHandler
    
    '''<remarks/>
    Public Event GetPublicSitePathCompleted As GetPublicSitePathCompletedEventHandler
    
    '''<remarks/>
    Public Event ServerResourceFlushCompleted As ServerResourceFlushCompletedEventHandler
    
    '''<remarks/>
    Public Event GetContactAddressCompleted As GetContactAddressCompletedEventHandler
    
    '''<remarks/>
    Public Event GetProjectLocationZipCodesCompleted As GetProjectLocationZipCodesCompletedEventHandler
    
    '''<remarks/>
    Public Event StoreNewProjectCommentCompleted As StoreNewProjectCommentCompletedEventHandler
    
    '''<remarks/>
    Public Event SetProjectGEOCompleted As SetProjectGEOCompletedEventHandler
    
    '''<remarks/>
    Public Event StoreNewWeatherCompleted As StoreNewWeatherCompletedEventHandler
    
    '''<remarks/>
    Public Event GetAuditDataCompleted As GetAuditDataCompletedEventHandler
    
    '''<remarks/>
    Public Event GetUserMenuDataCompleted As GetUserMenuDataCompletedEventHandler
    
    '''<remarks/>
    Public Event CheckInFileImageDataCompleted As CheckInFileImageDataCompletedEventHandler
    
    '''<remarks/>
    Public Event VerifyCurrentFileHashCompleted As VerifyCurrentFileHashCompletedEventHandler
    
    '''<remarks/>
    Public Event StoreFileImageDataCompleted As StoreFileImageDataCompletedEventHandler
    
    '''<remarks/>
    Public Event StoreFileImageCompleted As StoreFileImageCompletedEventHandler
    
    '''<remarks/>
    Public Event GetExtendedDocumentDataCompleted As GetExtendedDocumentDataCompletedEventHandler
    
    '''<remarks/>
    Public Event DocumentExclusiveCompleted As DocumentExclusiveCompletedEventHandler
    
    '''<remarks/>
    Public Event MarkDocumentForSaveCompleted As MarkDocumentForSaveCompletedEventHandler
    
    '''<remarks/>
    Public Event GetProjectSummaryCompleted As GetProjectSummaryCompletedEventHandler
    
    '''<remarks/>
    Public Event GetDataSetCompleted As GetDataSetCompletedEventHandler
    
    '''<remarks/>
    Public Event GetProjectTeamCompleted As GetProjectTeamCompletedEventHandler
    
    '''<remarks/>
    Public Event GetProjectLocationCompleted As GetProjectLocationCompletedEventHandler
    
    '''<remarks/>
    Public Event GetCompetitiveBidResultsCompleted As GetCompetitiveBidResultsCompletedEventHandler
    
    '''<remarks/>
    Public Event SaveProjectTeamCompleted As SaveProjectTeamCompletedEventHandler
    
    '''<remarks/>
    Public Event GetPartConfigForFieldCompleted As GetPartConfigForFieldCompletedEventHandler
    
    '''<remarks/>
    Public Event FileVersionControlCompleted As FileVersionControlCompletedEventHandler
End Class
