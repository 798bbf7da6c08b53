' Client-side proxy methods that call operations of a SOAP web service over HTTP, using
' document/literal wrapped messages. Each operation is offered in three forms: a blocking call, a
' Begin/End pair built on IAsyncResult, and an event-based XxxAsync call that reports back through
' an XxxCompleted event. Every form funnels into the base class's Invoke, BeginInvoke or
' InvokeAsync, passing the operation name and an object array of arguments. The reply comes back
' as an object array: index 0 holds the return value, and index 1 holds any ByRef value the server
' sends back. The SessionHeaderValue member is attached to each attributed operation as a SOAP
' header.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization



Partial Public Class sfData
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/FileAccessControl", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FileAccessControl(ByVal fileKey As System.Guid, ByVal newStatus As String, ByVal expires As Date) As Boolean
        ' The name string must match the attributed method exactly, because the base class looks
        ' up that method's SOAP metadata (action, namespaces, header) by this name. The array
        ' elements must follow the parameter order. A SOAP fault from the server is thrown here as
        ' a SoapException.
        Dim results() As Object = Me.Invoke("FileAccessControl", New Object() {fileKey, newStatus, expires})
        ' The reply array holds the return value at index 0, which is unboxed to Boolean for the
        ' caller.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginFileAccessControl(ByVal fileKey As System.Guid, ByVal newStatus As String, ByVal expires As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same request without blocking. The IAsyncResult returned must later be passed
        ' to EndFileAccessControl to collect the result or any fault. The callback and asyncState
        ' are handed through unchanged.
        Return Me.BeginInvoke("FileAccessControl", New Object() {fileKey, newStatus, expires}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndFileAccessControl(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' If the reply has not arrived yet, EndInvoke blocks until it does, and it rethrows any
        ' fault raised during the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub FileAccessControlAsync(ByVal fileKey As System.Guid, ByVal newStatus As String, ByVal expires As Date)
        ' A Nothing userState gives no token to tell overlapping calls apart in the completed
        ' event or to pass to CancelAsync.
        Me.FileAccessControlAsync(fileKey, newStatus, expires, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FileAccessControlAsync(ByVal fileKey As System.Guid, ByVal newStatus As String, ByVal expires As Date, ByVal userState As Object)
        ' The completion delegate is created on first use and cached in the field, so later calls
        ' reuse the same callback instead of building a new one.
        If (Me.FileAccessControlOperationCompleted Is Nothing) Then
            Me.FileAccessControlOperationCompleted = AddressOf Me.OnFileAccessControlOperationCompleted
        End If
        ' InvokeAsync records the caller's synchronization context and posts the completion
        ' callback back to it. For example, a call made on a UI thread has its event raised on
        ' that thread.
        Me.InvokeAsync("FileAccessControl", New Object() {fileKey, newStatus, expires}, Me.FileAccessControlOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the protocol's completion notice and turns it into the typed
    ''' FileAccessControlCompleted event.
    ''' </summary>
    Private Sub OnFileAccessControlOperationCompleted(ByVal arg As Object)
        ' FileAccessControlCompletedEvent is the delegate Visual Basic keeps behind the event. It
        ' is Nothing when no handler is attached, and in that case the reply, including any error,
        ' is dropped silently.
        If (Not (Me.FileAccessControlCompletedEvent) Is Nothing) Then
            ' The protocol hands over an InvokeCompletedEventArgs as a plain Object, so it is cast
            ' before its parts are read.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Errors and cancellation travel inside the event arguments instead of being thrown,
            ' so a handler must check Error and Cancelled before using the result.
            RaiseEvent FileAccessControlCompleted(Me, New FileAccessControlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/ReleaseDataSet", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ReleaseDataSet(ByVal storageKeys() As String) As Boolean
        ' The whole String array is wrapped as a single element of the argument array. For
        ' example, keys {"a","b"} give an Object array of length 1, which matches the operation's
        ' single parameter.
        Dim results() As Object = Me.Invoke("ReleaseDataSet", New Object() {storageKeys})
        ' The Boolean at index 0 is the server's answer for the release request.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginReleaseDataSet(ByVal storageKeys() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same one-element wrapping of storageKeys as the blocking call. The call must be
        ' completed with EndReleaseDataSet on the returned IAsyncResult.
        Return Me.BeginInvoke("ReleaseDataSet", New Object() {storageKeys}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndReleaseDataSet(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Blocks until the release reply is in and surfaces any server fault as an exception.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ReleaseDataSetAsync(ByVal storageKeys() As String)
        ' Forwards with no userState, leaving the caller no token for telling results apart or
        ' cancelling.
        Me.ReleaseDataSetAsync(storageKeys, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ReleaseDataSetAsync(ByVal storageKeys() As String, ByVal userState As Object)
        ' Builds the completion delegate only once per proxy instance.
        If (Me.ReleaseDataSetOperationCompleted Is Nothing) Then
            Me.ReleaseDataSetOperationCompleted = AddressOf Me.OnReleaseDataSetOperationCompleted
        End If
        ' Returns at once. The outcome arrives later through ReleaseDataSetCompleted.
        Me.InvokeAsync("ReleaseDataSet", New Object() {storageKeys}, Me.ReleaseDataSetOperationCompleted, userState)
    End Sub
    
    Private Sub OnReleaseDataSetOperationCompleted(ByVal arg As Object)
        ' The event is raised only when at least one handler is subscribed.
        If (Not (Me.ReleaseDataSetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments wrap the raw Results array, together with the error, cancel flag
            ' and userState taken from the protocol's arguments.
            RaiseEvent ReleaseDataSetCompleted(Me, New ReleaseDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/StoreUpdatedForcastData", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function StoreUpdatedForcastData(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal theFileData() As Byte, ByVal binMethod As String, ByRef returnDS As PMData) As Boolean
        ' returnDS is sent to the server as an argument and is also an output. The byte array goes
        ' out as base64 text, as the XmlElementAttribute on the parameter specifies.
        Dim results() As Object = Me.Invoke("StoreUpdatedForcastData", New Object() {theFileData, binMethod, returnDS})
        ' The server's updated data set comes back at index 1 and overwrites the caller's
        ' variable. For example, a reply of {True, ds} sets returnDS to ds.
        returnDS = CType(results(1),PMData)
        ' The Boolean status at index 0 is returned after returnDS has been assigned.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginStoreUpdatedForcastData(ByVal theFileData() As Byte, ByVal binMethod As String, ByVal returnDS As PMData, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' returnDS is taken ByVal here, so it is only sent. The updated data set is available only
        ' through the ByRef parameter of EndStoreUpdatedForcastData.
        Return Me.BeginInvoke("StoreUpdatedForcastData", New Object() {theFileData, binMethod, returnDS}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndStoreUpdatedForcastData(ByVal asyncResult As System.IAsyncResult, ByRef returnDS As PMData) As Boolean
        ' The reply array has the same layout as in the blocking call: index 0 is the status and
        ' index 1 is the returned data set.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Copies the server's data set into the caller's ByRef variable before the status is
        ' returned.
        returnDS = CType(results(1),PMData)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub StoreUpdatedForcastDataAsync(ByVal theFileData() As Byte, ByVal binMethod As String, ByVal returnDS As PMData)
        ' Delegates with no userState token.
        Me.StoreUpdatedForcastDataAsync(theFileData, binMethod, returnDS, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub StoreUpdatedForcastDataAsync(ByVal theFileData() As Byte, ByVal binMethod As String, ByVal returnDS As PMData, ByVal userState As Object)
        ' Creates the cached completion delegate on the first asynchronous store.
        If (Me.StoreUpdatedForcastDataOperationCompleted Is Nothing) Then
            Me.StoreUpdatedForcastDataOperationCompleted = AddressOf Me.OnStoreUpdatedForcastDataOperationCompleted
        End If
        ' The caller's returnDS is only sent. The replacement data set reaches the caller through
        ' the completed event's arguments.
        Me.InvokeAsync("StoreUpdatedForcastData", New Object() {theFileData, binMethod, returnDS}, Me.StoreUpdatedForcastDataOperationCompleted, userState)
    End Sub
    
    Private Sub OnStoreUpdatedForcastDataOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the returned status and data set are both discarded.
        If (Not (Me.StoreUpdatedForcastDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The full Results array is passed on, so the event arguments can expose both index 0
            ' and index 1.
            RaiseEvent StoreUpdatedForcastDataCompleted(Me, New StoreUpdatedForcastDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/StoreUpdatedPeriodDistribution", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function StoreUpdatedPeriodDistribution(ByVal dataID As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal updatedData() As Byte, ByVal binMethod As String, ByRef returnDS As PMData) As Boolean
        ' The four arguments must stay in this order (dataID, updatedData, binMethod, returnDS) to
        ' line up with the operation's parameters. updatedData is sent as base64.
        Dim results() As Object = Me.Invoke("StoreUpdatedPeriodDistribution", New Object() {dataID, updatedData, binMethod, returnDS})
        ' As with the forecast store, index 1 holds the data set the server returns, and it
        ' replaces the caller's returnDS.
        returnDS = CType(results(1),PMData)
        ' The status at index 0 is the function result.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginStoreUpdatedPeriodDistribution(ByVal dataID As String, ByVal updatedData() As Byte, ByVal binMethod As String, ByVal returnDS As PMData, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form. returnDS is only sent, and the updated copy is recovered through
        ' EndStoreUpdatedPeriodDistribution.
        Return Me.BeginInvoke("StoreUpdatedPeriodDistribution", New Object() {dataID, updatedData, binMethod, returnDS}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndStoreUpdatedPeriodDistribution(ByVal asyncResult As System.IAsyncResult, ByRef returnDS As PMData) As Boolean
        ' Waits for the reply if needed and throws a server fault as an exception.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Assigns the returned data set to the ByRef parameter.
        returnDS = CType(results(1),PMData)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub StoreUpdatedPeriodDistributionAsync(ByVal dataID As String, ByVal updatedData() As Byte, ByVal binMethod As String, ByVal returnDS As PMData)
        ' Forwards with a Nothing userState.
        Me.StoreUpdatedPeriodDistributionAsync(dataID, updatedData, binMethod, returnDS, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub StoreUpdatedPeriodDistributionAsync(ByVal dataID As String, ByVal updatedData() As Byte, ByVal binMethod As String, ByVal returnDS As PMData, ByVal userState As Object)
        ' The completion delegate is built once per instance and reused.
        If (Me.StoreUpdatedPeriodDistributionOperationCompleted Is Nothing) Then
            Me.StoreUpdatedPeriodDistributionOperationCompleted = AddressOf Me.OnStoreUpdatedPeriodDistributionOperationCompleted
        End If
        ' Sends the same four-element argument array as the blocking form and returns immediately.
        Me.InvokeAsync("StoreUpdatedPeriodDistribution", New Object() {dataID, updatedData, binMethod, returnDS}, Me.StoreUpdatedPeriodDistributionOperationCompleted, userState)
    End Sub
    
    Private Sub OnStoreUpdatedPeriodDistributionOperationCompleted(ByVal arg As Object)
        ' The event is skipped when nothing is subscribed.
        If (Not (Me.StoreUpdatedPeriodDistributionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the raw results together with the error, cancellation and state details in the
            ' typed event arguments.
            RaiseEvent StoreUpdatedPeriodDistributionCompleted(Me, New StoreUpdatedPeriodDistributionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetBPDDataForDoc", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBPDDataForDoc(ByVal DataSetKey As String) As PMData
        ' DataSetKey is the only argument, and the reply's index 0 is a PMData.
        Dim results() As Object = Me.Invoke("GetBPDDataForDoc", New Object() {DataSetKey})
        ' The result is cast straight to PMData, so whatever the server returns there becomes the
        ' function result.
        Return CType(results(0),PMData)
    End Function
    
    '''<remarks/>
    Public Function BeginGetBPDDataForDoc(ByVal DataSetKey As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The request must be completed with EndGetBPDDataForDoc on the returned handle.
        Return Me.BeginInvoke("GetBPDDataForDoc", New Object() {DataSetKey}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetBPDDataForDoc(ByVal asyncResult As System.IAsyncResult) As PMData
        ' Blocks until the PMData reply is available.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),PMData)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetBPDDataForDocAsync(ByVal DataSetKey As String)
        ' Forwards with no userState.
        Me.GetBPDDataForDocAsync(DataSetKey, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetBPDDataForDocAsync(ByVal DataSetKey As String, ByVal userState As Object)
        ' Lazily creates the completion delegate.
        If (Me.GetBPDDataForDocOperationCompleted Is Nothing) Then
            Me.GetBPDDataForDocOperationCompleted = AddressOf Me.OnGetBPDDataForDocOperationCompleted
        End If
        ' The PMData result is delivered later through GetBPDDataForDocCompleted.
        Me.InvokeAsync("GetBPDDataForDoc", New Object() {DataSetKey}, Me.GetBPDDataForDocOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBPDDataForDocOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler exists.
        If (Not (Me.GetBPDDataForDocCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the results array on to the typed event arguments.
            RaiseEvent GetBPDDataForDocCompleted(Me, New GetBPDDataForDocCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetFBDataForDoc", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFBDataForDoc(ByVal requestKey As String) As PMData
        ' requestKey is sent as the single argument, and a PMData comes back at index 0.
        Dim results() As Object = Me.Invoke("GetFBDataForDoc", New Object() {requestKey})
        ' Casts the first reply element to PMData.
        Return CType(results(0),PMData)
    End Function
    
    '''<remarks/>
    Public Function BeginGetFBDataForDoc(ByVal requestKey As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the fetch without blocking, and EndGetFBDataForDoc finishes it.
        Return Me.BeginInvoke("GetFBDataForDoc", New Object() {requestKey}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetFBDataForDoc(ByVal asyncResult As System.IAsyncResult) As PMData
        ' Collects the reply and rethrows any fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),PMData)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetFBDataForDocAsync(ByVal requestKey As String)
        ' Forwards with no userState.
        Me.GetFBDataForDocAsync(requestKey, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetFBDataForDocAsync(ByVal requestKey As String, ByVal userState As Object)
        ' The completion delegate is created once and reused.
        If (Me.GetFBDataForDocOperationCompleted Is Nothing) Then
            Me.GetFBDataForDocOperationCompleted = AddressOf Me.OnGetFBDataForDocOperationCompleted
        End If
        ' Queues the call. Completion is posted to the caller's synchronization context.
        Me.InvokeAsync("GetFBDataForDoc", New Object() {requestKey}, Me.GetFBDataForDocOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFBDataForDocOperationCompleted(ByVal arg As Object)
        ' The reply is dropped when no handler is attached.
        If (Not (Me.GetFBDataForDocCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Exposes results, error, cancel flag and state through the typed event arguments.
            RaiseEvent GetFBDataForDocCompleted(Me, New GetFBDataForDocCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetBudgetChangesSinceThisSnapshot", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBudgetChangesSinceThisSnapshot(ByVal forBudgetDMK As System.Guid) As WXData
        ' The Guid argument is serialized as its XML text form. The reply's index 0 is read as
        ' WXData.
        Dim results() As Object = Me.Invoke("GetBudgetChangesSinceThisSnapshot", New Object() {forBudgetDMK})
        ' Casts the reply to WXData for the caller.
        Return CType(results(0),WXData)
    End Function
    
    '''<remarks/>
    Public Function BeginGetBudgetChangesSinceThisSnapshot(ByVal forBudgetDMK As System.Guid, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form, paired with EndGetBudgetChangesSinceThisSnapshot.
        Return Me.BeginInvoke("GetBudgetChangesSinceThisSnapshot", New Object() {forBudgetDMK}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetBudgetChangesSinceThisSnapshot(ByVal asyncResult As System.IAsyncResult) As WXData
        ' Waits for the reply if needed and surfaces any fault as an exception.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),WXData)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetBudgetChangesSinceThisSnapshotAsync(ByVal forBudgetDMK As System.Guid)
        ' Forwards with no userState.
        Me.GetBudgetChangesSinceThisSnapshotAsync(forBudgetDMK, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetBudgetChangesSinceThisSnapshotAsync(ByVal forBudgetDMK As System.Guid, ByVal userState As Object)
        ' Creates the cached completion delegate on first use.
        If (Me.GetBudgetChangesSinceThisSnapshotOperationCompleted Is Nothing) Then
            Me.GetBudgetChangesSinceThisSnapshotOperationCompleted = AddressOf Me.OnGetBudgetChangesSinceThisSnapshotOperationCompleted
        End If
        ' Returns at once, and the WXData result arrives through the completed event.
        Me.InvokeAsync("GetBudgetChangesSinceThisSnapshot", New Object() {forBudgetDMK}, Me.GetBudgetChangesSinceThisSnapshotOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBudgetChangesSinceThisSnapshotOperationCompleted(ByVal arg As Object)
        ' The event is raised only if something subscribed to it.
        If (Not (Me.GetBudgetChangesSinceThisSnapshotCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the raw results and completion details to the typed event arguments.
            RaiseEvent GetBudgetChangesSinceThisSnapshotCompleted(Me, New GetBudgetChangesSinceThisSnapshotCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetSOVCommitmentMap", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSOVCommitmentMap(ByVal forProject As String, ByVal clearFirst As Boolean) As WXData
        ' Both arguments go in parameter order: forProject, then the clearFirst flag as an XML
        ' boolean.
        Dim results() As Object = Me.Invoke("GetSOVCommitmentMap", New Object() {forProject, clearFirst})
        ' The reply's index 0 is returned as WXData.
        Return CType(results(0),WXData)
    End Function
    
    '''<remarks/>
    Public Function BeginGetSOVCommitmentMap(ByVal forProject As String, ByVal clearFirst As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the call asynchronously, and it must be finished with EndGetSOVCommitmentMap.
        Return Me.BeginInvoke("GetSOVCommitmentMap", New Object() {forProject, clearFirst}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSOVCommitmentMap(ByVal asyncResult As System.IAsyncResult) As WXData
        ' Collects the reply and rethrows any fault raised during the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),WXData)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSOVCommitmentMapAsync(ByVal forProject As String, ByVal clearFirst As Boolean)
        ' Forwards both arguments with a Nothing userState.
        Me.GetSOVCommitmentMapAsync(forProject, clearFirst, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSOVCommitmentMapAsync(ByVal forProject As String, ByVal clearFirst As Boolean, ByVal userState As Object)
        ' The completion delegate for this operation is created on the first asynchronous call.
        If (Me.GetSOVCommitmentMapOperationCompleted Is Nothing) Then
            Me.GetSOVCommitmentMapOperationCompleted = AddressOf Me.OnGetSOVCommitmentMapOperationCompleted
        End If
        ' Queues the request with the cached completion callback and the caller's userState.
        Me.InvokeAsync("GetSOVCommitmentMap", New Object() {forProject, clearFirst}, Me.GetSOVCommitmentMapOperationCompleted, userState)
    End Sub
    
End Class
