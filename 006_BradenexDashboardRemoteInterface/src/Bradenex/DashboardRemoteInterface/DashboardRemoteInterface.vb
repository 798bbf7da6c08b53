' Declares four contracts with no code behind them. IDashboardRemoteInterface is the command set
' callers use, with members named for popping, opening and closing documents and for querying
' session, site and web-service state. ICatalogEditTool describes an edit tool that reports a file
' key and can be told to check its file in. ICatalogEditWatchInterface receives status updates,
' and each of its calls names the watch by an ICatalogEditTool reference. IDashboardSharedData
' exposes shared data and services, and several of its members mirror remote ones but key
' documents by Guid instead of String.
Imports Bradenex.DashboardRemoteInterface.WebDataPortal
Imports System.Data
Namespace Global.Bradenex.DashboardRemoteInterface

    Public Interface IDashboardRemoteInterface
        Sub ChainToPriorInstance(ByVal ActivationQuery As Uri)
        Sub DashboardWindowState(ByVal newState As String)

        ''' <summary>
        ''' PopAcquire and PopView take the same seven strings in the same order, and PopRoute adds
        ''' an eighth mode string, so any caller passing them positionally must keep that order.
        ''' </summary>
        Function PopAcquire(ByVal screenId As String, ByVal docno As String, ByVal DocBatchNo As String, ByVal project As String, vendor As String, customer As String, keywords As String) As Boolean
        Function PopView(ByVal screenId As String, ByVal docno As String, ByVal DocBatchNo As String, ByVal project As String, vendor As String, customer As String, keywords As String) As Boolean
        Function PopRoute(ByVal screenId As String, ByVal docno As String, ByVal DocBatchNo As String, ByVal project As String, vendor As String, customer As String, keywords As String, sMode As String) As Boolean
        Function PopNav(ByVal sURL As String, ByVal windowName As String, ByVal optFeatures As String) As Boolean

        Function OpenDocument(ByVal docMasterKey As String) As Boolean
        ''' <summary>
        ''' CloseDocument is overloaded by arity: four strings select this form and a single
        ''' master-key string selects the next one, so the two never collide.
        ''' </summary>
        Sub CloseDocument(ByVal screenId As String, ByVal docno As String, ByVal DocBatchNo As String, ByVal project As String)
        Sub CloseDocument(ByVal DocMasterKey As String)
        Sub RefreshDocumentAttachments(ByVal DocMasterKey As String)

        Function FindLeadCodecs() As String

        ''' <summary>
        ''' The parameter types match IDashboardSharedData.Lookup, even though the third parameter's
        ''' name differs, so one method can implement both through a single Implements clause.
        ''' </summary>
        Function Lookup(ByVal lookupName As String, ByVal resultName As String, ByVal sValue As String, ByVal dependsOn() As String) As String

        Function ActivateOpenResourceWatcher(ByVal fn As String) As Boolean

        ''' <summary>
        ''' forDS is passed ByRef, so an implementation may replace the caller's DataSet variable
        ''' with a different object rather than only filling the one passed in.
        ''' </summary>
        Function LocateResourceFile(ByRef forDS As DataSet, ByVal forTemplateType As String, ByVal withAttachmentSelector As String, ByVal withTitle As String, ByVal withLabel As String, ByVal withCaption As String, ByVal forMode As String) As String

        Function GetSitePath() As String

        Function GetDAL() As sfData
        Function GetVersion() As String
        Function GetSessionID() As String
        Function GetAffinityID() As String

        Function OfficeLinkData(ByVal valueName As String) As String
        Function OfficeLinkDataWait(ByVal maxWait As Integer) As Boolean

        Function OpenItemCount() As Integer

        Sub ShutdownDashboard(ByVal why As String)
        Sub RefreshCurrentDashboard()

        ''' <summary>
        ''' This takes a String key while IDashboardSharedData.IsDocumentOpen takes a Guid, so the
        ''' two cannot share one implementing method and text keys must be parsed to cross over.
        ''' </summary>
        Function IsDocumentOpen(ByVal docMasterKey As String) As Boolean

        Function WaitForDashboard() As Boolean
        ''' <summary>
        ''' Returns the same RemoteState type as the two web-service checks on IDashboardSharedData,
        ''' which also receive the data object ByRef.
        ''' </summary>
        Function VerifyWebService() As Bradenex.DashboardRemoteInterface.RemoteChannelLink.RemoteState

    End Interface

    Public Interface ICatalogEditTool
        Sub Show()
        Function GetFileKey() As Guid
        Function IsFileStillBeingEdited() As Boolean
        Sub TriggerFileCheckin()
    End Interface

    Public Interface ICatalogEditWatchInterface
        ''' <summary>
        ''' Every later watch call takes an ICatalogEditTool as its watchID, so the tool instance
        ''' itself identifies which watch an update or EndWatch refers to.
        ''' </summary>
        Sub InitializeWatch(ByVal toolForm As ICatalogEditTool)
        Sub EndWatch(ByVal watchID As ICatalogEditTool)

        Sub SetText(ByVal watchID As ICatalogEditTool, ByVal tabText As String, ByVal tipText As String)
        Sub SetFileName(ByVal watchID As ICatalogEditTool, ByVal fileName As String)
        Sub FileHasChanged(ByVal watchID As ICatalogEditTool)
        Sub CheckingIn(ByVal watchID As ICatalogEditTool)
        Sub UploadProgress(ByVal watchID As ICatalogEditTool, ByVal pct As Double)
    End Interface


    Public Interface IDashboardSharedData
        Property sfDal As sfData
        Function GetSitePath() As String
        Readonly Property LeadToolCodecPath() As String
        Function Lookup(ByVal lookupName As String, ByVal resultName As String, ByVal curentValue As String, ByVal dependsOn() As String) As String
        Sub RefreshDocumentAttachments(ByVal docMasterKey As String)

        Sub TraceMsg(ByVal theMsg As String)

        Function AssureSolomonLoggedIn() As Boolean
        Sub SetDynamcsSLPath(ByVal usingPath As String)
        Sub LinkToExe(ByVal progName As String, ByVal progParms As String)

        Function GetWatchedFolder() As String

        ReadOnly Property ConfigSupportLink() As Object

        Sub RecentlyUsed(ByVal resourceID As String, ByVal resourceKey As String)

        Sub SaveConfigData()

        Function PersistConfigurationData() As Boolean
        Function CurrentUserKey() As Guid

        Function RunClientScript(ByVal scriptName As String, ByVal arg() As Object) As Boolean

        Sub NavTo(ByVal targetURL As String, ByVal targetWindow As String, ByVal optionalFeatures As String)

        Sub UsedContainers(ByVal UsedContainerKey As String)

        Sub OpenDocument(ByVal docMasterKey As String)

        Function IsDocumentOpen(ByVal docKey As Guid) As Boolean

        Sub CloseDocument(ByVal DocMasterKey As Guid)

        Function GetWatchInterface() As ICatalogEditWatchInterface

        Sub LastNavigateEventTouch()

        ''' <summary>
        ''' wsDAL is ByRef in both checks, so a call may hand back a different sfData instance in
        ''' the caller's variable.
        ''' </summary>
        Function VerifyWebService(ByRef wsDAL As sfData) As Bradenex.DashboardRemoteInterface.RemoteChannelLink.RemoteState
        Function RejuvWebService(ByRef wsDAL As sfData) As Bradenex.DashboardRemoteInterface.RemoteChannelLink.RemoteState

    End Interface


End Namespace
