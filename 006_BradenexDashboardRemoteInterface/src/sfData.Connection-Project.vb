' Gives the program blocking, callback-based and event-based access to a set of SOAP web service
' operations, built on SoapHttpClientProtocol. Each operation follows one pattern: its arguments
' are packed into an Object array in signature order and handed to Invoke, BeginInvoke or
' InvokeAsync under the operation's name string, and element 0 of the returned array is cast back
' to the declared result type. The event-based form creates a completion delegate once per
' instance and stores it in a field. Its private On...OperationCompleted handler turns the base
' class's InvokeCompletedEventArgs into the operation's own Completed event. Every request also
' carries the SessionHeaderValue member as a SOAP header, read at the moment each call is made.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class sfData
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion callback for GetFileCatalogSettings calls made through InvokeAsync. The base
    ''' class hands it an InvokeCompletedEventArgs typed as Object, holding the deserialized
    ''' results, any error, the cancel flag and the caller's userState.
    ''' </summary>
    Private Sub OnGetFileCatalogSettingsOperationCompleted(ByVal arg As Object)
        ' GetFileCatalogSettingsCompletedEvent is the hidden delegate field VB keeps for the
        ' GetFileCatalogSettingsCompleted event. When no handler is attached it is Nothing, and
        ' the response is dropped without building event args.
        If (Not (Me.GetFileCatalogSettingsCompletedEvent) Is Nothing) Then
            ' The cast holds because InvokeAsync passes its completion callback this type. Any
            ' other object here would raise InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged, so a failed or
            ' cancelled call still raises the event. Handlers must look at Error and Cancelled
            ' before using the result.
            RaiseEvent GetFileCatalogSettingsCompleted(Me, New GetFileCatalogSettingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call with no arguments that returns a string array. With Literal use and Wrapped
    ''' style the request body is one element named after the method, in the given request
    ''' namespace. Renaming this method, or changing the action or namespaces, changes what is sent
    ''' to the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetConnectionData", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetConnectionData() As String()
        ' New Object(-1) {} is an empty array (upper bound -1), meaning no parameters. Invoke
        ' blocks until the response arrives and throws on a SOAP fault or transport error.
        Dim results() As Object = Me.Invoke("GetConnectionData", New Object(-1) {})
        ' Element 0 of the results array holds the return value, deserialized from XML. A Nothing
        ' element casts to Nothing, so callers should check before indexing the array.
        Return CType(results(0),String())
    End Function
    
    ''' <summary>
    ''' Starts the same request without blocking. The callback runs when the response arrives, and
    ''' asyncState comes back through IAsyncResult.AsyncState.
    ''' </summary>
    Public Function BeginGetConnectionData(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetConnectionData", New Object(-1) {}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Needs the IAsyncResult returned by BeginGetConnectionData. It waits if the call is still
    ''' running, and any error from the call is thrown here rather than from the Begin method.
    ''' </summary>
    Public Function EndGetConnectionData(ByVal asyncResult As System.IAsyncResult) As String()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String())
    End Function
    
    ''' <summary>
    ''' Passing Nothing as userState means this call cannot be singled out later through the base
    ''' class's CancelAsync.
    ''' </summary>
    Public Overloads Sub GetConnectionDataAsync()
        Me.GetConnectionDataAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' The result comes back only through the GetConnectionDataCompleted event. The base class
    ''' posts completion to the synchronization context that was current when this method ran, such
    ''' as the UI thread of a Windows Forms app.
    ''' </summary>
    Public Overloads Sub GetConnectionDataAsync(ByVal userState As Object)
        ' The delegate is created on the first event-based call and reused by every later call on
        ' this instance. The check takes no lock, but two threads racing here would store
        ' equivalent delegates.
        If (Me.GetConnectionDataOperationCompleted Is Nothing) Then
            Me.GetConnectionDataOperationCompleted = AddressOf Me.OnGetConnectionDataOperationCompleted
        End If
        ' The base class tracks pending calls by userState, so two calls in flight on one instance
        ' should not share a state object. CancelAsync(userState) cancels the pending call that
        ' matches.
        Me.InvokeAsync("GetConnectionData", New Object(-1) {}, Me.GetConnectionDataOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetConnectionDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetConnectionDataCompletedEvent) Is Nothing) Then
            ' On success, invokeArgs.Results(0) holds the String array that the blocking form
            ' would have returned.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetConnectionDataCompleted(Me, New GetConnectionDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a single string. SessionHeaderValue is read when each request is built, so changing
    ''' it affects only calls started afterwards.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetPublicSitePath", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPublicSitePath() As String
        Dim results() As Object = Me.Invoke("GetPublicSitePath", New Object(-1) {})
        ' A reference cast from Object to String; a Nothing result stays Nothing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Takes no operation arguments, only the callback and the state object passed through the
    ''' IAsyncResult.
    ''' </summary>
    Public Function BeginGetPublicSitePath(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetPublicSitePath", New Object(-1) {}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pair each BeginGetPublicSitePath with exactly one call here to collect its string or its
    ''' exception.
    ''' </summary>
    Public Function EndGetPublicSitePath(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetPublicSitePathAsync()
        Me.GetPublicSitePathAsync(Nothing)
    End Sub
    
    Public Overloads Sub GetPublicSitePathAsync(ByVal userState As Object)
        ' The delegate is stored in its own field, separate from the one for GetConnectionData, so
        ' each operation routes to its own completion handler.
        If (Me.GetPublicSitePathOperationCompleted Is Nothing) Then
            Me.GetPublicSitePathOperationCompleted = AddressOf Me.OnGetPublicSitePathOperationCompleted
        End If
        Me.InvokeAsync("GetPublicSitePath", New Object(-1) {}, Me.GetPublicSitePathOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPublicSitePathOperationCompleted(ByVal arg As Object)
        ' With no GetPublicSitePathCompleted handler attached, the finished call raises nothing.
        If (Not (Me.GetPublicSitePathCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPublicSitePathCompleted(Me, New GetPublicSitePathCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends resourceType as the only request element and returns the Boolean the service reports.
    ''' What true and false mean is decided by the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/ServerResourceFlush", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ServerResourceFlush(ByVal resourceType As String) As Boolean
        ' Invoke binds array values to ServerResourceFlush's parameters by position, not by name,
        ' so the array order must follow the signature.
        Dim results() As Object = Me.Invoke("ServerResourceFlush", New Object() {resourceType})
        ' CType unboxes the deserialized Boolean from Object.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' The operation's own parameters come first, then callback and asyncState; the same ordering
    ''' applies to every Begin method here.
    ''' </summary>
    Public Function BeginServerResourceFlush(ByVal resourceType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ServerResourceFlush", New Object() {resourceType}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Throws here if the request failed, otherwise returns the service's Boolean.
    ''' </summary>
    Public Function EndServerResourceFlush(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub ServerResourceFlushAsync(ByVal resourceType As String)
        ' Forwards with a Nothing userState to the full overload below.
        Me.ServerResourceFlushAsync(resourceType, Nothing)
    End Sub
    
    Public Overloads Sub ServerResourceFlushAsync(ByVal resourceType As String, ByVal userState As Object)
        If (Me.ServerResourceFlushOperationCompleted Is Nothing) Then
            Me.ServerResourceFlushOperationCompleted = AddressOf Me.OnServerResourceFlushOperationCompleted
        End If
        ' resourceType is captured in a new array at call time, so the request carries the value
        ' the caller passed.
        Me.InvokeAsync("ServerResourceFlush", New Object() {resourceType}, Me.ServerResourceFlushOperationCompleted, userState)
    End Sub
    
    Private Sub OnServerResourceFlushOperationCompleted(ByVal arg As Object)
        If (Not (Me.ServerResourceFlushCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the Boolean together with the error and cancel flags. A cancelled
            ' call still raises this event.
            RaiseEvent ServerResourceFlushCompleted(Me, New ServerResourceFlushCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a DataSet rebuilt on the client from the XML schema and data in the response.
    ''' Changes made to it stay local unless sent back through another call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetContactAddress", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetContactAddress(ByVal ContactKey As String) As System.Data.DataSet
        ' In Wrapped style the parameter name becomes the XML element name, so ContactKey is sent
        ' as an element called ContactKey. Renaming the parameter changes the request.
        Dim results() As Object = Me.Invoke("GetContactAddress", New Object() {ContactKey})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Same request as GetContactAddress, with the key first and then the callback and state.
    ''' </summary>
    Public Function BeginGetContactAddress(ByVal ContactKey As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetContactAddress", New Object() {ContactKey}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Casts element 0 back to DataSet; any fault from the call is thrown here.
    ''' </summary>
    Public Function EndGetContactAddress(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub GetContactAddressAsync(ByVal ContactKey As String)
        Me.GetContactAddressAsync(ContactKey, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form. The DataSet reaches handlers through GetContactAddressCompletedEventArgs
    ''' once the call finishes.
    ''' </summary>
    Public Overloads Sub GetContactAddressAsync(ByVal ContactKey As String, ByVal userState As Object)
        If (Me.GetContactAddressOperationCompleted Is Nothing) Then
            Me.GetContactAddressOperationCompleted = AddressOf Me.OnGetContactAddressOperationCompleted
        End If
        Me.InvokeAsync("GetContactAddress", New Object() {ContactKey}, Me.GetContactAddressOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetContactAddressOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetContactAddressCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is forwarded whole, so the DataSet stays at index 0 inside the event args.
            RaiseEvent GetContactAddressCompleted(Me, New GetContactAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a PMData object built by XmlSerializer from the response, so only members that
    ''' serializer reads are filled in.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetProjectLocationZipCodes", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProjectLocationZipCodes() As PMData
        ' No arguments are sent; the response alone determines the content of the PMData.
        Dim results() As Object = Me.Invoke("GetProjectLocationZipCodes", New Object(-1) {})
        Return CType(results(0),PMData)
    End Function
    
    Public Function BeginGetProjectLocationZipCodes(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetProjectLocationZipCodes", New Object(-1) {}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Gives back the PMData or rethrows the call's error.
    ''' </summary>
    Public Function EndGetProjectLocationZipCodes(ByVal asyncResult As System.IAsyncResult) As PMData
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),PMData)
    End Function
    
    Public Overloads Sub GetProjectLocationZipCodesAsync()
        Me.GetProjectLocationZipCodesAsync(Nothing)
    End Sub
    
    Public Overloads Sub GetProjectLocationZipCodesAsync(ByVal userState As Object)
        If (Me.GetProjectLocationZipCodesOperationCompleted Is Nothing) Then
            ' This handler is bound once and reused for every later
            ' GetProjectLocationZipCodesAsync call on the instance.
            Me.GetProjectLocationZipCodesOperationCompleted = AddressOf Me.OnGetProjectLocationZipCodesOperationCompleted
        End If
        Me.InvokeAsync("GetProjectLocationZipCodes", New Object(-1) {}, Me.GetProjectLocationZipCodesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetProjectLocationZipCodesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetProjectLocationZipCodesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetProjectLocationZipCodesCompleted(Me, New GetProjectLocationZipCodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a project identifier and a comment text and returns the service's Boolean. Both go as
    ''' plain string elements, and the proxy does no checking of either.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/StoreNewProjectComment", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function StoreNewProjectComment(ByVal projectID As String, ByVal commentText As String) As Boolean
        ' Order matters: swapping the two values here would send the comment under the projectID
        ' element and the identifier under commentText.
        Dim results() As Object = Me.Invoke("StoreNewProjectComment", New Object() {projectID, commentText})
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Both operation parameters come before callback and asyncState.
    ''' </summary>
    Public Function BeginStoreNewProjectComment(ByVal projectID As String, ByVal commentText As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("StoreNewProjectComment", New Object() {projectID, commentText}, callback, asyncState)
    End Function
    
    Public Function EndStoreNewProjectComment(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub StoreNewProjectCommentAsync(ByVal projectID As String, ByVal commentText As String)
        Me.StoreNewProjectCommentAsync(projectID, commentText, Nothing)
    End Sub
    
    ''' <summary>
    ''' The pending call is keyed by userState, so posting several comments at once needs a
    ''' different state object for each.
    ''' </summary>
    Public Overloads Sub StoreNewProjectCommentAsync(ByVal projectID As String, ByVal commentText As String, ByVal userState As Object)
        If (Me.StoreNewProjectCommentOperationCompleted Is Nothing) Then
            Me.StoreNewProjectCommentOperationCompleted = AddressOf Me.OnStoreNewProjectCommentOperationCompleted
        End If
        Me.InvokeAsync("StoreNewProjectComment", New Object() {projectID, commentText}, Me.StoreNewProjectCommentOperationCompleted, userState)
    End Sub
    
    Private Sub OnStoreNewProjectCommentOperationCompleted(ByVal arg As Object)
        If (Not (Me.StoreNewProjectCommentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when a StoreNewProjectCommentCompleted handler is attached; the Boolean
            ' sits in the forwarded Results.
            RaiseEvent StoreNewProjectCommentCompleted(Me, New StoreNewProjectCommentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a project identifier with latitude and longitude as Double values. XmlSerializer
    ''' writes them as xsd:double in invariant format, so regional settings do not change the
    ''' request. The proxy checks no range.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/SetProjectGEO", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetProjectGEO(ByVal projectID As String, ByVal lat As Double, ByVal lng As Double) As Boolean
        ' For example, SetProjectGEO("P1", 40.5, -73.25) packs {"P1", 40.5, -73.25}, which are
        ' sent as elements projectID, lat and lng in that order.
        Dim results() As Object = Me.Invoke("SetProjectGEO", New Object() {projectID, lat, lng})
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Three operation values and then callback and asyncState. A change to the parameter list must
    ''' be made in this method, its End pair and both Async overloads, as well as in SetProjectGEO.
    ''' </summary>
    Public Function BeginSetProjectGEO(ByVal projectID As String, ByVal lat As Double, ByVal lng As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetProjectGEO", New Object() {projectID, lat, lng}, callback, asyncState)
    End Function
    
    Public Function EndSetProjectGEO(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub SetProjectGEOAsync(ByVal projectID As String, ByVal lat As Double, ByVal lng As Double)
        Me.SetProjectGEOAsync(projectID, lat, lng, Nothing)
    End Sub
    
    ''' <summary>
    ''' The three coordinates are boxed into the array when this runs; later changes to the caller's
    ''' variables do not reach the request.
    ''' </summary>
    Public Overloads Sub SetProjectGEOAsync(ByVal projectID As String, ByVal lat As Double, ByVal lng As Double, ByVal userState As Object)
        If (Me.SetProjectGEOOperationCompleted Is Nothing) Then
            Me.SetProjectGEOOperationCompleted = AddressOf Me.OnSetProjectGEOOperationCompleted
        End If
        Me.InvokeAsync("SetProjectGEO", New Object() {projectID, lat, lng}, Me.SetProjectGEOOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetProjectGEOOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetProjectGEOCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetProjectGEOCompleted(Me, New SetProjectGEOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a whole DataSet, schema and rows, in the request body. The request grows with the
    ''' number of rows, and the service receives its own copy.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/StoreNewWeather", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function StoreNewWeather(ByVal RawData As System.Data.DataSet) As Boolean
        ' The DataSet is serialized while Invoke runs, so it should not be changed from another
        ' thread during the call.
        Dim results() As Object = Me.Invoke("StoreNewWeather", New Object() {RawData})
        Return CType(results(0),Boolean)
    End Function
    
    Public Function BeginStoreNewWeather(ByVal RawData As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("StoreNewWeather", New Object() {RawData}, callback, asyncState)
    End Function
    
    Public Function EndStoreNewWeather(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' The single-argument overload forwards with no userState.
    ''' </summary>
    Public Overloads Sub StoreNewWeatherAsync(ByVal RawData As System.Data.DataSet)
        Me.StoreNewWeatherAsync(RawData, Nothing)
    End Sub
    
    Public Overloads Sub StoreNewWeatherAsync(ByVal RawData As System.Data.DataSet, ByVal userState As Object)
        If (Me.StoreNewWeatherOperationCompleted Is Nothing) Then
            Me.StoreNewWeatherOperationCompleted = AddressOf Me.OnStoreNewWeatherOperationCompleted
        End If
        ' The DataSet is serialized when the request is sent, so modifying it before completion is
        ' risky.
        Me.InvokeAsync("StoreNewWeather", New Object() {RawData}, Me.StoreNewWeatherOperationCompleted, userState)
    End Sub
    
    Private Sub OnStoreNewWeatherOperationCompleted(ByVal arg As Object)
        If (Not (Me.StoreNewWeatherCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent StoreNewWeatherCompleted(Me, New StoreNewWeatherCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Queries with eight values: two Guids, a key type string, table and column numbers, a row
    ''' limit and a date range. The proxy does not check that fromWhen precedes thruWhen or that
    ''' nLimit is positive, and sends each value as given.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetAuditData", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAuditData(ByVal userKey As System.Guid, ByVal RowKey As System.Guid, ByVal keyType As String, ByVal tableId As Integer, ByVal colId As Integer, ByVal nLimit As Integer, ByVal fromWhen As Date, ByVal thruWhen As Date) As System.Data.DataSet
        ' For example, nLimit 50 gives {userKey, RowKey, keyType, tableId, colId, 50, fromWhen,
        ' thruWhen}. Index 5 must stay nLimit, because Invoke binds by position to GetAuditData's
        ' eight parameters.
        Dim results() As Object = Me.Invoke("GetAuditData", New Object() {userKey, RowKey, keyType, tableId, colId, nLimit, fromWhen, thruWhen})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Repeats all eight values before callback and asyncState, in the same order as the blocking
    ''' form.
    ''' </summary>
    Public Function BeginGetAuditData(ByVal userKey As System.Guid, ByVal RowKey As System.Guid, ByVal keyType As String, ByVal tableId As Integer, ByVal colId As Integer, ByVal nLimit As Integer, ByVal fromWhen As Date, ByVal thruWhen As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetAuditData", New Object() {userKey, RowKey, keyType, tableId, colId, nLimit, fromWhen, thruWhen}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the DataSet from the matching BeginGetAuditData, or throws its error.
    ''' </summary>
    Public Function EndGetAuditData(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub GetAuditDataAsync(ByVal userKey As System.Guid, ByVal RowKey As System.Guid, ByVal keyType As String, ByVal tableId As Integer, ByVal colId As Integer, ByVal nLimit As Integer, ByVal fromWhen As Date, ByVal thruWhen As Date)
        Me.GetAuditDataAsync(userKey, RowKey, keyType, tableId, colId, nLimit, fromWhen, thruWhen, Nothing)
    End Sub
    
    Public Overloads Sub GetAuditDataAsync(ByVal userKey As System.Guid, ByVal RowKey As System.Guid, ByVal keyType As String, ByVal tableId As Integer, ByVal colId As Integer, ByVal nLimit As Integer, ByVal fromWhen As Date, ByVal thruWhen As Date, ByVal userState As Object)
        If (Me.GetAuditDataOperationCompleted Is Nothing) Then
            Me.GetAuditDataOperationCompleted = AddressOf Me.OnGetAuditDataOperationCompleted
        End If
        ' The same eight-value array as the blocking form; keep the three arrays in step when the
        ' operation changes.
        Me.InvokeAsync("GetAuditData", New Object() {userKey, RowKey, keyType, tableId, colId, nLimit, fromWhen, thruWhen}, Me.GetAuditDataOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAuditDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAuditDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The audit DataSet reaches handlers inside GetAuditDataCompletedEventArgs, built from
            ' the forwarded Results.
            RaiseEvent GetAuditDataCompleted(Me, New GetAuditDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a user string and returns a DataSet. The element is named sUser after the parameter.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetUserMenuData", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserMenuData(ByVal sUser As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("GetUserMenuData", New Object() {sUser})
        ' A Nothing response element yields a Nothing DataSet rather than an empty one.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginGetUserMenuData(ByVal sUser As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetUserMenuData", New Object() {sUser}, callback, asyncState)
    End Function
    
    Public Function EndGetUserMenuData(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub GetUserMenuDataAsync(ByVal sUser As String)
        Me.GetUserMenuDataAsync(sUser, Nothing)
    End Sub
    
    ''' <summary>
    ''' Each instance keeps one shared completion delegate for this operation, created on first use.
    ''' </summary>
    Public Overloads Sub GetUserMenuDataAsync(ByVal sUser As String, ByVal userState As Object)
        If (Me.GetUserMenuDataOperationCompleted Is Nothing) Then
            Me.GetUserMenuDataOperationCompleted = AddressOf Me.OnGetUserMenuDataOperationCompleted
        End If
        Me.InvokeAsync("GetUserMenuData", New Object() {sUser}, Me.GetUserMenuDataOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserMenuDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUserMenuDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserMenuDataCompleted(Me, New GetUserMenuDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The XmlElement attribute makes theFileData travel as base64 text, four characters for every
    ''' three bytes: a 3000-byte file becomes 4000 characters. The Begin and Async forms carry no
    ''' such attribute but are encoded the same way, because all three look up this method's
    ''' metadata by its name string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/CheckInFileImageData", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckInFileImageData(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal theFileData() As Byte, ByVal binMethod As String) As Boolean
        ' The whole byte array is held in memory and encoded into a single request. The proxy sets
        ' no size limit of its own.
        Dim results() As Object = Me.Invoke("CheckInFileImageData", New Object() {theFileData, binMethod})
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Returns at once; the file bytes are encoded and sent in the background.
    ''' </summary>
    Public Function BeginCheckInFileImageData(ByVal theFileData() As Byte, ByVal binMethod As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CheckInFileImageData", New Object() {theFileData, binMethod}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any failure, such as a transport error on a large upload, and otherwise returns the
    ''' service's Boolean.
    ''' </summary>
    Public Function EndCheckInFileImageData(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub CheckInFileImageDataAsync(ByVal theFileData() As Byte, ByVal binMethod As String)
        Me.CheckInFileImageDataAsync(theFileData, binMethod, Nothing)
    End Sub
    
    Public Overloads Sub CheckInFileImageDataAsync(ByVal theFileData() As Byte, ByVal binMethod As String, ByVal userState As Object)
        If (Me.CheckInFileImageDataOperationCompleted Is Nothing) Then
            Me.CheckInFileImageDataOperationCompleted = AddressOf Me.OnCheckInFileImageDataOperationCompleted
        End If
        ' The byte array goes in by reference, so the caller should leave it untouched until the
        ' completion event fires.
        Me.InvokeAsync("CheckInFileImageData", New Object() {theFileData, binMethod}, Me.CheckInFileImageDataOperationCompleted, userState)
    End Sub
    
    Private Sub OnCheckInFileImageDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.CheckInFileImageDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CheckInFileImageDataCompleted(Me, New CheckInFileImageDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a file key and a hash string and returns the Integer the service computes. The hash is
    ''' sent exactly as supplied, so its text format is up to the caller.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/VerifyCurrentFileHash", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VerifyCurrentFileHash(ByVal fileKey As String, ByVal md5Hash As String) As Integer
        ' fileKey first, then md5Hash, matching the signature for positional binding.
        Dim results() As Object = Me.Invoke("VerifyCurrentFileHash", New Object() {fileKey, md5Hash})
        ' CType unboxes the Integer. What particular values mean is set by the service.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Uses the same two strings, followed by callback and asyncState.
    ''' </summary>
    Public Function BeginVerifyCurrentFileHash(ByVal fileKey As String, ByVal md5Hash As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("VerifyCurrentFileHash", New Object() {fileKey, md5Hash}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The blocking half of the Begin/End pair. It waits for completion if needed and rethrows the
    ''' call's error.
    ''' </summary>
    Public Function EndVerifyCurrentFileHash(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub VerifyCurrentFileHashAsync(ByVal fileKey As String, ByVal md5Hash As String)
        Me.VerifyCurrentFileHashAsync(fileKey, md5Hash, Nothing)
    End Sub
    
    Public Overloads Sub VerifyCurrentFileHashAsync(ByVal fileKey As String, ByVal md5Hash As String, ByVal userState As Object)
        If (Me.VerifyCurrentFileHashOperationCompleted Is Nothing) Then
            Me.VerifyCurrentFileHashOperationCompleted = AddressOf Me.OnVerifyCurrentFileHashOperationCompleted
        End If
        ' The two strings are packed fresh for each call; completion goes through
        ' OnVerifyCurrentFileHashOperationCompleted below.
        Me.InvokeAsync("VerifyCurrentFileHash", New Object() {fileKey, md5Hash}, Me.VerifyCurrentFileHashOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Last completion handler of the pattern: the Integer result, any error and the userState
    ''' reach VerifyCurrentFileHashCompleted handlers together.
    ''' </summary>
    Private Sub OnVerifyCurrentFileHashOperationCompleted(ByVal arg As Object)
        If (Not (Me.VerifyCurrentFileHashCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Event args are built only when a handler is attached; otherwise the Integer result
            ' is discarded.
            RaiseEvent VerifyCurrentFileHashCompleted(Me, New VerifyCurrentFileHashCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
