Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' This is a Flags enum sent through XmlSerializer in the namespace given here. A combined
''' value is written in XML as the member names separated by spaces, such as "Read Update", not
''' as a number. Renaming a member therefore changes what goes over the wire even if its numeric
''' value stays the same. The wsdl tool writes these declarations, so hand edits are lost when
''' the reference is regenerated.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Serializable, _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dataportal.example/pms/data"), _
 System.Flags()> _
Public Enum PermissionFlags As Integer

    ''' <summary>
    ''' None sits on bit 1 rather than 0, so it can be Or-ed with the other members like any
    ''' other flag. A test such as (value And None) &lt;&gt; 0 checks that bit alone. A stored
    ''' value of 0 carries no named flag, so it is not the same as None.
    ''' </summary>
    None = 1

    ''' <summary>
    ''' From None up to Blanket each value doubles, so every combination is distinct. For
    ''' example, Read Or Update = 10, and Read Or Insert Or Update Or Delete = 30. All six
    ''' members together give 63.
    ''' </summary>
    Read = 2

    ''' <summary>
    ''' Insert is bit 2, value 4. Insert Or Delete gives 20, which XmlSerializer writes as "Insert
    ''' Delete". To test for Insert, compare (value And Insert) with Insert or with zero, because
    ''' the masked result can only be 4 or 0.
    ''' </summary>
    Insert = 4

    ''' <summary>
    ''' Update is bit 3, value 8. Clearing one flag while keeping the rest uses And Not: 30 And Not
    ''' Update gives 22, which leaves Read, Insert and Delete set and Update clear.
    ''' </summary>
    Update = 8

    ''' <summary>
    ''' Delete is bit 4, value 16. Because each member owns a single bit, Or-ing in a flag that is
    ''' already set leaves the value unchanged: 18, which is Read Or Delete, stays 18 after Or
    ''' Delete.
    ''' </summary>
    Delete = 16

    ''' <summary>
    ''' Blanket is the highest bit and stands alone. Holding it does not set Read, Insert,
    ''' Update or Delete in the stored value, so test each bit with And rather than reading
    ''' Blanket as a superset.
    ''' </summary>
    Blanket = 32
End Enum

''' <summary>
''' Each delegate is the handler signature for the completion event of the matching asynchronous
''' service call. Under the event-based async pattern, the event is raised on the
''' synchronization context captured when the call started. A call begun on the Windows Forms UI
''' thread therefore reports back on that thread, and the handler may touch controls directly; a
''' call begun on a worker thread has no such guarantee. A failed or cancelled call still raises
''' the event, so check e.Error and e.Cancelled before using anything else on e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub FileAccessControlCompletedEventHandler(ByVal sender As Object, ByVal e As FileAccessControlCompletedEventArgs)

''' <summary>
''' The sender parameter is typed Object, so a handler that needs anything from the object that
''' raised FileVersionControl's event must cast sender first; e is the only strongly typed input.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub FileVersionControlCompletedEventHandler(ByVal sender As Object, ByVal e As FileVersionControlCompletedEventArgs)

''' <summary>
''' Attaching the same method to this event twice adds two entries, and the method then runs twice
''' on each completion, so AddHandler calls made more than once, for example each time a form is
''' shown, need a guard.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub DocumentExclusiveCompletedEventHandler(ByVal sender As Object, ByVal e As DocumentExclusiveCompletedEventArgs)

''' <summary>
''' Handlers on one event run one after another in the order they were attached, and all of them
''' receive the same e object, so a change one handler makes to e's members is seen by those after
''' it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub ResolveDocumentItemAccessCompletedEventHandler(ByVal sender As Object, ByVal e As ResolveDocumentItemAccessCompletedEventArgs)

''' <summary>
''' An exception thrown inside a handler stops any handlers attached after it. It surfaces on the
''' thread that runs the handler, not in the code that started the LicenseType call, because that
''' code has already returned.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub LicenseTypeCompletedEventHandler(ByVal sender As Object, ByVal e As LicenseTypeCompletedEventArgs)

''' <summary>
''' Visual Basic's relaxed delegate conversion lets a handler drop both parameters, but such a
''' handler cannot read e and so cannot tell a successful ErrorInfo call from a failed one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub ErrorInfoCompletedEventHandler(ByVal sender As Object, ByVal e As ErrorInfoCompletedEventArgs)

''' <summary>
''' The same rule applies here. Calls that need the outcome of authentication should be started
''' from this handler, because the Authenticate call returns before the server has replied.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub AuthenticateCompletedEventHandler(ByVal sender As Object, ByVal e As AuthenticateCompletedEventArgs)

''' <summary>
''' RemoveHandler detaches only a delegate equal to one already attached. AddressOf on the same
''' method and instance gives an equal delegate, but an inline lambda written out a second time does
''' not, so the original handler stays attached.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub HelloCompletedEventHandler(ByVal sender As Object, ByVal e As HelloCompletedEventArgs)

''' <summary>
''' While a handler is attached, the object raising the event holds a reference to the handler's
''' target. That keeps the target reachable for as long as the raiser is, whereas a Shared handler
''' has no target to hold.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub VersionCompletedEventHandler(ByVal sender As Object, ByVal e As VersionCompletedEventArgs)

''' <summary>
''' This delegate is declared at namespace level rather than inside a class, so other code names
''' JoinASPNETCompletedEventHandler directly, with a namespace qualifier only where one is needed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub JoinASPNETCompletedEventHandler(ByVal sender As Object, ByVal e As JoinASPNETCompletedEventArgs)

''' <summary>
''' Starting an asynchronous call returns before the server answers. Work that needs this call's
''' outcome belongs in its completion handler, not on the line after the call is started.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub StartUploadCompletedEventHandler(ByVal sender As Object, ByVal e As StartUploadCompletedEventArgs)

''' <summary>
''' Each UploadChunk call raises its own completion event. When several are in flight at once,
''' their handlers may run in any order, and nothing in these signatures puts them back in
''' sequence.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub UploadChunkCompletedEventHandler(ByVal sender As Object, ByVal e As UploadChunkCompletedEventArgs)

''' <summary>
''' A method whose two parameters are both typed Object can be attached to this event, or to any
''' other here, through relaxed delegate conversion, because every args type widens to Object. Such
''' a method must test e's type before reading it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub StoreNewWeatherCompletedEventHandler(ByVal sender As Object, ByVal e As StoreNewWeatherCompletedEventArgs)

''' <summary>
''' Under Option Strict On, relaxed delegate conversion still allows parameter types to widen but
''' not to narrow. A handler whose e is declared as a type more specific than
''' StoreNewProjectCommentCompletedEventArgs is therefore rejected for this event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub StoreNewProjectCommentCompletedEventHandler(ByVal sender As Object, ByVal e As StoreNewProjectCommentCompletedEventArgs)

''' <summary>
''' A lambda attached as Sub(s, e) takes its parameter types from this delegate, so inside it e is
''' typed as GetLookupResultCompletedEventArgs without any declaration.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetLookupResultCompletedEventHandler(ByVal sender As Object, ByVal e As GetLookupResultCompletedEventArgs)

''' <summary>
''' If a form that attached this handler is closed before UpdateCatalog completes, the handler still
''' runs while it is attached. Check the form's IsDisposed before touching controls, or detach the
''' handler when the form closes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub UpdateCatalogCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateCatalogCompletedEventArgs)

''' <summary>
''' Long work inside a handler holds up the thread running it. For a call started on the UI thread
''' that thread is the UI thread, so the window stops responding until the handler returns.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub IsImageInCatalogCompletedEventHandler(ByVal sender As Object, ByVal e As IsImageInCatalogCompletedEventArgs)

''' <summary>
''' Each delegate is a Sub, so a handler returns nothing to the code that raised the event. Any
''' outcome it computes has to be stored in shared state or passed on by another call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub StoreFileImageCompletedEventHandler(ByVal sender As Object, ByVal e As StoreFileImageCompletedEventArgs)

''' <summary>
''' GetFileImage and GetSpecificFileImage have separate delegates and separate args types.
''' Subscribing to one never delivers the other's completions, so code that starts both needs a
''' handler on each.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetFileImageCompletedEventHandler(ByVal sender As Object, ByVal e As GetFileImageCompletedEventArgs)

''' <summary>
''' CheckInFileImageData and StoreFileImageData also complete through distinct events. A handler
''' written for one reads its own args type and is not called when the other finishes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub CheckInFileImageDataCompletedEventHandler(ByVal sender As Object, ByVal e As CheckInFileImageDataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub StoreFileImageDataCompletedEventHandler(ByVal sender As Object, ByVal e As StoreFileImageDataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetSpecificFileImageCompletedEventHandler(ByVal sender As Object, ByVal e As GetSpecificFileImageCompletedEventArgs)

''' <summary>
''' GetFileListByHash and VerifyCurrentFileHash each raise their own event. When one handler starts
''' the other call, the second result arrives in a later, separate handler run, not inside the
''' first.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetFileListByHashCompletedEventHandler(ByVal sender As Object, ByVal e As GetFileListByHashCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub VerifyCurrentFileHashCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyCurrentFileHashCompletedEventArgs)

''' <summary>
''' Renaming or removing this delegate type breaks any code that declares variables or fields of
''' type GetFileFromLocationCompletedEventHandler. Methods attached by AddressOf keep compiling as
''' long as their parameters still fit.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetFileFromLocationCompletedEventHandler(ByVal sender As Object, ByVal e As GetFileFromLocationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetFileCatalogSettingsCompletedEventHandler(ByVal sender As Object, ByVal e As GetFileCatalogSettingsCompletedEventArgs)

''' <summary>
''' Handlers for GetFileVersionHistory and GetFileListByType cannot share one typed e parameter. A
''' shared method has to declare e as a common base type, such as Object, and then test it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetFileVersionHistoryCompletedEventHandler(ByVal sender As Object, ByVal e As GetFileVersionHistoryCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetFileListByTypeCompletedEventHandler(ByVal sender As Object, ByVal e As GetFileListByTypeCompletedEventArgs)

''' <summary>
''' CatalogApproveFileVersion and CatalogFileVersionApproval are two distinct events with distinct
''' args types, and attaching to one does not cover completions of the other, whatever their names
''' suggest.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub CatalogApproveFileVersionCompletedEventHandler(ByVal sender As Object, ByVal e As CatalogApproveFileVersionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub CatalogFileVersionApprovalCompletedEventHandler(ByVal sender As Object, ByVal e As CatalogFileVersionApprovalCompletedEventArgs)

''' <summary>
''' GeneratedCodeAttribute marks this delegate as tool output. Code analysis tools can use it to
''' treat the declaration as generated and to skip or quiet their findings on it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub CatalogFolderKeyCompletedEventHandler(ByVal sender As Object, ByVal e As CatalogFolderKeyCompletedEventArgs)

''' <summary>
''' A handler for GetNextFileToRecognizeInfo that starts SaveFileRecognizeInfo gets that second
''' outcome only in SaveFileRecognizeInfo's own handler, never as a value inside the first handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetNextFileToRecognizeInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetNextFileToRecognizeInfoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub SaveFileRecognizeInfoCompletedEventHandler(ByVal sender As Object, ByVal e As SaveFileRecognizeInfoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub CreateOrUpdateDocumentCompletedEventHandler(ByVal sender As Object, ByVal e As CreateOrUpdateDocumentCompletedEventArgs)

''' <summary>
''' FindDocMasterKey and IsFileAttachedToDoc raise separate events. The type of e tells which kind
''' of call finished, but not which of several outstanding calls of the same kind it was.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub FindDocMasterKeyCompletedEventHandler(ByVal sender As Object, ByVal e As FindDocMasterKeyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub IsFileAttachedToDocCompletedEventHandler(ByVal sender As Object, ByVal e As IsFileAttachedToDocCompletedEventArgs)

''' <summary>
''' GetDoc and GetDocByKey complete through different delegates. A form using both needs one handler
''' for each, or one method whose e parameter is widened to a common type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetDocCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetExtendedDocumentDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetExtendedDocumentDataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetSOVCommitmentMapCompletedEventHandler(ByVal sender As Object, ByVal e As GetSOVCommitmentMapCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub SaveSOVCommitmentMapCompletedEventHandler(ByVal sender As Object, ByVal e As SaveSOVCommitmentMapCompletedEventArgs)

''' <summary>
''' The type of e is the only part of this signature that ties the handler to GetPartConfigForField.
''' The sender type and the Sub form are the same as for every other handler in this group.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetPartConfigForFieldCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartConfigForFieldCompletedEventArgs)

''' <summary>
''' NewDocMaster and NewDocMasterForProject have separate delegates, so a handler attached to one is
''' not called when the other completes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub NewDocMasterCompletedEventHandler(ByVal sender As Object, ByVal e As NewDocMasterCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub SaveDocMasterCompletedEventHandler(ByVal sender As Object, ByVal e As SaveDocMasterCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetDocByKeyCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocByKeyCompletedEventArgs)

''' <summary>
''' DocRouting and DocRouteResponse raise separate events. Code that starts one from the other's
''' handler chains two round trips, and each has its own completion to check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub DocRoutingCompletedEventHandler(ByVal sender As Object, ByVal e As DocRoutingCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub DocRouteResponseCompletedEventHandler(ByVal sender As Object, ByVal e As DocRouteResponseCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetDocForRouteNotificationsCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocForRouteNotificationsCompletedEventArgs)

''' <summary>
''' Search and SearchForVendorInvoice have their own delegates and args types, so a handler written
''' for Search's e cannot read the other call's completion through the same typed parameter.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub SearchCompletedEventHandler(ByVal sender As Object, ByVal e As SearchCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub SearchForVendorInvoiceCompletedEventHandler(ByVal sender As Object, ByVal e As SearchForVendorInvoiceCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub ResolveQueryCompletedEventHandler(ByVal sender As Object, ByVal e As ResolveQueryCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub SaveCSIListCompletedEventHandler(ByVal sender As Object, ByVal e As SaveCSIListCompletedEventArgs)

''' <summary>
''' GetDocReport and GetDocReportOutput complete separately. When the second call is started from
''' the first's handler, its outcome appears only in its own handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetDocReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetDocReportOutputCompletedEventHandler(ByVal sender As Object, ByVal e As GetDocReportOutputCompletedEventArgs)

''' <summary>
''' SaveDocMasterOfficeData, SaveDocTemplateData and StoreUploadedDocMasterOfficeData each complete
''' through their own delegate, so a save flow that uses more than one of them needs a handler
''' attached for each.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub SaveDocMasterOfficeDataCompletedEventHandler(ByVal sender As Object, ByVal e As SaveDocMasterOfficeDataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub SaveDocTemplateDataCompletedEventHandler(ByVal sender As Object, ByVal e As SaveDocTemplateDataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub StoreUploadedDocMasterOfficeDataCompletedEventHandler(ByVal sender As Object, ByVal e As StoreUploadedDocMasterOfficeDataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub NewDocMasterForProjectCompletedEventHandler(ByVal sender As Object, ByVal e As NewDocMasterForProjectCompletedEventArgs)

''' <summary>
''' CreateContactFromEmail, SaveContactDetail and FindOrCreateContact raise separate events, and a
''' handler on one receives nothing when the others finish.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub CreateContactFromEmailCompletedEventHandler(ByVal sender As Object, ByVal e As CreateContactFromEmailCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub SaveContactDetailCompletedEventHandler(ByVal sender As Object, ByVal e As SaveContactDetailCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub FindOrCreateContactCompletedEventHandler(ByVal sender As Object, ByVal e As FindOrCreateContactCompletedEventArgs)

''' <summary>
''' A handler attached to this event with AddHandler stays attached until RemoveHandler is called
''' with an equal delegate. It is not detached just because one SetProjectGEO call has completed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub SetProjectGEOCompletedEventHandler(ByVal sender As Object, ByVal e As SetProjectGEOCompletedEventArgs)

''' <summary>
''' IntegratedAccountingCompany, IntegratedProject and IntegratedAccounting use three different args
''' types, so their similar names do not make their handlers interchangeable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub IntegratedAccountingCompanyCompletedEventHandler(ByVal sender As Object, ByVal e As IntegratedAccountingCompanyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub IntegratedProjectCompletedEventHandler(ByVal sender As Object, ByVal e As IntegratedProjectCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub IntegratedAccountingCompletedEventHandler(ByVal sender As Object, ByVal e As IntegratedAccountingCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetConnectionDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetConnectionDataCompletedEventArgs)

''' <summary>
''' GetSOVPeriodWorkAmounts, StoreUpdatedForcastData and StoreUpdatedPeriodDistribution each have
''' their own completion type, so a handler for one is never called for the others.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetSOVPeriodWorkAmountsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSOVPeriodWorkAmountsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub StoreUpdatedForcastDataCompletedEventHandler(ByVal sender As Object, ByVal e As StoreUpdatedForcastDataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub StoreUpdatedPeriodDistributionCompletedEventHandler(ByVal sender As Object, ByVal e As StoreUpdatedPeriodDistributionCompletedEventArgs)

''' <summary>
''' GetBudgetChangesSinceThisSnapshot's handler may run after calls started later have already
''' completed, because each completion is raised when its own reply arrives.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetBudgetChangesSinceThisSnapshotCompletedEventHandler(ByVal sender As Object, ByVal e As GetBudgetChangesSinceThisSnapshotCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetProjectSummaryCompletedEventHandler(ByVal sender As Object, ByVal e As GetProjectSummaryCompletedEventArgs)

''' <summary>
''' GetBPDDataForDoc, GetFBDataForProjectViaDoc and GetFBDataForDoc are three distinct events with
''' three args types, so a handler must be attached to each one the code starts.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetBPDDataForDocCompletedEventHandler(ByVal sender As Object, ByVal e As GetBPDDataForDocCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetFBDataForProjectViaDocCompletedEventHandler(ByVal sender As Object, ByVal e As GetFBDataForProjectViaDocCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetFBDataForDocCompletedEventHandler(ByVal sender As Object, ByVal e As GetFBDataForDocCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetCompetitiveBidResultsCompletedEventHandler(ByVal sender As Object, ByVal e As GetCompetitiveBidResultsCompletedEventArgs)

''' <summary>
''' CheckTask's handler, like every one here, receives e ByVal. Assigning a new object to e inside
''' the handler changes nothing for the handlers after it, though changing e's members does.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub CheckTaskCompletedEventHandler(ByVal sender As Object, ByVal e As CheckTaskCompletedEventArgs)

''' <summary>
''' CopyDocument and CopyDocumentWithFilters have separate delegates, so a handler for the plain
''' copy is not called when the filtered copy finishes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub CopyDocumentCompletedEventHandler(ByVal sender As Object, ByVal e As CopyDocumentCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub CopyDocumentWithFiltersCompletedEventHandler(ByVal sender As Object, ByVal e As CopyDocumentWithFiltersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub MarkDocumentForSaveCompletedEventHandler(ByVal sender As Object, ByVal e As MarkDocumentForSaveCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub CloseProcessedDocumentsByTypeCompletedEventHandler(ByVal sender As Object, ByVal e As CloseProcessedDocumentsByTypeCompletedEventArgs)

''' <summary>
''' SetAlertNotificationSent and SetAlertedFlag are separate events with separate args types, and
''' completion of one says nothing about the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub SetAlertNotificationSentCompletedEventHandler(ByVal sender As Object, ByVal e As SetAlertNotificationSentCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub SetAlertedFlagCompletedEventHandler(ByVal sender As Object, ByVal e As SetAlertedFlagCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetAuditDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetAuditDataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub UTCOffsetCompletedEventHandler(ByVal sender As Object, ByVal e As UTCOffsetCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub DescribeValueFreshCompletedEventHandler(ByVal sender As Object, ByVal e As DescribeValueFreshCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub DescribeValueViaSoapCompletedEventHandler(ByVal sender As Object, ByVal e As DescribeValueViaSoapCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub LastSqlResultCompletedEventHandler(ByVal sender As Object, ByVal e As LastSqlResultCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub LogEventCompletedEventHandler(ByVal sender As Object, ByVal e As LogEventCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub ScreenDocTypeKeyCompletedEventHandler(ByVal sender As Object, ByVal e As ScreenDocTypeKeyCompletedEventArgs)

''' <summary>
''' GetUserInfo, GetUserLogin and GetUserMenuData raise three separate events. A handler attached
''' after a completion has already been raised never sees that completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetUserInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserInfoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetUserLoginCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserLoginCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetUserMenuDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserMenuDataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub SaveDocAndReleaseCompletedEventHandler(ByVal sender As Object, ByVal e As SaveDocAndReleaseCompletedEventArgs)

''' <summary>
''' CRTSaveDoc and CRTSaveDocResult complete through different delegates and args types, so a
''' handler on CRTSaveDoc is not called for CRTSaveDocResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub CRTSaveDocCompletedEventHandler(ByVal sender As Object, ByVal e As CRTSaveDocCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub CRTSaveDocResultCompletedEventHandler(ByVal sender As Object, ByVal e As CRTSaveDocResultCompletedEventArgs)

''' <summary>
''' GetCodeAndConfigTables and GetCodeTables have separate events, and a handler attached to one
''' receives nothing from the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetCodeAndConfigTablesCompletedEventHandler(ByVal sender As Object, ByVal e As GetCodeAndConfigTablesCompletedEventArgs)

''' <summary>
''' This call returns no value, so the event carries plain AsyncCompletedEventArgs. A successful
''' completion is an event with e.Error unset and e.Cancelled false.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub CloseWebServiceSessionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' GetPermitsWithContext and GetPermits have separate delegates and args types. Code that uses both
''' needs a handler on each, or one method with e widened to a common type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetPermitsWithContextCompletedEventHandler(ByVal sender As Object, ByVal e As GetPermitsWithContextCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetPermitsCompletedEventHandler(ByVal sender As Object, ByVal e As GetPermitsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetCodeTablesCompletedEventHandler(ByVal sender As Object, ByVal e As GetCodeTablesCompletedEventArgs)

''' <summary>
''' GetDataSet and ReleaseDataSet complete through separate events. If ReleaseDataSet is started
''' from GetDataSet's handler, its outcome arrives only in ReleaseDataSet's own handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetDataSetCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub ReleaseDataSetCompletedEventHandler(ByVal sender As Object, ByVal e As ReleaseDataSetCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetCodeSetFilterCompletedEventHandler(ByVal sender As Object, ByVal e As GetCodeSetFilterCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetPublicSitePathCompletedEventHandler(ByVal sender As Object, ByVal e As GetPublicSitePathCompletedEventArgs)

''' <summary>
''' This also uses plain AsyncCompletedEventArgs, so its signature is identical to the
''' CloseWebServiceSession handler. One method can be attached to both events.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub ScreenSizeCapabilityCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetUnbilledProjectCOListCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnbilledProjectCOListCompletedEventArgs)

''' <summary>
''' GetProjectTeam and SaveProjectTeam are separate events, so a save started from the get handler
''' reports its result only through SaveProjectTeam's handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetProjectTeamCompletedEventHandler(ByVal sender As Object, ByVal e As GetProjectTeamCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub SaveProjectTeamCompletedEventHandler(ByVal sender As Object, ByVal e As SaveProjectTeamCompletedEventArgs)

''' <summary>
''' GetProjectLocation and GetProjectLocationZipCodes have their own delegates, so a handler on one
''' is not called when the other completes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetProjectLocationCompletedEventHandler(ByVal sender As Object, ByVal e As GetProjectLocationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetProjectLocationZipCodesCompletedEventHandler(ByVal sender As Object, ByVal e As GetProjectLocationZipCodesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub GetContactAddressCompletedEventHandler(ByVal sender As Object, ByVal e As GetContactAddressCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub ServerResourceFlushCompletedEventHandler(ByVal sender As Object, ByVal e As ServerResourceFlushCompletedEventArgs)

''' <summary>
''' RuleResult, RuleResultLong and RuleResultBoolean each take their own args type. A handler
''' written for one does not match the others' signatures, so each must be wired separately.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub RuleResultCompletedEventHandler(ByVal sender As Object, ByVal e As RuleResultCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub RuleResultLongCompletedEventHandler(ByVal sender As Object, ByVal e As RuleResultLongCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub RuleResultBooleanCompletedEventHandler(ByVal sender As Object, ByVal e As RuleResultBooleanCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub VerifyWSSCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyWSSCompletedEventArgs)

''' <summary>
''' ContainerName, ContainerNesting and ContainersUnder each have their own delegate and args type.
''' A single method serving all three needs e widened, for example to Object, and must check e's
''' type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub ContainerNameCompletedEventHandler(ByVal sender As Object, ByVal e As ContainerNameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub ContainerNestingCompletedEventHandler(ByVal sender As Object, ByVal e As ContainerNestingCompletedEventArgs)

''' <summary>
''' Delegate types compiled for .NET Framework also get BeginInvoke and EndInvoke methods. These run
''' the delegate itself asynchronously and have nothing to do with starting the ContainersUnder
''' service call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")> _
Public Delegate Sub ContainersUnderCompletedEventHandler(ByVal sender As Object, ByVal e As ContainersUnderCompletedEventArgs)
