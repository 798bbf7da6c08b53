' Wraps a set of remote SOAP operations as methods on an HTTP client proxy, so callers pass
' strings, dates, datasets and flags to a web service without building messages themselves. Most
' operations come in three forms, and each form uses the inherited protocol machinery: a blocking
' call through Invoke, a Begin/End pair through BeginInvoke and EndInvoke, and an event-based call
' through InvokeAsync. For the event-based form, completion goes to a private
' OnXOperationCompleted handler, which raises a public XCompleted event. The SessionHeaderValue
' member is the state these operations share. Authenticate fills it from the reply, LogEvent and
' JoinASPNET both send it and replace it, and every other operation sends it with its request. As
' a result, the header each call sends is whatever the last Authenticate, LogEvent or JoinASPNET
' call left there.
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
    ''' Receives the completion of an event-based GetSOVCommitmentMap call. InvokeAsync passes the
    ''' outcome as a plain Object, and this handler re-wraps it in the operation's own event-args
    ''' type.
    ''' </summary>
    Private Sub OnGetSOVCommitmentMapOperationCompleted(ByVal arg As Object)
        ' VB keeps an event's subscribers in a hidden field whose name ends in Event. When no
        ' handler is attached, that field is Nothing, and the finished call's result, error and
        ' cancel flag are dropped with no notice.
        If (Not (Me.GetSOVCommitmentMapCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The results array, any exception from the call and the caller's userState are passed
            ' on together. Error and Cancelled tell a handler whether the results array holds a
            ' usable reply.
            RaiseEvent GetSOVCommitmentMapCompleted(Me, New GetSOVCommitmentMapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The SoapHeader attribute uses the default In direction, so the SessionHeaderValue member is
    ''' serialized into the request envelope. The SoapDocumentMethod attribute sets the SOAP action,
    ''' the namespaces and literal, wrapped encoding, so the parameter names become element names in
    ''' the message body.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetSOVPeriodWorkAmounts", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSOVPeriodWorkAmounts(ByVal forProject As String, ByVal from As Date, ByVal through As Date) As WXData
        ' Invoke matches arguments to the operation's parameters by position. Reordering either
        ' the signature or this array therefore changes what the service receives. The from and
        ' through values are sent as XML date-times.
        Dim results() As Object = Me.Invoke("GetSOVPeriodWorkAmounts", New Object() {forProject, from, through})
        ' In a wrapped response, the return value is the first element of the results array. The
        ' cast throws InvalidCastException if that element did not deserialize to WXData.
        Return CType(results(0),WXData)
    End Function
    
    ''' <summary>
    ''' Starts the same request without blocking. The callback runs when the reply arrives, and
    ''' asyncState comes back through the returned IAsyncResult.
    ''' </summary>
    Public Function BeginGetSOVPeriodWorkAmounts(ByVal forProject As String, ByVal from As Date, ByVal through As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSOVPeriodWorkAmounts", New Object() {forProject, from, through}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must receive the IAsyncResult returned by BeginGetSOVPeriodWorkAmounts. EndInvoke waits for
    ''' the reply and rethrows any failure of the call, so exceptions surface here rather than in
    ''' the Begin method.
    ''' </summary>
    Public Function EndGetSOVPeriodWorkAmounts(ByVal asyncResult As System.IAsyncResult) As WXData
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),WXData)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so a completion handler cannot tell overlapping calls of this
    ''' operation apart.
    ''' </summary>
    Public Overloads Sub GetSOVPeriodWorkAmountsAsync(ByVal forProject As String, ByVal from As Date, ByVal through As Date)
        Me.GetSOVPeriodWorkAmountsAsync(forProject, from, through, Nothing)
    End Sub
    
    Public Overloads Sub GetSOVPeriodWorkAmountsAsync(ByVal forProject As String, ByVal from As Date, ByVal through As Date, ByVal userState As Object)
        ' The completion delegate is created on first use and cached in a field. Every later call
        ' then reuses the same instance instead of allocating a new one.
        If (Me.GetSOVPeriodWorkAmountsOperationCompleted Is Nothing) Then
            Me.GetSOVPeriodWorkAmountsOperationCompleted = AddressOf Me.OnGetSOVPeriodWorkAmountsOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply arrives, it calls the cached delegate
        ' through the synchronization context captured when the call started, such as a UI thread,
        ' and that delegate raises GetSOVPeriodWorkAmountsCompleted.
        Me.InvokeAsync("GetSOVPeriodWorkAmounts", New Object() {forProject, from, through}, Me.GetSOVPeriodWorkAmountsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Casts the Object argument back to InvokeCompletedEventArgs. It raises the typed event only
    ''' when at least one handler is subscribed.
    ''' </summary>
    Private Sub OnGetSOVPeriodWorkAmountsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSOVPeriodWorkAmountsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSOVPeriodWorkAmountsCompleted(Me, New GetSOVPeriodWorkAmountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a WXData instance and a project identifier. The whole dataset is serialized into the
    ''' request body, alongside the session header.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/SaveSOVCommitmentMap", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveSOVCommitmentMap(ByVal dsMap As WXData, ByVal forProject As String) As Boolean
        Dim results() As Object = Me.Invoke("SaveSOVCommitmentMap", New Object() {dsMap, forProject})
        ' CType turns the first result element into a Boolean. An element that is Nothing would
        ' also come back as False, so the caller cannot tell the two apart.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' The argument array is built in the same order as the blocking call, dsMap then forProject,
    ''' so both forms send identical messages.
    ''' </summary>
    Public Function BeginSaveSOVCommitmentMap(ByVal dsMap As WXData, ByVal forProject As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SaveSOVCommitmentMap", New Object() {dsMap, forProject}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pairs with BeginSaveSOVCommitmentMap. It rethrows any failure and converts the reply exactly
    ''' as the blocking form does.
    ''' </summary>
    Public Function EndSaveSOVCommitmentMap(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub SaveSOVCommitmentMapAsync(ByVal dsMap As WXData, ByVal forProject As String)
        Me.SaveSOVCommitmentMapAsync(dsMap, forProject, Nothing)
    End Sub
    
    Public Overloads Sub SaveSOVCommitmentMapAsync(ByVal dsMap As WXData, ByVal forProject As String, ByVal userState As Object)
        ' Fills the delegate field lazily, as the other event-based overloads do, so
        ' SaveSOVCommitmentMap completions always go to their own handler.
        If (Me.SaveSOVCommitmentMapOperationCompleted Is Nothing) Then
            Me.SaveSOVCommitmentMapOperationCompleted = AddressOf Me.OnSaveSOVCommitmentMapOperationCompleted
        End If
        Me.InvokeAsync("SaveSOVCommitmentMap", New Object() {dsMap, forProject}, Me.SaveSOVCommitmentMapOperationCompleted, userState)
    End Sub
    
    Private Sub OnSaveSOVCommitmentMapOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the Boolean outcome of a save started this way is lost. Callers
        ' who need it must attach SaveSOVCommitmentMapCompleted before calling.
        If (Not (Me.SaveSOVCommitmentMapCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SaveSOVCommitmentMapCompleted(Me, New SaveSOVCommitmentMapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a plain DataSet rather than WXData or PMData, so callers reach the returned tables
    ''' by name or index.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetUnbilledProjectCOList", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnbilledProjectCOList(ByVal project As String) As DataSet
        Dim results() As Object = Me.Invoke("GetUnbilledProjectCOList", New Object() {project})
        ' An element that is Nothing stays Nothing after the cast. Callers must therefore handle a
        ' null DataSet as well as an empty one.
        Return CType(results(0),DataSet)
    End Function
    
    Public Function BeginGetUnbilledProjectCOList(ByVal project As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The single project argument is wrapped in a one-element array, matching the operation's
        ' one parameter.
        Return Me.BeginInvoke("GetUnbilledProjectCOList", New Object() {project}, callback, asyncState)
    End Function
    
    Public Function EndGetUnbilledProjectCOList(ByVal asyncResult As System.IAsyncResult) As DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),DataSet)
    End Function
    
    Public Overloads Sub GetUnbilledProjectCOListAsync(ByVal project As String)
        Me.GetUnbilledProjectCOListAsync(project, Nothing)
    End Sub
    
    Public Overloads Sub GetUnbilledProjectCOListAsync(ByVal project As String, ByVal userState As Object)
        ' Gives this operation its own cached delegate, so its replies never reach another
        ' operation's completion event.
        If (Me.GetUnbilledProjectCOListOperationCompleted Is Nothing) Then
            Me.GetUnbilledProjectCOListOperationCompleted = AddressOf Me.OnGetUnbilledProjectCOListOperationCompleted
        End If
        Me.InvokeAsync("GetUnbilledProjectCOList", New Object() {project}, Me.GetUnbilledProjectCOListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUnbilledProjectCOListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUnbilledProjectCOListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUnbilledProjectCOListCompleted(Me, New GetUnbilledProjectCOListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns nothing. The wrapped reply is still read for faults, and the attribute's default
    ''' direction still attaches SessionHeaderValue to the request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/CloseWebServiceSession", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseWebServiceSession()
        ' New Object(-1) {} builds an empty array, because an upper bound of -1 means zero
        ' elements. That matches an operation with no parameters.
        Me.Invoke("CloseWebServiceSession", New Object(-1) {})
    End Sub
    
    Public Function BeginCloseWebServiceSession(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CloseWebServiceSession", New Object(-1) {}, callback, asyncState)
    End Function
    
    Public Sub EndCloseWebServiceSession(ByVal asyncResult As System.IAsyncResult)
        ' There is no result to read, but EndInvoke must still be called to finish the call and
        ' surface any exception.
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub CloseWebServiceSessionAsync()
        Me.CloseWebServiceSessionAsync(Nothing)
    End Sub
    
    Public Overloads Sub CloseWebServiceSessionAsync(ByVal userState As Object)
        If (Me.CloseWebServiceSessionOperationCompleted Is Nothing) Then
            Me.CloseWebServiceSessionOperationCompleted = AddressOf Me.OnCloseWebServiceSessionOperationCompleted
        End If
        ' Sends the empty argument array, the same as the blocking and Begin forms.
        Me.InvokeAsync("CloseWebServiceSession", New Object(-1) {}, Me.CloseWebServiceSessionOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseWebServiceSessionOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseWebServiceSessionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' With no result to carry, this uses the plain AsyncCompletedEventArgs, which holds
            ' only the error, the cancel flag and userState.
            RaiseEvent CloseWebServiceSessionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Looks up data for a project through a document key. The two strings are sent in the order
    ''' DocKey, forProject.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetFBDataForProjectViaDoc", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFBDataForProjectViaDoc(ByVal DocKey As String, ByVal forProject As String) As PMData
        Dim results() As Object = Me.Invoke("GetFBDataForProjectViaDoc", New Object() {DocKey, forProject})
        ' The first result element is cast to PMData. An element that is Nothing stays Nothing.
        Return CType(results(0),PMData)
    End Function
    
    Public Function BeginGetFBDataForProjectViaDoc(ByVal DocKey As String, ByVal forProject As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same argument order as the blocking form, so both send the same body.
        Return Me.BeginInvoke("GetFBDataForProjectViaDoc", New Object() {DocKey, forProject}, callback, asyncState)
    End Function
    
    Public Function EndGetFBDataForProjectViaDoc(ByVal asyncResult As System.IAsyncResult) As PMData
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),PMData)
    End Function
    
    Public Overloads Sub GetFBDataForProjectViaDocAsync(ByVal DocKey As String, ByVal forProject As String)
        Me.GetFBDataForProjectViaDocAsync(DocKey, forProject, Nothing)
    End Sub
    
    Public Overloads Sub GetFBDataForProjectViaDocAsync(ByVal DocKey As String, ByVal forProject As String, ByVal userState As Object)
        ' Creates the completion delegate once and reuses it for every later event-based call of
        ' GetFBDataForProjectViaDoc.
        If (Me.GetFBDataForProjectViaDocOperationCompleted Is Nothing) Then
            Me.GetFBDataForProjectViaDocOperationCompleted = AddressOf Me.OnGetFBDataForProjectViaDocOperationCompleted
        End If
        Me.InvokeAsync("GetFBDataForProjectViaDoc", New Object() {DocKey, forProject}, Me.GetFBDataForProjectViaDocOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFBDataForProjectViaDocOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetFBDataForProjectViaDocCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetFBDataForProjectViaDocCompleted(Me, New GetFBDataForProjectViaDocCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' With Direction Out, SessionHeaderValue is not sent with this request. Instead, it is
    ''' overwritten from the header in the reply, which makes this call the source of the header the
    ''' In-direction operations send afterwards.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/Authenticate", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Authenticate(ByVal sLoginName As String, ByVal sKey As String, ByVal lBlind As Boolean) As Boolean
        ' sLoginName, sKey and lBlind are passed by position. sKey travels in the SOAP body like
        ' any other argument.
        Dim results() As Object = Me.Invoke("Authenticate", New Object() {sLoginName, sKey, lBlind})
        ' The Boolean returned here comes from the message body. The header update is a separate
        ' step that happens while Invoke processes the reply envelope.
        Return CType(results(0),Boolean)
    End Function
    
    Public Function BeginAuthenticate(ByVal sLoginName As String, ByVal sKey As String, ByVal lBlind As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Authenticate", New Object() {sLoginName, sKey, lBlind}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pairs with BeginAuthenticate. Any failure of the call is rethrown here, and the reply is
    ''' converted as in the blocking form.
    ''' </summary>
    Public Function EndAuthenticate(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub AuthenticateAsync(ByVal sLoginName As String, ByVal sKey As String, ByVal lBlind As Boolean)
        Me.AuthenticateAsync(sLoginName, sKey, lBlind, Nothing)
    End Sub
    
    Public Overloads Sub AuthenticateAsync(ByVal sLoginName As String, ByVal sKey As String, ByVal lBlind As Boolean, ByVal userState As Object)
        ' Authenticate has its own cached delegate, so its completion goes only to
        ' AuthenticateCompleted.
        If (Me.AuthenticateOperationCompleted Is Nothing) Then
            Me.AuthenticateOperationCompleted = AddressOf Me.OnAuthenticateOperationCompleted
        End If
        Me.InvokeAsync("Authenticate", New Object() {sLoginName, sKey, lBlind}, Me.AuthenticateOperationCompleted, userState)
    End Sub
    
    Private Sub OnAuthenticateOperationCompleted(ByVal arg As Object)
        If (Not (Me.AuthenticateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args carry the Boolean reply. A handler should read it only when Error is
            ' Nothing and Cancelled is False.
            RaiseEvent AuthenticateCompleted(Me, New AuthenticateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' With Direction InOut, the current SessionHeaderValue is sent and then replaced with the
    ''' header from the reply. Logging an event can therefore give later calls a different header
    ''' value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/LogEvent", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function LogEvent(ByVal eID As Integer, ByVal eText As String, ByVal eType As String, ByVal eCode As Integer, ByVal eventHasEnded As Boolean) As Integer
        ' Five arguments are sent in a fixed order: eID, eText, eType, eCode, eventHasEnded. The
        ' Integer result comes from the first element, and an element that is Nothing would become
        ' 0.
        Dim results() As Object = Me.Invoke("LogEvent", New Object() {eID, eText, eType, eCode, eventHasEnded})
        Return CType(results(0),Integer)
    End Function
    
    Public Function BeginLogEvent(ByVal eID As Integer, ByVal eText As String, ByVal eType As String, ByVal eCode As Integer, ByVal eventHasEnded As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("LogEvent", New Object() {eID, eText, eType, eCode, eventHasEnded}, callback, asyncState)
    End Function
    
    Public Function EndLogEvent(ByVal asyncResult As System.IAsyncResult) As Integer
        ' The header exchange and the Integer conversion match the blocking form once EndInvoke
        ' has processed the reply.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub LogEventAsync(ByVal eID As Integer, ByVal eText As String, ByVal eType As String, ByVal eCode As Integer, ByVal eventHasEnded As Boolean)
        Me.LogEventAsync(eID, eText, eType, eCode, eventHasEnded, Nothing)
    End Sub
    
    Public Overloads Sub LogEventAsync(ByVal eID As Integer, ByVal eText As String, ByVal eType As String, ByVal eCode As Integer, ByVal eventHasEnded As Boolean, ByVal userState As Object)
        If (Me.LogEventOperationCompleted Is Nothing) Then
            Me.LogEventOperationCompleted = AddressOf Me.OnLogEventOperationCompleted
        End If
        ' The argument array keeps the same five-value order as LogEvent, so the event-based form
        ' sends the same body.
        Me.InvokeAsync("LogEvent", New Object() {eID, eText, eType, eCode, eventHasEnded}, Me.LogEventOperationCompleted, userState)
    End Sub
    
    Private Sub OnLogEventOperationCompleted(ByVal arg As Object)
        If (Not (Me.LogEventCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent LogEventCompleted(Me, New LogEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Also InOut: SessionHeaderValue is sent with the ID and ticket, then refreshed from whatever
    ''' header the reply carries.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/JoinASPNET", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function JoinASPNET(ByVal ID As String, ByVal ticket As String) As Boolean
        Dim results() As Object = Me.Invoke("JoinASPNET", New Object() {ID, ticket})
        ' The Boolean reply is converted as in the other Boolean operations, so an element that is
        ' Nothing reads as False.
        Return CType(results(0),Boolean)
    End Function
    
    Public Function BeginJoinASPNET(ByVal ID As String, ByVal ticket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("JoinASPNET", New Object() {ID, ticket}, callback, asyncState)
    End Function
    
    Public Function EndJoinASPNET(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub JoinASPNETAsync(ByVal ID As String, ByVal ticket As String)
        Me.JoinASPNETAsync(ID, ticket, Nothing)
    End Sub
    
    Public Overloads Sub JoinASPNETAsync(ByVal ID As String, ByVal ticket As String, ByVal userState As Object)
        ' JoinASPNET has its own cached delegate. Replies from JoinASPNET and Authenticate arrive
        ' through separate events, even though both update the same header member.
        If (Me.JoinASPNETOperationCompleted Is Nothing) Then
            Me.JoinASPNETOperationCompleted = AddressOf Me.OnJoinASPNETOperationCompleted
        End If
        Me.InvokeAsync("JoinASPNET", New Object() {ID, ticket}, Me.JoinASPNETOperationCompleted, userState)
    End Sub
    
    Private Sub OnJoinASPNETOperationCompleted(ByVal arg As Object)
        If (Not (Me.JoinASPNETCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JoinASPNETCompleted(Me, New JoinASPNETCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A parameterless call that still carries the session header. The String reply is returned as
    ''' is, and an element that is Nothing stays Nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/Hello", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Hello() As String
        Dim results() As Object = Me.Invoke("Hello", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginHello(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Hello", New Object(-1) {}, callback, asyncState)
    End Function
    
    Public Function EndHello(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub HelloAsync()
        Me.HelloAsync(Nothing)
    End Sub
    
    Public Overloads Sub HelloAsync(ByVal userState As Object)
        ' Creates the Hello completion delegate on first use. The call itself sends an empty
        ' argument array.
        If (Me.HelloOperationCompleted Is Nothing) Then
            Me.HelloOperationCompleted = AddressOf Me.OnHelloOperationCompleted
        End If
        Me.InvokeAsync("Hello", New Object(-1) {}, Me.HelloOperationCompleted, userState)
    End Sub
    
    Private Sub OnHelloOperationCompleted(ByVal arg As Object)
        If (Not (Me.HelloCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent HelloCompleted(Me, New HelloCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes no arguments and returns a Boolean. As with the other Boolean operations, an element
    ''' that is Nothing reads as False.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/VerifyWSS", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VerifyWSS() As Boolean
        Dim results() As Object = Me.Invoke("VerifyWSS", New Object(-1) {})
        Return CType(results(0),Boolean)
    End Function
    
    Public Function BeginVerifyWSS(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("VerifyWSS", New Object(-1) {}, callback, asyncState)
    End Function
    
    Public Function EndVerifyWSS(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Rethrows any failure of a VerifyWSS call started with BeginVerifyWSS, then converts the
        ' first result element to Boolean.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub VerifyWSSAsync()
        Me.VerifyWSSAsync(Nothing)
    End Sub
    
    Public Overloads Sub VerifyWSSAsync(ByVal userState As Object)
        If (Me.VerifyWSSOperationCompleted Is Nothing) Then
            Me.VerifyWSSOperationCompleted = AddressOf Me.OnVerifyWSSOperationCompleted
        End If
        Me.InvokeAsync("VerifyWSS", New Object(-1) {}, Me.VerifyWSSOperationCompleted, userState)
    End Sub
    
    Private Sub OnVerifyWSSOperationCompleted(ByVal arg As Object)
        If (Not (Me.VerifyWSSCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VerifyWSSCompleted(Me, New VerifyWSSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A parameterless call whose String reply is the first result element. The session header is
    ''' sent with it as with the other In-direction operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/Version", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Version() As String
        Dim results() As Object = Me.Invoke("Version", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginVersion(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Version", New Object(-1) {}, callback, asyncState)
    End Function
    
    Public Function EndVersion(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub VersionAsync()
        Me.VersionAsync(Nothing)
    End Sub
    
    Public Overloads Sub VersionAsync(ByVal userState As Object)
        If (Me.VersionOperationCompleted Is Nothing) Then
            Me.VersionOperationCompleted = AddressOf Me.OnVersionOperationCompleted
        End If
        Me.InvokeAsync("Version", New Object(-1) {}, Me.VersionOperationCompleted, userState)
    End Sub
    
    Private Sub OnVersionOperationCompleted(ByVal arg As Object)
        ' Raises VersionCompleted only when someone is subscribed. Otherwise the reply is
        ' discarded.
        If (Not (Me.VersionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VersionCompleted(Me, New VersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns the service's Integer reply. The client does not adjust it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/UTCOffset", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UTCOffset() As Integer
        Dim results() As Object = Me.Invoke("UTCOffset", New Object(-1) {})
        ' CType turns an element that is Nothing into 0, which looks the same as a real zero
        ' reply.
        Return CType(results(0),Integer)
    End Function
    
    Public Function BeginUTCOffset(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UTCOffset", New Object(-1) {}, callback, asyncState)
    End Function
    
    Public Function EndUTCOffset(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub UTCOffsetAsync()
        Me.UTCOffsetAsync(Nothing)
    End Sub
    
    Public Overloads Sub UTCOffsetAsync(ByVal userState As Object)
        ' UTCOffset has its own cached delegate, so its Integer reply reaches only
        ' UTCOffsetCompleted.
        If (Me.UTCOffsetOperationCompleted Is Nothing) Then
            Me.UTCOffsetOperationCompleted = AddressOf Me.OnUTCOffsetOperationCompleted
        End If
        Me.InvokeAsync("UTCOffset", New Object(-1) {}, Me.UTCOffsetOperationCompleted, userState)
    End Sub
    
    Private Sub OnUTCOffsetOperationCompleted(ByVal arg As Object)
        If (Not (Me.UTCOffsetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UTCOffsetCompleted(Me, New UTCOffsetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends the session header with an empty argument list, like the other parameterless
    ''' operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/IntegratedAccounting", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function IntegratedAccounting() As String
        ' There is no Begin/End pair or Async overload next to this method, so
        ' IntegratedAccounting can only be called as a blocking request. Its String reply comes
        ' from the first results element.
        Dim results() As Object = Me.Invoke("IntegratedAccounting", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
End Class
