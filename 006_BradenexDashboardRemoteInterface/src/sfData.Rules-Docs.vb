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
    Public Overloads Sub DescribeValueViaSoapAsync(ByVal ResultName As String, ByVal KeyValue As String, ByVal DependsOn() As String)
        Me.DescribeValueViaSoapAsync(ResultName, KeyValue, DependsOn, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DescribeValueViaSoapAsync(ByVal ResultName As String, ByVal KeyValue As String, ByVal DependsOn() As String, ByVal userState As Object)
        ' The completion delegate is built on the first async call and cached in this field, so
        ' later DescribeValueViaSoap calls reuse one delegate instead of allocating a new one each
        ' time.
        If (Me.DescribeValueViaSoapOperationCompleted Is Nothing) Then
            Me.DescribeValueViaSoapOperationCompleted = AddressOf Me.OnDescribeValueViaSoapOperationCompleted
        End If
        ' InvokeAsync returns at once. The operation name is matched against the SOAP-attributed
        ' method of the same name on this class to find its wire metadata, so renaming one without
        ' the other breaks the call. The array must keep the parameter order, because values are
        ' serialized by position. Completion is posted through the synchronization context
        ' captured here, so a call made on a UI thread raises its event on that thread.
        Me.InvokeAsync("DescribeValueViaSoap", New Object() {ResultName, KeyValue, DependsOn}, Me.DescribeValueViaSoapOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when an asynchronous DescribeValueViaSoap request ends, whether it succeeded, failed or
    ''' was cancelled. It turns the generic completion data into this operation's own event.
    ''' </summary>
    Private Sub OnDescribeValueViaSoapOperationCompleted(ByVal arg As Object)
        ' The event's backing field is Nothing while no handler is attached, and checking it first
        ' avoids building event args that nobody would receive.
        If (Not (Me.DescribeValueViaSoapCompletedEvent) Is Nothing) Then
            ' InvokeAsync always passes its callback an InvokeCompletedEventArgs, so this cast
            ' holds for the delegate registered above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged. A server fault or
            ' transport failure arrives in Error and is not thrown on this path.
            RaiseEvent DescribeValueViaSoapCompleted(Me, New DescribeValueViaSoapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/RuleResultLong", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RuleResultLong(ByVal ruleName As String, ByVal testKey As String, ByVal filterValue As String) As String
        ' Blocks until the response arrives. The SoapHeader attribute makes the SessionHeaderValue
        ' member go out as a header when the request is built, so it must hold the intended
        ' session before this call. A SOAP fault from the server surfaces as an exception thrown
        ' from Invoke. For example, RuleResultLong("a","b","c") sends the three strings in that
        ' order inside a wrapper element named after the method.
        Dim results() As Object = Me.Invoke("RuleResultLong", New Object() {ruleName, testKey, filterValue})
        ' Element 0 of the results array is the operation's return value. No parameter is ByRef,
        ' so nothing follows it.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginRuleResultLong(ByVal ruleName As String, ByVal testKey As String, ByVal filterValue As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking. The returned IAsyncResult must later be handed
        ' to EndRuleResultLong, and callback, if given, fires once the response is in.
        Return Me.BeginInvoke("RuleResultLong", New Object() {ruleName, testKey, filterValue}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRuleResultLong(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke waits if the request is still running and rethrows any fault or transport
        ' error from it, so failures of the Begin call surface here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The return value sits at index 0, exactly as in the synchronous form.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RuleResultLongAsync(ByVal ruleName As String, ByVal testKey As String, ByVal filterValue As String)
        ' Without a userState, the completed event cannot tell overlapping RuleResultLong calls
        ' apart. Use the four-argument overload when more than one may be pending.
        Me.RuleResultLongAsync(ruleName, testKey, filterValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RuleResultLongAsync(ByVal ruleName As String, ByVal testKey As String, ByVal filterValue As String, ByVal userState As Object)
        ' The callback field is filled once and then shared by every RuleResultLongAsync call on
        ' this instance.
        If (Me.RuleResultLongOperationCompleted Is Nothing) Then
            Me.RuleResultLongOperationCompleted = AddressOf Me.OnRuleResultLongOperationCompleted
        End If
        ' userState travels with the request and comes back as the event's UserState. The same
        ' object can be handed to CancelAsync, after which the completion reports Cancelled.
        Me.InvokeAsync("RuleResultLong", New Object() {ruleName, testKey, filterValue}, Me.RuleResultLongOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Adapts the generic completion callback to the RuleResultLongCompleted event.
    ''' </summary>
    Private Sub OnRuleResultLongOperationCompleted(ByVal arg As Object)
        ' The check skips building event args when no handler is attached, and nothing else is
        ' done with the result in that case.
        If (Not (Me.RuleResultLongCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array goes to the event args, so the string reply stays at index 0
            ' there.
            RaiseEvent RuleResultLongCompleted(Me, New RuleResultLongCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/RuleResult", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RuleResult(ByVal ruleName As String, ByVal testKey As String, ByVal filterValue As String) As String
        ' Same wire shape as RuleResultLong, with three strings in and one string out. Only the
        ' operation name and SOAPAction differ, and the session header is required the same way.
        Dim results() As Object = Me.Invoke("RuleResult", New Object() {ruleName, testKey, filterValue})
        ' CType converts the boxed reply to String. A missing or nil element would come back as
        ' Nothing and be returned as such.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginRuleResult(ByVal ruleName As String, ByVal testKey As String, ByVal filterValue As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts RuleResult asynchronously with its own argument array. The array is built again
        ' here rather than shared with the synchronous path.
        Return Me.BeginInvoke("RuleResult", New Object() {ruleName, testKey, filterValue}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRuleResult(ByVal asyncResult As System.IAsyncResult) As String
        ' Pass only an IAsyncResult returned by BeginRuleResult. EndInvoke rethrows the call's
        ' exception at this point.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RuleResultAsync(ByVal ruleName As String, ByVal testKey As String, ByVal filterValue As String)
        ' Delegates to the four-argument overload with a Nothing userState.
        Me.RuleResultAsync(ruleName, testKey, filterValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RuleResultAsync(ByVal ruleName As String, ByVal testKey As String, ByVal filterValue As String, ByVal userState As Object)
        ' Lazily creates the completion delegate, so each instance keeps one per operation.
        If (Me.RuleResultOperationCompleted Is Nothing) Then
            Me.RuleResultOperationCompleted = AddressOf Me.OnRuleResultOperationCompleted
        End If
        ' Returns immediately. The outcome, including any error, is reported only through
        ' RuleResultCompleted.
        Me.InvokeAsync("RuleResult", New Object() {ruleName, testKey, filterValue}, Me.RuleResultOperationCompleted, userState)
    End Sub
    
    Private Sub OnRuleResultOperationCompleted(ByVal arg As Object)
        ' RuleResultCompletedEvent is the event's backing field, which is Nothing until a handler
        ' is added.
        If (Not (Me.RuleResultCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are copied as received, so handlers should check them before
            ' reading the result.
            RaiseEvent RuleResultCompleted(Me, New RuleResultCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/RuleResultBoolean", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RuleResultBoolean(ByVal ruleName As String, ByVal testKey As String, ByVal filterValue As String) As Boolean
        ' Sends the same three strings as the other rule operations, but the response element is
        ' read back as a Boolean.
        Dim results() As Object = Me.Invoke("RuleResultBoolean", New Object() {ruleName, testKey, filterValue})
        ' Option Strict is off, so CType on a Nothing element converts to False instead of
        ' throwing.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginRuleResultBoolean(ByVal ruleName As String, ByVal testKey As String, ByVal filterValue As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of RuleResultBoolean. Its IAsyncResult is consumed by EndRuleResultBoolean.
        Return Me.BeginInvoke("RuleResultBoolean", New Object() {ruleName, testKey, filterValue}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRuleResultBoolean(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Waits for completion if needed. Exceptions raised by the remote call are rethrown here,
        ' not at Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RuleResultBooleanAsync(ByVal ruleName As String, ByVal testKey As String, ByVal filterValue As String)
        ' Overload without userState, forwarding Nothing.
        Me.RuleResultBooleanAsync(ruleName, testKey, filterValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RuleResultBooleanAsync(ByVal ruleName As String, ByVal testKey As String, ByVal filterValue As String, ByVal userState As Object)
        ' Caches the delegate for OnRuleResultBooleanOperationCompleted on first use.
        If (Me.RuleResultBooleanOperationCompleted Is Nothing) Then
            Me.RuleResultBooleanOperationCompleted = AddressOf Me.OnRuleResultBooleanOperationCompleted
        End If
        ' The Boolean reply reaches handlers inside the Results array wrapped by
        ' RuleResultBooleanCompletedEventArgs.
        Me.InvokeAsync("RuleResultBoolean", New Object() {ruleName, testKey, filterValue}, Me.RuleResultBooleanOperationCompleted, userState)
    End Sub
    
    Private Sub OnRuleResultBooleanOperationCompleted(ByVal arg As Object)
        ' No handler means no event args are built, and the completion is simply dropped.
        If (Not (Me.RuleResultBooleanCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion data in RuleResultBooleanCompletedEventArgs, forwarding
            ' UserState so the handler can match it to its call.
            RaiseEvent RuleResultBooleanCompleted(Me, New RuleResultBooleanCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/CatalogFolderKey", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CatalogFolderKey(ByVal folderPath As String, ByVal createIfMissing As Boolean) As System.Guid
        ' Serializes a path string and a Boolean flag in that order. The reply carries a Guid.
        Dim results() As Object = Me.Invoke("CatalogFolderKey", New Object() {folderPath, createIfMissing})
        ' results(0) is a boxed Guid, and CType unboxes it to the structure.
        Return CType(results(0),System.Guid)
    End Function
    
    '''<remarks/>
    Public Function BeginCatalogFolderKey(ByVal folderPath As String, ByVal createIfMissing As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form, which takes the same two arguments followed by the APM callback and state.
        Return Me.BeginInvoke("CatalogFolderKey", New Object() {folderPath, createIfMissing}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCatalogFolderKey(ByVal asyncResult As System.IAsyncResult) As System.Guid
        ' Completes a BeginCatalogFolderKey call and unboxes the Guid from index 0.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Guid)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CatalogFolderKeyAsync(ByVal folderPath As String, ByVal createIfMissing As Boolean)
        ' Two-argument overload. The completed event will carry a Nothing UserState.
        Me.CatalogFolderKeyAsync(folderPath, createIfMissing, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CatalogFolderKeyAsync(ByVal folderPath As String, ByVal createIfMissing As Boolean, ByVal userState As Object)
        ' The delegate is stored in CatalogFolderKeyOperationCompleted on first use and reused
        ' after that.
        If (Me.CatalogFolderKeyOperationCompleted Is Nothing) Then
            Me.CatalogFolderKeyOperationCompleted = AddressOf Me.OnCatalogFolderKeyOperationCompleted
        End If
        ' The arguments are packed into an Object array in parameter order, so the Boolean is
        ' boxed here.
        Me.InvokeAsync("CatalogFolderKey", New Object() {folderPath, createIfMissing}, Me.CatalogFolderKeyOperationCompleted, userState)
    End Sub
    
    Private Sub OnCatalogFolderKeyOperationCompleted(ByVal arg As Object)
        ' Skips the event entirely when no handler is subscribed to CatalogFolderKeyCompleted.
        If (Not (Me.CatalogFolderKeyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Guid stays at index 0 of the Results array handed to
            ' CatalogFolderKeyCompletedEventArgs.
            RaiseEvent CatalogFolderKeyCompleted(Me, New CatalogFolderKeyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/CatalogApproveFileVersion", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CatalogApproveFileVersion(ByVal fileKey As System.Guid, ByVal revID As Integer) As Boolean
        ' Sends a Guid and an Integer, for example {fileKey, 3}, and receives a Boolean at index
        ' 0. The Guid is serialized as its string form by the XML serializer.
        Dim results() As Object = Me.Invoke("CatalogApproveFileVersion", New Object() {fileKey, revID})
        ' Returns the Boolean the server sent. Option Strict Off means a Nothing here would read
        ' as False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginCatalogApproveFileVersion(ByVal fileKey As System.Guid, ByVal revID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the call on the APM pattern, and the IAsyncResult must be passed to
        ' EndCatalogApproveFileVersion.
        Return Me.BeginInvoke("CatalogApproveFileVersion", New Object() {fileKey, revID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCatalogApproveFileVersion(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Rethrows any failure of the request, then reads the Boolean at index 0.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CatalogApproveFileVersionAsync(ByVal fileKey As System.Guid, ByVal revID As Integer)
        ' Forwards to the overload that takes userState, passing Nothing.
        Me.CatalogApproveFileVersionAsync(fileKey, revID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CatalogApproveFileVersionAsync(ByVal fileKey As System.Guid, ByVal revID As Integer, ByVal userState As Object)
        ' Registers the completion delegate once per instance.
        If (Me.CatalogApproveFileVersionOperationCompleted Is Nothing) Then
            Me.CatalogApproveFileVersionOperationCompleted = AddressOf Me.OnCatalogApproveFileVersionOperationCompleted
        End If
        ' Value-type arguments are boxed into the array, so changing fileKey or revID after this
        ' call does not affect the request.
        Me.InvokeAsync("CatalogApproveFileVersion", New Object() {fileKey, revID}, Me.CatalogApproveFileVersionOperationCompleted, userState)
    End Sub
    
    Private Sub OnCatalogApproveFileVersionOperationCompleted(ByVal arg As Object)
        ' The handler check guards against raising an event with no listeners.
        If (Not (Me.CatalogApproveFileVersionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded as received.
            RaiseEvent CatalogApproveFileVersionCompleted(Me, New CatalogApproveFileVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetDoc", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDoc(ByRef ds As PMData, ByVal docKey As String) As Boolean
        ' ds goes to the server in the request, and the server's version of it comes back in the
        ' response.
        Dim results() As Object = Me.Invoke("GetDoc", New Object() {ds, docKey})
        ' Return values come first in the results array and ByRef parameters follow in order, so
        ' index 1 is the returned ds. Assigning it replaces the caller's variable with the newly
        ' deserialized object instead of updating the object passed in. For example, a response of
        ' {True, d2} leaves the caller's ds pointing at d2 and returns True.
        ds = CType(results(1),PMData)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDoc(ByVal ds As PMData, ByVal docKey As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' ds is ByVal here because the updated value only exists after completion. Pass a variable
        ' to EndGetDoc to receive it.
        Return Me.BeginInvoke("GetDoc", New Object() {ds, docKey}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDoc(ByVal asyncResult As System.IAsyncResult, ByRef ds As PMData) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same index layout as the synchronous form: ds comes from index 1 and the Boolean from
        ' index 0.
        ds = CType(results(1),PMData)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDocAsync(ByVal ds As PMData, ByVal docKey As String)
        ' Forwards with a Nothing userState.
        Me.GetDocAsync(ds, docKey, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDocAsync(ByVal ds As PMData, ByVal docKey As String, ByVal userState As Object)
        ' Delegate cached on first use.
        If (Me.GetDocOperationCompleted Is Nothing) Then
            Me.GetDocOperationCompleted = AddressOf Me.OnGetDocOperationCompleted
        End If
        ' The event-based form has no ByRef parameter, so the ds passed here is not updated. The
        ' returned data stays in the Results array given to GetDocCompletedEventArgs.
        Me.InvokeAsync("GetDoc", New Object() {ds, docKey}, Me.GetDocOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDocOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when no handler is attached, and the returned ds is then discarded.
        If (Not (Me.GetDocCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' invokeArgs.Results holds both the Boolean at index 0 and the returned ds at index 1.
            RaiseEvent GetDocCompleted(Me, New GetDocCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/NewDocMaster", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function NewDocMaster(ByRef ds As PMData, ByVal docTypeKey As String) As Boolean
        ' Like GetDoc, ds is sent and returned. The second argument is a document type key rather
        ' than a document key.
        Dim results() As Object = Me.Invoke("NewDocMaster", New Object() {ds, docTypeKey})
        ' Replaces the caller's ds with the instance deserialized from the response, at index 1.
        ds = CType(results(1),PMData)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginNewDocMaster(ByVal ds As PMData, ByVal docTypeKey As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form. The new data is only available through EndNewDocMaster's ByRef ds.
        Return Me.BeginInvoke("NewDocMaster", New Object() {ds, docTypeKey}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndNewDocMaster(ByVal asyncResult As System.IAsyncResult, ByRef ds As PMData) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' EndInvoke must succeed before ds is touched. If it throws, the caller's ds keeps its
        ' previous value.
        ds = CType(results(1),PMData)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub NewDocMasterAsync(ByVal ds As PMData, ByVal docTypeKey As String)
        ' Overload without userState.
        Me.NewDocMasterAsync(ds, docTypeKey, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub NewDocMasterAsync(ByVal ds As PMData, ByVal docTypeKey As String, ByVal userState As Object)
        ' Lazily assigns the completion delegate, shared by all NewDocMasterAsync calls on this
        ' instance.
        If (Me.NewDocMasterOperationCompleted Is Nothing) Then
            Me.NewDocMasterOperationCompleted = AddressOf Me.OnNewDocMasterOperationCompleted
        End If
        ' The caller's ds is not modified by this call. The result has to be read from the
        ' completed event's Results.
        Me.InvokeAsync("NewDocMaster", New Object() {ds, docTypeKey}, Me.NewDocMasterOperationCompleted, userState)
    End Sub
    
    Private Sub OnNewDocMasterOperationCompleted(ByVal arg As Object)
        ' Skip when NewDocMasterCompleted has no subscribers.
        If (Not (Me.NewDocMasterCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards all four completion fields into NewDocMasterCompletedEventArgs.
            RaiseEvent NewDocMasterCompleted(Me, New NewDocMasterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/NewDocMasterForProject", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function NewDocMasterForProject(ByRef ds As PMData, ByVal docTypeKey As String, ByVal project As String) As Boolean
        ' Three arguments go out in order (ds, docTypeKey, project), and the results come back as
        ' the Boolean followed by ds.
        Dim results() As Object = Me.Invoke("NewDocMasterForProject", New Object() {ds, docTypeKey, project})
        ' Index 1 holds the returned ds, which overwrites the caller's reference.
        ds = CType(results(1),PMData)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginNewDocMasterForProject(ByVal ds As PMData, ByVal docTypeKey As String, ByVal project As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form. The project string is packed third, matching the synchronous call.
        Return Me.BeginInvoke("NewDocMasterForProject", New Object() {ds, docTypeKey, project}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndNewDocMasterForProject(ByVal asyncResult As System.IAsyncResult, ByRef ds As PMData) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Reads ds only after EndInvoke returns without throwing.
        ds = CType(results(1),PMData)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub NewDocMasterForProjectAsync(ByVal ds As PMData, ByVal docTypeKey As String, ByVal project As String)
        ' Forwards the three values with a Nothing userState.
        Me.NewDocMasterForProjectAsync(ds, docTypeKey, project, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub NewDocMasterForProjectAsync(ByVal ds As PMData, ByVal docTypeKey As String, ByVal project As String, ByVal userState As Object)
        ' Completion delegate created once per instance.
        If (Me.NewDocMasterForProjectOperationCompleted Is Nothing) Then
            Me.NewDocMasterForProjectOperationCompleted = AddressOf Me.OnNewDocMasterForProjectOperationCompleted
        End If
        ' ds is sent but not updated in place. The returned copy is only reachable through the
        ' completed event.
        Me.InvokeAsync("NewDocMasterForProject", New Object() {ds, docTypeKey, project}, Me.NewDocMasterForProjectOperationCompleted, userState)
    End Sub
    
    Private Sub OnNewDocMasterForProjectOperationCompleted(ByVal arg As Object)
        ' Does nothing when no handler is attached.
        If (Not (Me.NewDocMasterForProjectCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The returned ds travels at index 1 of the Results array passed to the event args.
            RaiseEvent NewDocMasterForProjectCompleted(Me, New NewDocMasterForProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/SaveDocMaster", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveDocMaster(ByVal ds As PMData) As Boolean
        ' ds is ByVal and only one value comes back, so any changes the server makes to the data
        ' are not copied into the caller's object. A fresh copy has to come from a call such as
        ' GetDoc.
        Dim results() As Object = Me.Invoke("SaveDocMaster", New Object() {ds})
        ' Index 0 holds the Boolean reply, and with no ByRef parameter nothing follows it.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginSaveDocMaster(ByVal ds As PMData, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form with a single data argument.
        Return Me.BeginInvoke("SaveDocMaster", New Object() {ds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSaveDocMaster(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' EndSaveDocMaster has no ds parameter because the operation returns only the Boolean.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SaveDocMasterAsync(ByVal ds As PMData)
        ' Forwards with a Nothing userState.
        Me.SaveDocMasterAsync(ds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SaveDocMasterAsync(ByVal ds As PMData, ByVal userState As Object)
        ' Delegate is built once and reused.
        If (Me.SaveDocMasterOperationCompleted Is Nothing) Then
            Me.SaveDocMasterOperationCompleted = AddressOf Me.OnSaveDocMasterOperationCompleted
        End If
        ' The array has a single element, the ds to save.
        Me.InvokeAsync("SaveDocMaster", New Object() {ds}, Me.SaveDocMasterOperationCompleted, userState)
    End Sub
    
    Private Sub OnSaveDocMasterOperationCompleted(ByVal arg As Object)
        ' Skips raising when SaveDocMasterCompleted has no handlers.
        If (Not (Me.SaveDocMasterCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds only the Boolean at index 0.
            RaiseEvent SaveDocMasterCompleted(Me, New SaveDocMasterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/DocRouting", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DocRouting(ByRef ds As PMData, ByVal routeName As String) As Boolean
        ' ds goes out with routeName and comes back updated in the response, following the same
        ' ByRef pattern as GetDoc.
        Dim results() As Object = Me.Invoke("DocRouting", New Object() {ds, routeName})
        ' The returned ds at index 1 replaces the caller's instance. Keeping a reference to the
        ' old object leaves it unchanged.
        ds = CType(results(1),PMData)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function BeginDocRouting(ByVal ds As PMData, ByVal routeName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form. Receive the updated ds through EndDocRouting's ByRef parameter.
        Return Me.BeginInvoke("DocRouting", New Object() {ds, routeName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDocRouting(ByVal asyncResult As System.IAsyncResult, ByRef ds As PMData) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Assigns the returned ds before returning the Boolean, so both are set when the call
        ' succeeds.
        ds = CType(results(1),PMData)
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DocRoutingAsync(ByVal ds As PMData, ByVal routeName As String)
        ' Overload without userState.
        Me.DocRoutingAsync(ds, routeName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DocRoutingAsync(ByVal ds As PMData, ByVal routeName As String, ByVal userState As Object)
        ' Delegate cached in DocRoutingOperationCompleted on first use.
        If (Me.DocRoutingOperationCompleted Is Nothing) Then
            Me.DocRoutingOperationCompleted = AddressOf Me.OnDocRoutingOperationCompleted
        End If
        ' As with the other data operations, the ds argument is not updated by the asynchronous
        ' form.
        Me.InvokeAsync("DocRouting", New Object() {ds, routeName}, Me.DocRoutingOperationCompleted, userState)
    End Sub
    
    Private Sub OnDocRoutingOperationCompleted(ByVal arg As Object)
        ' DocRoutingCompletedEvent is Nothing when no handler is attached, and the completion is
        ' then ignored.
        If (Not (Me.DocRoutingCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the Boolean and the returned ds, at indexes 0 and 1, to
            ' DocRoutingCompletedEventArgs, together with Error, Cancelled and UserState.
            RaiseEvent DocRoutingCompleted(Me, New DocRoutingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
