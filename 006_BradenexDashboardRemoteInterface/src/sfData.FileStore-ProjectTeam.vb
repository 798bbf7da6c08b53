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
    ''' The byte array is sent as base64 text, which grows the body by about a third. For
    ''' example, a 3,000,000-byte file becomes 4,000,000 characters before the envelope is
    ''' added.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/StoreFileImageData", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function StoreFileImageData(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal theFileData() As Byte, ByVal binMethod As String) As Boolean
        ' Invoke finds this method by the operation name to read its parameters and header
        ' rules, so the string must equal the method name. Renaming one without the other
        ' breaks the call. The object array must list the arguments in parameter order.
        Dim results() As Object = Me.Invoke("StoreFileImageData", New Object() {theFileData, binMethod})
        ' Invoke returns the reply's output values as an object array with the operation's return
        ' value first, so index 0 holds the server's Boolean. Invoke blocks the calling thread
        ' until the reply arrives or the inherited Timeout, in milliseconds, expires. A SOAP fault
        ' or transport error is thrown from Invoke, so this line is not reached.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' This returns at once, and the callback may run on another thread when the reply arrives.
    ''' EndStoreFileImageData must be called with the returned IAsyncResult to get the result or
    ''' the error.
    ''' </summary>
    Public Function BeginStoreFileImageData(ByVal theFileData() As Byte, ByVal binMethod As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' asyncState is not sent to the server. It comes back as the AsyncState of the returned
        ' IAsyncResult, so the callback can use it to recover its own context. Passing Nothing as
        ' callback is allowed; the caller then calls EndStoreFileImageData, which waits, or waits
        ' on AsyncWaitHandle first.
        Return Me.BeginInvoke("StoreFileImageData", New Object() {theFileData, binMethod}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Call this once for each IAsyncResult returned by BeginStoreFileImageData, from the callback
    ''' or from any other thread. If the call has not finished, EndInvoke waits for it, so Begin
    ''' followed at once by End behaves like the blocking StoreFileImageData.
    ''' </summary>
    Public Function EndStoreFileImageData(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' EndInvoke rethrows any fault the server returned, so the cast below runs only on a
        ' successful reply.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Only index 0 is read, because this operation has no ByRef parameters and the reply holds
        ' nothing else.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' With Nothing as userState, the completed handler cannot tell this call from others started
    ''' the same way. Use the three-argument overload when several uploads may overlap or one has to
    ''' be picked out by CancelAsync.
    ''' </summary>
    Public Overloads Sub StoreFileImageDataAsync(ByVal theFileData() As Byte, ByVal binMethod As String)
        Me.StoreFileImageDataAsync(theFileData, binMethod, Nothing)
    End Sub
    
    ''' <summary>
    ''' Nothing is returned here. The Boolean reply, an error or a cancellation arrives later
    ''' through the StoreFileImageDataCompleted event. A handler attached after this call but before
    ''' the reply is read still receives it, because the handler list is checked only when the reply
    ''' comes back.
    ''' </summary>
    Public Overloads Sub StoreFileImageDataAsync(ByVal theFileData() As Byte, ByVal binMethod As String, ByVal userState As Object)
        ' The completion delegate is built once per instance and reused by every later call of
        ' this operation. All calls share the one handler and are told apart only by
        ' userState.
        If (Me.StoreFileImageDataOperationCompleted Is Nothing) Then
            ' The field holds a SendOrPostCallback. InvokeAsync posts it through the
            ' synchronization context that is current when the call starts. In a Windows Forms or
            ' WPF program the completed event is therefore raised on the thread that started the
            ' call, and a handler there may touch controls directly.
            Me.StoreFileImageDataOperationCompleted = AddressOf Me.OnStoreFileImageDataOperationCompleted
        End If
        ' InvokeAsync returns at once. userState identifies this call to the completed event
        ' and to CancelAsync, so overlapping calls need distinct userState objects.
        Me.InvokeAsync("StoreFileImageData", New Object() {theFileData, binMethod}, Me.StoreFileImageDataOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives, as a plain Object to fit the SendOrPostCallback signature, the
    ''' InvokeCompletedEventArgs that InvokeAsync built from the reply. It turns that into the
    ''' operation's own event arguments.
    ''' </summary>
    Private Sub OnStoreFileImageDataOperationCompleted(ByVal arg As Object)
        ' If no handler is attached to the completed event, the result and any error of the
        ' call are dropped without notice.
        If (Not (Me.StoreFileImageDataCompletedEvent) Is Nothing) Then
            ' invokeArgs.Results is the same reply array the blocking form reads, with the Boolean
            ' at index 0. It is handed on whole to the event arguments below.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed along rather than thrown here, so a handler has
            ' to check them before reading the result.
            RaiseEvent StoreFileImageDataCompleted(Me, New StoreFileImageDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The header attribute names the member SessionHeaderValue of this class, and its value is
    ''' written as a SOAP header on each request. The name is matched as text, so renaming that
    ''' member makes the operations that list it fail at run time rather than at compile time. The
    ''' first string of the method attribute is the SOAPAction sent with the HTTP request. Literal
    ''' with Wrapped puts the parameters as child elements of one element named after the operation
    ''' in RequestNamespace. The server must expect the same action and namespaces, or it will not
    ''' accept the request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/StoreFileImage", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function StoreFileImage(ByVal theFileData As String) As Boolean
        ' Unlike StoreFileImageData, the content is sent as a plain string element, so it must
        ' already be text.
        Dim results() As Object = Me.Invoke("StoreFileImage", New Object() {theFileData})
        ' The string travels as element text, so characters such as < and & are escaped by the
        ' serializer and restored by the server's parser; the caller does not escape them itself.
        ' Only the Boolean at index 0 comes back.
        Return CType(results(0),Boolean)
    End Function
    
    Public Function BeginStoreFileImage(ByVal theFileData As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same operation name and one-element argument array as StoreFileImage. The
        ' IAsyncResult returned here is what EndStoreFileImage expects.
        Return Me.BeginInvoke("StoreFileImage", New Object() {theFileData}, callback, asyncState)
    End Function
    
    Public Function EndStoreFileImage(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' If the call started by BeginStoreFileImage is still running, EndInvoke waits here. An
        ' error from that call is raised on whichever thread calls this method, not on the thread
        ' that called BeginStoreFileImage.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub StoreFileImageAsync(ByVal theFileData As String)
        Me.StoreFileImageAsync(theFileData, Nothing)
    End Sub
    
    Public Overloads Sub StoreFileImageAsync(ByVal theFileData As String, ByVal userState As Object)
        If (Me.StoreFileImageOperationCompleted Is Nothing) Then
            Me.StoreFileImageOperationCompleted = AddressOf Me.OnStoreFileImageOperationCompleted
        End If
        ' CancelAsync with this same userState aborts the request. The completed event is then
        ' raised with Cancelled set instead of carrying a result.
        Me.InvokeAsync("StoreFileImage", New Object() {theFileData}, Me.StoreFileImageOperationCompleted, userState)
    End Sub
    
    Private Sub OnStoreFileImageOperationCompleted(ByVal arg As Object)
        ' Visual Basic keeps each event's handlers in a hidden field named after the event with
        ' the suffix Event. Testing that field skips building event arguments when nobody listens.
        If (Not (Me.StoreFileImageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through as received. This method
            ' only chooses the event type and raises it.
            RaiseEvent StoreFileImageCompleted(Me, New StoreFileImageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Both ds and the result are DataSets, which the serializer writes as the table schema
    ''' followed by a diffgram of the rows. Row states, and the original values of changed rows,
    ''' therefore go to the server along with current values.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetExtendedDocumentData", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExtendedDocumentData(ByVal ds As System.Data.DataSet, ByVal sType As String) As System.Data.DataSet
        ' The whole DataSet in ds is serialized into the request, so its size adds directly to
        ' the call. The reply is deserialized into a separate DataSet; ds is not updated in
        ' place.
        Dim results() As Object = Me.Invoke("GetExtendedDocumentData", New Object() {ds, sType})
        ' If the reply carries no DataSet, this returns Nothing rather than an empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' ds is read by the serializer while the request is sent, after this method may already have
    ''' returned. Leave ds unchanged until EndGetExtendedDocumentData returns.
    ''' </summary>
    Public Function BeginGetExtendedDocumentData(ByVal ds As System.Data.DataSet, ByVal sType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetExtendedDocumentData", New Object() {ds, sType}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The DataSet returned here is a new one built from the reply, not the ds passed to
    ''' BeginGetExtendedDocumentData.
    ''' </summary>
    Public Function EndGetExtendedDocumentData(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub GetExtendedDocumentDataAsync(ByVal ds As System.Data.DataSet, ByVal sType As String)
        Me.GetExtendedDocumentDataAsync(ds, sType, Nothing)
    End Sub
    
    Public Overloads Sub GetExtendedDocumentDataAsync(ByVal ds As System.Data.DataSet, ByVal sType As String, ByVal userState As Object)
        If (Me.GetExtendedDocumentDataOperationCompleted Is Nothing) Then
            Me.GetExtendedDocumentDataOperationCompleted = AddressOf Me.OnGetExtendedDocumentDataOperationCompleted
        End If
        ' The handler of GetExtendedDocumentDataCompleted finds the reply DataSet at index 0 of
        ' Results. As with the Begin form, ds should not be changed until that event is raised.
        Me.InvokeAsync("GetExtendedDocumentData", New Object() {ds, sType}, Me.GetExtendedDocumentDataOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetExtendedDocumentDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetExtendedDocumentDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetExtendedDocumentDataCompleted(Me, New GetExtendedDocumentDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The Guid is written in its standard hyphenated text form and forHours as an int element. The
    ''' serializer writes useMode as the character's numeric code, so 'W' travels as 87 rather than
    ''' as a letter, and the server must read it the same way.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/DocumentExclusive", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DocumentExclusive(ByVal DocMasterKey As System.Guid, ByVal forHours As Integer, ByVal useMode As Char) As Integer
        ' Nothing is checked on this side. A zero or negative forHours and any useMode
        ' character reach the server as given, and the Integer reply is returned unchanged.
        Dim results() As Object = Me.Invoke("DocumentExclusive", New Object() {DocMasterKey, forHours, useMode})
        ' The reply's int arrives boxed at index 0. CType unboxes it to Integer and returns it as
        ' is, without mapping any value to a meaning.
        Return CType(results(0),Integer)
    End Function
    
    Public Function BeginDocumentExclusive(ByVal DocMasterKey As System.Guid, ByVal forHours As Integer, ByVal useMode As Char, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Guid, Integer and Char are value types, so boxing them into the array copies them.
        ' Changing the caller's variables after this call does not change what is sent.
        Return Me.BeginInvoke("DocumentExclusive", New Object() {DocMasterKey, forHours, useMode}, callback, asyncState)
    End Function
    
    Public Function EndDocumentExclusive(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Reads the same single Integer from index 0 as the blocking form. Nothing is cached
        ' between Begin and End.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub DocumentExclusiveAsync(ByVal DocMasterKey As System.Guid, ByVal forHours As Integer, ByVal useMode As Char)
        Me.DocumentExclusiveAsync(DocMasterKey, forHours, useMode, Nothing)
    End Sub
    
    Public Overloads Sub DocumentExclusiveAsync(ByVal DocMasterKey As System.Guid, ByVal forHours As Integer, ByVal useMode As Char, ByVal userState As Object)
        If (Me.DocumentExclusiveOperationCompleted Is Nothing) Then
            Me.DocumentExclusiveOperationCompleted = AddressOf Me.OnDocumentExclusiveOperationCompleted
        End If
        ' The key, hours and mode values are fixed once InvokeAsync has the array. The Integer
        ' reply later sits at index 0 of the Results handed to DocumentExclusiveCompleted.
        Me.InvokeAsync("DocumentExclusive", New Object() {DocMasterKey, forHours, useMode}, Me.DocumentExclusiveOperationCompleted, userState)
    End Sub
    
    Private Sub OnDocumentExclusiveOperationCompleted(ByVal arg As Object)
        If (Not (Me.DocumentExclusiveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DocumentExclusiveCompleted(Me, New DocumentExclusiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' sID is the only argument besides the session header. The reply's Boolean is returned
    ''' unchanged, and this proxy keeps no record of which IDs it has marked.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/MarkDocumentForSave", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function MarkDocumentForSave(ByVal sID As String) As Boolean
        ' sID is sent as given; an empty or Nothing value is not rejected here.
        Dim results() As Object = Me.Invoke("MarkDocumentForSave", New Object() {sID})
        Return CType(results(0),Boolean)
    End Function
    
    Public Function BeginMarkDocumentForSave(ByVal sID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' sID is already placed in the argument array. Reassigning the caller's variable after
        ' this call has no effect on what is sent.
        Return Me.BeginInvoke("MarkDocumentForSave", New Object() {sID}, callback, asyncState)
    End Function
    
    Public Function EndMarkDocumentForSave(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub MarkDocumentForSaveAsync(ByVal sID As String)
        Me.MarkDocumentForSaveAsync(sID, Nothing)
    End Sub
    
    Public Overloads Sub MarkDocumentForSaveAsync(ByVal sID As String, ByVal userState As Object)
        If (Me.MarkDocumentForSaveOperationCompleted Is Nothing) Then
            Me.MarkDocumentForSaveOperationCompleted = AddressOf Me.OnMarkDocumentForSaveOperationCompleted
        End If
        Me.InvokeAsync("MarkDocumentForSave", New Object() {sID}, Me.MarkDocumentForSaveOperationCompleted, userState)
    End Sub
    
    Private Sub OnMarkDocumentForSaveOperationCompleted(ByVal arg As Object)
        If (Not (Me.MarkDocumentForSaveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent MarkDocumentForSaveCompleted(Me, New MarkDocumentForSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The reply's DataSet is built with whatever tables and columns the server's schema declares.
    ''' Code reading it depends on the server's layout, not on anything declared in this class.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetProjectSummary", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProjectSummary(ByVal projectID As String) As System.Data.DataSet
        ' If the reply carries no DataSet, this returns Nothing, so callers should test for it
        ' before reading tables.
        Dim results() As Object = Me.Invoke("GetProjectSummary", New Object() {projectID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginGetProjectSummary(ByVal projectID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form sends the same single projectID. EndGetProjectSummary returns the DataSet
        ' from index 0 of the reply.
        Return Me.BeginInvoke("GetProjectSummary", New Object() {projectID}, callback, asyncState)
    End Function
    
    Public Function EndGetProjectSummary(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub GetProjectSummaryAsync(ByVal projectID As String)
        Me.GetProjectSummaryAsync(projectID, Nothing)
    End Sub
    
    Public Overloads Sub GetProjectSummaryAsync(ByVal projectID As String, ByVal userState As Object)
        If (Me.GetProjectSummaryOperationCompleted Is Nothing) Then
            Me.GetProjectSummaryOperationCompleted = AddressOf Me.OnGetProjectSummaryOperationCompleted
        End If
        Me.InvokeAsync("GetProjectSummary", New Object() {projectID}, Me.GetProjectSummaryOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetProjectSummaryOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetProjectSummaryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetProjectSummaryCompleted(Me, New GetProjectSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Only this operation marks the session header InOut. SessionHeaderValue is sent, then
    ''' replaced by the header in the reply, so after GetDataSet this instance may hold a
    ''' different session value than before. Every other call here only sends it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetDataSet", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSet(ByVal sID As String, ByVal sType As String) As System.Data.DataSet
        ' sID and sType are sent unchecked. A wrong sType fails only on the server side, and
        ' that failure surfaces here as an exception from Invoke.
        Dim results() As Object = Me.Invoke("GetDataSet", New Object() {sID, sType})
        ' By the time this line runs, Invoke has already parsed the reply and written its session
        ' header into SessionHeaderValue.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginGetDataSet(ByVal sID As String, ByVal sType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin, End and event forms look up the same GetDataSet method by name, so they
        ' inherit the InOut header. They also replace SessionHeaderValue when their reply is read,
        ' which can happen on another thread.
        Return Me.BeginInvoke("GetDataSet", New Object() {sID, sType}, callback, asyncState)
    End Function
    
    Public Function EndGetDataSet(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Besides returning the DataSet, the EndInvoke call above is where the reply's session
        ' header is written back into this instance for the Begin form.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub GetDataSetAsync(ByVal sID As String, ByVal sType As String)
        Me.GetDataSetAsync(sID, sType, Nothing)
    End Sub
    
    Public Overloads Sub GetDataSetAsync(ByVal sID As String, ByVal sType As String, ByVal userState As Object)
        If (Me.GetDataSetOperationCompleted Is Nothing) Then
            Me.GetDataSetOperationCompleted = AddressOf Me.OnGetDataSetOperationCompleted
        End If
        ' Each GetDataSet reply replaces SessionHeaderValue. When calls overlap on one instance,
        ' the last reply read decides the value that later calls of any operation here send.
        Me.InvokeAsync("GetDataSet", New Object() {sID, sType}, Me.GetDataSetOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataSetOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataSetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataSetCompleted(Me, New GetDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The DataSet at index 0 is handed to the caller as is. This proxy keeps no copy, so each call
    ''' fetches the team again from the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetProjectTeam", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProjectTeam(ByVal forProject As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("GetProjectTeam", New Object() {forProject})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginGetProjectTeam(ByVal forProject As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Only forProject goes into the argument array. The callback and asyncState stay on this
        ' side.
        Return Me.BeginInvoke("GetProjectTeam", New Object() {forProject}, callback, asyncState)
    End Function
    
    Public Function EndGetProjectTeam(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub GetProjectTeamAsync(ByVal forProject As String)
        Me.GetProjectTeamAsync(forProject, Nothing)
    End Sub
    
    Public Overloads Sub GetProjectTeamAsync(ByVal forProject As String, ByVal userState As Object)
        If (Me.GetProjectTeamOperationCompleted Is Nothing) Then
            Me.GetProjectTeamOperationCompleted = AddressOf Me.OnGetProjectTeamOperationCompleted
        End If
        ' The team DataSet reaches the GetProjectTeamCompleted handler at index 0 of Results,
        ' raised on the context captured at this call.
        Me.InvokeAsync("GetProjectTeam", New Object() {forProject}, Me.GetProjectTeamOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetProjectTeamOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetProjectTeamCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetProjectTeamCompleted(Me, New GetProjectTeamCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetProjectLocation", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProjectLocation(ByVal forProject As String, ByRef latitude As String, ByRef longitude As String, ByRef zipCode As String, ByRef addr1 As String) As Boolean
        ' The ByRef strings are sent in the request as well as returned, so whatever the
        ' caller holds in latitude, longitude, zipCode and addr1 goes to the server. The reply
        ' array keeps request order after the return value: index 0 is the Boolean result and
        ' 1 to 4 are the four location strings.
        Dim results() As Object = Me.Invoke("GetProjectLocation", New Object() {forProject, latitude, longitude, zipCode, addr1})
        ' Each ByRef argument is overwritten from the reply whenever the call returns without
        ' throwing, whatever the Boolean result, so the caller's previous value does not
        ' survive.
        latitude = CType(results(1),String)
        ' The casts must follow the reply order. Swapping two indexes would silently exchange
        ' values, for example putting the zip code into longitude, because all four are strings
        ' and no cast fails.
        longitude = CType(results(2),String)
        zipCode = CType(results(3),String)
        addr1 = CType(results(4),String)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' In this form the four location values are ByVal and are only sent. The values the server
    ''' returns reach the caller only through EndGetProjectLocation.
    ''' </summary>
    Public Function BeginGetProjectLocation(ByVal forProject As String, ByVal latitude As String, ByVal longitude As String, ByVal zipCode As String, ByVal addr1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The four location strings sit at positions 1 to 4 of the argument array, matching the
        ' indexes EndGetProjectLocation reads back from the reply.
        Return Me.BeginInvoke("GetProjectLocation", New Object() {forProject, latitude, longitude, zipCode, addr1}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pass the IAsyncResult returned by BeginGetProjectLocation. The ByRef arguments receive
    ''' reply elements 1 to 4 in the same order as the blocking form.
    ''' </summary>
    Public Function EndGetProjectLocation(ByVal asyncResult As System.IAsyncResult, ByRef latitude As String, ByRef longitude As String, ByRef zipCode As String, ByRef addr1 As String) As Boolean
        ' Blocks if the call has not finished. The copies below run only when EndInvoke returns
        ' without throwing, so on error the caller's variables keep their previous values.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        latitude = CType(results(1),String)
        longitude = CType(results(2),String)
        zipCode = CType(results(3),String)
        addr1 = CType(results(4),String)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' The location values are sent as given. In this form the returned values arrive only in
    ''' the Results array handed to GetProjectLocationCompletedEventArgs.
    ''' </summary>
    Public Overloads Sub GetProjectLocationAsync(ByVal forProject As String, ByVal latitude As String, ByVal longitude As String, ByVal zipCode As String, ByVal addr1 As String)
        Me.GetProjectLocationAsync(forProject, latitude, longitude, zipCode, addr1, Nothing)
    End Sub
    
    Public Overloads Sub GetProjectLocationAsync(ByVal forProject As String, ByVal latitude As String, ByVal longitude As String, ByVal zipCode As String, ByVal addr1 As String, ByVal userState As Object)
        If (Me.GetProjectLocationOperationCompleted Is Nothing) Then
            Me.GetProjectLocationOperationCompleted = AddressOf Me.OnGetProjectLocationOperationCompleted
        End If
        ' The location values go to the server, while userState stays on this side and comes back
        ' only in the completed event.
        Me.InvokeAsync("GetProjectLocation", New Object() {forProject, latitude, longitude, zipCode, addr1}, Me.GetProjectLocationOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetProjectLocationOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetProjectLocationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetProjectLocationCompleted(Me, New GetProjectLocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' One string goes in and one DataSet comes out at index 0. No parameter here is ByRef, so the
    ''' reply array holds only that one value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetCompetitiveBidResults", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCompetitiveBidResults(ByVal forProject As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("GetCompetitiveBidResults", New Object() {forProject})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginGetCompetitiveBidResults(ByVal forProject As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The call is identified to the server only by the operation name and forProject.
        ' asyncState never leaves this side.
        Return Me.BeginInvoke("GetCompetitiveBidResults", New Object() {forProject}, callback, asyncState)
    End Function
    
    Public Function EndGetCompetitiveBidResults(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet object taken from index 0 of the reply as it stands. Nothing further
        ' is done to it here.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub GetCompetitiveBidResultsAsync(ByVal forProject As String)
        Me.GetCompetitiveBidResultsAsync(forProject, Nothing)
    End Sub
    
    Public Overloads Sub GetCompetitiveBidResultsAsync(ByVal forProject As String, ByVal userState As Object)
        If (Me.GetCompetitiveBidResultsOperationCompleted Is Nothing) Then
            Me.GetCompetitiveBidResultsOperationCompleted = AddressOf Me.OnGetCompetitiveBidResultsOperationCompleted
        End If
        ' The bid results arrive in the GetCompetitiveBidResultsCompleted handler at index 0 of
        ' Results. This happens only if a handler is attached when the reply is read.
        Me.InvokeAsync("GetCompetitiveBidResults", New Object() {forProject}, Me.GetCompetitiveBidResultsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCompetitiveBidResultsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCompetitiveBidResultsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCompetitiveBidResultsCompleted(Me, New GetCompetitiveBidResultsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Only a Boolean comes back. Values the server assigns while saving do not reach ds through
    ''' this call, so the caller has to fetch the data again to see them.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/SaveProjectTeam", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveProjectTeam(ByVal ds As PMData, ByVal forProject As String) As Boolean
        ' The PMData instance is serialized whole into the request, together with forProject.
        Dim results() As Object = Me.Invoke("SaveProjectTeam", New Object() {ds, forProject})
        ' A False reply is returned as an ordinary value, while only a fault or transport problem
        ' raises an exception. Callers therefore have to test the Boolean as well as handle
        ' errors.
        Return CType(results(0),Boolean)
    End Function
    
    Public Function BeginSaveProjectTeam(ByVal ds As PMData, ByVal forProject As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SaveProjectTeam", New Object() {ds, forProject}, callback, asyncState)
    End Function
    
    Public Function EndSaveProjectTeam(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The Boolean at index 0 is the same reply the blocking SaveProjectTeam returns.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub SaveProjectTeamAsync(ByVal ds As PMData, ByVal forProject As String)
        Me.SaveProjectTeamAsync(ds, forProject, Nothing)
    End Sub
    
    Public Overloads Sub SaveProjectTeamAsync(ByVal ds As PMData, ByVal forProject As String, ByVal userState As Object)
        If (Me.SaveProjectTeamOperationCompleted Is Nothing) Then
            Me.SaveProjectTeamOperationCompleted = AddressOf Me.OnSaveProjectTeamOperationCompleted
        End If
        Me.InvokeAsync("SaveProjectTeam", New Object() {ds, forProject}, Me.SaveProjectTeamOperationCompleted, userState)
    End Sub
    
    Private Sub OnSaveProjectTeamOperationCompleted(ByVal arg As Object)
        ' This callback runs in the context captured when SaveProjectTeamAsync was called, so a
        ' handler may update the user interface that started the save.
        If (Not (Me.SaveProjectTeamCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SaveProjectTeamCompleted(Me, New SaveProjectTeamCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' forDocType is written as a Guid in hyphenated text form, after the two strings, in parameter
    ''' order. The DataSet reply is returned from index 0.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetPartConfigForField", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPartConfigForField(ByVal forField As String, ByVal inTable As String, ByVal forDocType As System.Guid) As System.Data.DataSet
        ' forField and inTable are sent as given. Nothing here checks that the field exists in
        ' the table or belongs to forDocType.
        Dim results() As Object = Me.Invoke("GetPartConfigForField", New Object() {forField, inTable, forDocType})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginGetPartConfigForField(ByVal forField As String, ByVal inTable As String, ByVal forDocType As System.Guid, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order must stay forField, inTable, forDocType. Swapping the first two
        ' entries would still compile and serialize, sending each string under the other's element
        ' name.
        Return Me.BeginInvoke("GetPartConfigForField", New Object() {forField, inTable, forDocType}, callback, asyncState)
    End Function
    
    Public Function EndGetPartConfigForField(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Like the blocking form, this returns the DataSet taken from index 0 of the reply.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub GetPartConfigForFieldAsync(ByVal forField As String, ByVal inTable As String, ByVal forDocType As System.Guid)
        Me.GetPartConfigForFieldAsync(forField, inTable, forDocType, Nothing)
    End Sub
    
    Public Overloads Sub GetPartConfigForFieldAsync(ByVal forField As String, ByVal inTable As String, ByVal forDocType As System.Guid, ByVal userState As Object)
        If (Me.GetPartConfigForFieldOperationCompleted Is Nothing) Then
            Me.GetPartConfigForFieldOperationCompleted = AddressOf Me.OnGetPartConfigForFieldOperationCompleted
        End If
        ' InvokeAsync posts the reply to OnGetPartConfigForFieldOperationCompleted through the
        ' delegate field set just above, on the context captured at this call.
        Me.InvokeAsync("GetPartConfigForField", New Object() {forField, inTable, forDocType}, Me.GetPartConfigForFieldOperationCompleted, userState)
    End Sub
    
End Class
