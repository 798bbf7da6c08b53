' A client-side SOAP proxy exposes each remote operation in three forms: a blocking call, a
' Begin/End pair built on IAsyncResult, and an event-based Async call that reports through a
' Completed event. Every form passes the operation name and an object array of arguments to the
' base protocol's Invoke, BeginInvoke or InvokeAsync. The reply comes back as an object array: the
' first slot holds the return value and later slots hold the values for ByRef parameters. Methods
' marked with the session header attribute send whatever the SessionHeaderValue member holds at
' call time as a SOAP header. In the upload path, StartUpload yields an UploadSessionControl,
' UploadChunk sends it with each chunk and takes back a replacement, and
' StoreUploadedDocMasterOfficeData receives two such controls.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class sfData
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Finishes a SetAlertNotificationSent call started asynchronously. EndInvoke waits for the
    ''' reply if it has not yet arrived, and it rethrows any fault raised during the call, so the
    ''' cast below runs only after a successful reply. The IAsyncResult must be the one this proxy
    ''' returned when the call began.
    ''' </summary>
    Public Function EndSetAlertNotificationSent(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot 0 is the unwrapped return element, and CType unboxes it to Boolean.
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' This overload passes Nothing as userState, so every completion it causes arrives with
    ''' UserState set to Nothing.
    ''' </summary>
    Public Overloads Sub SetAlertNotificationSentAsync(ByVal sID As String)
        Me.SetAlertNotificationSentAsync(sID, Nothing)
    End Sub

    Public Overloads Sub SetAlertNotificationSentAsync(ByVal sID As String, ByVal userState As Object)
        ' The completion delegate is created on first use and stored in the field. Later calls on
        ' this instance reuse it instead of allocating a new one.
        If (Me.SetAlertNotificationSentOperationCompleted Is Nothing) Then
            Me.SetAlertNotificationSentOperationCompleted = AddressOf Me.OnSetAlertNotificationSentOperationCompleted
        End If
        ' InvokeAsync returns at once. The base class posts the completion through the
        ' synchronization context that was current at this call, so with a UI context the
        ' Completed event is raised on the calling thread.
        Me.InvokeAsync("SetAlertNotificationSent", New Object() {sID}, Me.SetAlertNotificationSentOperationCompleted, userState)
    End Sub

    Private Sub OnSetAlertNotificationSentOperationCompleted(ByVal arg As Object)
        ' The hidden backing field of the Completed event is Nothing when no handler is attached.
        ' In that case the reply is dropped, including any error it carries.
        If (Not (Me.SetAlertNotificationSentCompletedEvent) Is Nothing) Then
            ' The base class hands over its InvokeCompletedEventArgs typed as Object. The cast
            ' recovers Results, Error, Cancelled and UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array goes to the typed event args unchanged. A fault or a
            ' cancellation travels in Error and Cancelled instead of being thrown here.
            RaiseEvent SetAlertNotificationSentCompleted(Me, New SetAlertNotificationSentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' These attributes give the SOAPAction, the request and response namespaces, wrapped literal
    ''' encoding and the session header. The Begin and Async forms pass only the string
    ''' "GetPermits", and the base class looks up this method's attributes by that name. Renaming
    ''' this method or changing its attributes therefore changes all three forms.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BeltaTor.com/sfPMS/sfData/GetPermits", RequestNamespace:="http://BeltaTor.com/sfPMS/sfData", ResponseNamespace:="http://BeltaTor.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function GetPermits(ucModule As String, ucFunction As String) As Integer
        ' Arguments are placed in the array in the same order as this method's parameters. The
        ' serializer maps them by position, so reordering one without the other sends values under
        ' the wrong element names.
        Dim results() As Object = Me.Invoke("GetPermits", New Object() {ucModule, ucFunction})
        ' A single Integer comes back, unboxed from slot 0.
        Return CType(results(0), Integer)
    End Function

    ''' <summary>
    ''' Returns immediately. The callback fires when the reply arrives, and asyncState travels on
    ''' the returned IAsyncResult so the callback can tell calls apart.
    ''' </summary>
    Public Function BeginGetPermits(ucModule As String, ucFunction As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetPermits", New Object() {ucModule, ucFunction}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Must receive the IAsyncResult from BeginGetPermits. Any fault from the call is thrown here
    ''' rather than in the callback.
    ''' </summary>
    Public Function EndGetPermits(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Integer)
    End Function

    ''' <summary>
    ''' Delegates to the full overload with a userState of Nothing.
    ''' </summary>
    Public Overloads Sub GetPermitsAsync(ucModule As String, ucFunction As String)
        Me.GetPermitsAsync(ucModule, ucFunction, Nothing)
    End Sub

    ''' <summary>
    ''' Results are reported through GetPermitsCompleted. No return value is produced here.
    ''' </summary>
    Public Overloads Sub GetPermitsAsync(ucModule As String, ucFunction As String, ByVal userState As Object)
        If (Me.GetPermitsOperationCompleted Is Nothing) Then
            Me.GetPermitsOperationCompleted = AddressOf Me.OnGetPermitsOperationCompleted
        End If
        ' Uses the same argument order as the blocking call, and the completion goes to the shared
        ' delegate set up just above.
        Me.InvokeAsync("GetPermits", New Object() {ucModule, ucFunction}, Me.GetPermitsOperationCompleted, userState)
    End Sub

    Private Sub OnGetPermitsOperationCompleted(ByVal arg As Object)
        ' With no subscribers to GetPermitsCompleted, the result of the call is discarded.
        If (Not (Me.GetPermitsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPermitsCompleted(Me, New GetPermitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same operation family as GetPermits, with four more context values. The two Guid values are
    ''' serialized as XML elements in their standard textual form.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BeltaTor.com/sfPMS/sfData/GetPermitsWithContext", RequestNamespace:="http://BeltaTor.com/sfPMS/sfData", ResponseNamespace:="http://BeltaTor.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function GetPermitsWithContext(ucModule As String, ucFunction As String, companyID As String, Project As String, docType As System.Guid, docReference As System.Guid) As Integer
        ' All six values must stay in parameter order, because the request elements are built by
        ' position from this array.
        Dim results() As Object = Me.Invoke("GetPermitsWithContext", New Object() {ucModule, ucFunction, companyID, Project, docType, docReference})
        Return CType(results(0), Integer)
    End Function

    ''' <summary>
    ''' Takes the same six values as the blocking form, plus the callback and state.
    ''' </summary>
    Public Function BeginGetPermitsWithContext(ucModule As String, ucFunction As String, companyID As String, Project As String, docType As System.Guid, docReference As System.Guid, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetPermitsWithContext", New Object() {ucModule, ucFunction, companyID, Project, docType, docReference}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Any SOAP fault from GetPermitsWithContext surfaces here as an exception.
    ''' </summary>
    Public Function EndGetPermitsWithContext(ByVal asyncResult As System.IAsyncResult) As Integer
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Integer)
    End Function

    Public Overloads Sub GetPermitsWithContextAsync(ucModule As String, ucFunction As String, companyID As String, Project As String, docType As System.Guid, docReference As System.Guid)
        Me.GetPermitsWithContextAsync(ucModule, ucFunction, companyID, Project, docType, docReference, Nothing)
    End Sub

    ''' <summary>
    ''' The completion delegate for this operation is separate from the one GetPermits uses, so
    ''' results from the two operations never cross.
    ''' </summary>
    Public Overloads Sub GetPermitsWithContextAsync(ucModule As String, ucFunction As String, companyID As String, Project As String, docType As System.Guid, docReference As System.Guid, ByVal userState As Object)
        If (Me.GetPermitsWithContextOperationCompleted Is Nothing) Then
            Me.GetPermitsWithContextOperationCompleted = AddressOf Me.OnGetPermitsWithContextOperationCompleted
        End If
        Me.InvokeAsync("GetPermitsWithContext", New Object() {ucModule, ucFunction, companyID, Project, docType, docReference}, Me.GetPermitsWithContextOperationCompleted, userState)
    End Sub

    Private Sub OnGetPermitsWithContextOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when no handler is attached.
        If (Not (Me.GetPermitsWithContextCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPermitsWithContextCompleted(Me, New GetPermitsWithContextCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' StartUpload returns the UploadSessionControl that the chunk calls carry. finalCompressed is
    ''' both sent in the request and read back from the reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BeltaTor.com/sfPMS/sfData/StartUpload", RequestNamespace:="http://BeltaTor.com/sfPMS/sfData", ResponseNamespace:="http://BeltaTor.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function StartUpload(dataType As String, destinationType As String, ByRef finalCompressed As Integer) As UploadSessionControl
        ' The current value of finalCompressed is sent, so the caller's input reaches the service
        ' before it is overwritten.
        Dim results() As Object = Me.Invoke("StartUpload", New Object() {dataType, destinationType, finalCompressed})
        ' Slot 1 holds the returned finalCompressed. Because the assignment happens before the
        ' return, the caller sees the new value once the call completes.
        finalCompressed = CType(results(1), Integer)
        Return CType(results(0), UploadSessionControl)
    End Function

    ''' <summary>
    ''' finalCompressed is taken by value here. The value the service sends back is only available
    ''' through EndStartUpload's ByRef parameter.
    ''' </summary>
    Public Function BeginStartUpload(dataType As String, destinationType As String, finalCompressed As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("StartUpload", New Object() {dataType, destinationType, finalCompressed}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Copies the returned finalCompressed into the caller's variable, then returns the session
    ''' control from slot 0.
    ''' </summary>
    Public Function EndStartUpload(ByVal asyncResult As System.IAsyncResult, ByRef finalCompressed As Integer) As UploadSessionControl
        Dim results() As Object = Me.EndInvoke(asyncResult)
        finalCompressed = CType(results(1), Integer)
        Return CType(results(0), UploadSessionControl)
    End Function

    ''' <summary>
    ''' Passes finalCompressed by value. The updated value arrives only inside the Results array
    ''' given to the Completed event args.
    ''' </summary>
    Public Overloads Sub StartUploadAsync(dataType As String, destinationType As String, finalCompressed As Integer)
        Me.StartUploadAsync(dataType, destinationType, finalCompressed, Nothing)
    End Sub

    Public Overloads Sub StartUploadAsync(dataType As String, destinationType As String, finalCompressed As Integer, ByVal userState As Object)
        If (Me.StartUploadOperationCompleted Is Nothing) Then
            Me.StartUploadOperationCompleted = AddressOf Me.OnStartUploadOperationCompleted
        End If
        ' The session control is not returned here; handlers of StartUploadCompleted receive it.
        Me.InvokeAsync("StartUpload", New Object() {dataType, destinationType, finalCompressed}, Me.StartUploadOperationCompleted, userState)
    End Sub

    Private Sub OnStartUploadOperationCompleted(ByVal arg As Object)
        If (Not (Me.StartUploadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent StartUploadCompleted(Me, New StartUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' bData is sent inline as one base64 element, about four characters for every three bytes. For
    ''' example, a 30,000-byte chunk becomes 40,000 characters. uploadState goes out with the chunk
    ''' and is replaced by the service's copy.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BeltaTor.com/sfPMS/sfData/UploadChunk", RequestNamespace:="http://BeltaTor.com/sfPMS/sfData", ResponseNamespace:="http://BeltaTor.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function UploadChunk(ByRef uploadState As UploadSessionControl, chunkNumber As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> bData() As Byte, isCompressed As Boolean, bHash As String) As Boolean
        ' The chunk number, compression flag and hash string are sent alongside the data.
        Dim results() As Object = Me.Invoke("UploadChunk", New Object() {uploadState, chunkNumber, bData, isCompressed, bHash})
        ' After this line the caller's variable refers to the object deserialized from the reply,
        ' not the one passed in. Any other reference to the old object does not see the service's
        ' changes.
        uploadState = CType(results(1), UploadSessionControl)
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' uploadState is passed by value, so the updated state is only obtained through
    ''' EndUploadChunk.
    ''' </summary>
    Public Function BeginUploadChunk(uploadState As UploadSessionControl, chunkNumber As Integer, bData() As Byte, isCompressed As Boolean, bHash As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UploadChunk", New Object() {uploadState, chunkNumber, bData, isCompressed, bHash}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Writes the reply's session control into the caller's variable. The next chunk should carry
    ''' this new object.
    ''' </summary>
    Public Function EndUploadChunk(ByVal asyncResult As System.IAsyncResult, ByRef uploadState As UploadSessionControl) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        uploadState = CType(results(1), UploadSessionControl)
        Return CType(results(0), Boolean)
    End Function

    Public Overloads Sub UploadChunkAsync(uploadState As UploadSessionControl, chunkNumber As Integer, bData() As Byte, isCompressed As Boolean, bHash As String)
        Me.UploadChunkAsync(uploadState, chunkNumber, bData, isCompressed, bHash, Nothing)
    End Sub

    ''' <summary>
    ''' The updated uploadState appears only in the Completed event's Results. A chunk started
    ''' before the previous completion carries the state object as it was before that reply.
    ''' </summary>
    Public Overloads Sub UploadChunkAsync(uploadState As UploadSessionControl, chunkNumber As Integer, bData() As Byte, isCompressed As Boolean, bHash As String, ByVal userState As Object)
        If (Me.UploadChunkOperationCompleted Is Nothing) Then
            Me.UploadChunkOperationCompleted = AddressOf Me.OnUploadChunkOperationCompleted
        End If
        Me.InvokeAsync("UploadChunk", New Object() {uploadState, chunkNumber, bData, isCompressed, bHash}, Me.UploadChunkOperationCompleted, userState)
    End Sub

    Private Sub OnUploadChunkOperationCompleted(ByVal arg As Object)
        ' With no UploadChunkCompleted handler, the updated session state from the reply is lost.
        If (Not (Me.UploadChunkCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UploadChunkCompleted(Me, New UploadChunkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Receives two session controls, one for binary content and one for text content, each as
    ''' produced by the upload calls. Neither is ByRef, so nothing is written back to the caller.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BeltaTor.com/sfPMS/sfData/StoreUploadedDocMasterOfficeData", RequestNamespace:="http://BeltaTor.com/sfPMS/sfData", ResponseNamespace:="http://BeltaTor.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function StoreUploadedDocMasterOfficeData(sID As String, DocMasterKey As String, binUpload As UploadSessionControl, txtUpload As UploadSessionControl, docType As String) As Boolean
        ' Sends the key, both controls and the document type in one request. Only a Boolean comes
        ' back.
        Dim results() As Object = Me.Invoke("StoreUploadedDocMasterOfficeData", New Object() {sID, DocMasterKey, binUpload, txtUpload, docType})
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' The argument order matches the blocking form exactly.
    ''' </summary>
    Public Function BeginStoreUploadedDocMasterOfficeData(sID As String, DocMasterKey As String, binUpload As UploadSessionControl, txtUpload As UploadSessionControl, docType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("StoreUploadedDocMasterOfficeData", New Object() {sID, DocMasterKey, binUpload, txtUpload, docType}, callback, asyncState)
    End Function

    Public Function EndStoreUploadedDocMasterOfficeData(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    Public Overloads Sub StoreUploadedDocMasterOfficeDataAsync(sID As String, DocMasterKey As String, binUpload As UploadSessionControl, txtUpload As UploadSessionControl, docType As String)
        Me.StoreUploadedDocMasterOfficeDataAsync(sID, DocMasterKey, binUpload, txtUpload, docType, Nothing)
    End Sub

    ''' <summary>
    ''' The result is reported through StoreUploadedDocMasterOfficeDataCompleted.
    ''' </summary>
    Public Overloads Sub StoreUploadedDocMasterOfficeDataAsync(sID As String, DocMasterKey As String, binUpload As UploadSessionControl, txtUpload As UploadSessionControl, docType As String, ByVal userState As Object)
        If (Me.StoreUploadedDocMasterOfficeDataOperationCompleted Is Nothing) Then
            Me.StoreUploadedDocMasterOfficeDataOperationCompleted = AddressOf Me.OnStoreUploadedDocMasterOfficeDataOperationCompleted
        End If
        Me.InvokeAsync("StoreUploadedDocMasterOfficeData", New Object() {sID, DocMasterKey, binUpload, txtUpload, docType}, Me.StoreUploadedDocMasterOfficeDataOperationCompleted, userState)
    End Sub

    Private Sub OnStoreUploadedDocMasterOfficeDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.StoreUploadedDocMasterOfficeDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent StoreUploadedDocMasterOfficeDataCompleted(Me, New StoreUploadedDocMasterOfficeDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Unlike the chunked path, both byte arrays travel whole in a single request. Each is
    ''' base64-encoded, so 3,000,000 bytes of binData add about 4,000,000 characters to the message.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BeltaTor.com/sfPMS/sfData/SaveDocMasterOfficeData", RequestNamespace:="http://BeltaTor.com/sfPMS/sfData", ResponseNamespace:="http://BeltaTor.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function SaveDocMasterOfficeData(sID As String, DocMasterKey As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> binData() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> sData() As Byte, docType As String) As Boolean
        ' binData and sData are serialized as separate base64 elements, in this order.
        Dim results() As Object = Me.Invoke("SaveDocMasterOfficeData", New Object() {sID, DocMasterKey, binData, sData, docType})
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' The arrays are captured in the argument array at this call. Their contents are serialized
    ''' when the request is written.
    ''' </summary>
    Public Function BeginSaveDocMasterOfficeData(sID As String, DocMasterKey As String, binData() As Byte, sData() As Byte, docType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SaveDocMasterOfficeData", New Object() {sID, DocMasterKey, binData, sData, docType}, callback, asyncState)
    End Function

    Public Function EndSaveDocMasterOfficeData(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    Public Overloads Sub SaveDocMasterOfficeDataAsync(sID As String, DocMasterKey As String, binData() As Byte, sData() As Byte, docType As String)
        Me.SaveDocMasterOfficeDataAsync(sID, DocMasterKey, binData, sData, docType, Nothing)
    End Sub

    ''' <summary>
    ''' The completion handler for this operation is created once per proxy instance.
    ''' </summary>
    Public Overloads Sub SaveDocMasterOfficeDataAsync(sID As String, DocMasterKey As String, binData() As Byte, sData() As Byte, docType As String, ByVal userState As Object)
        If (Me.SaveDocMasterOfficeDataOperationCompleted Is Nothing) Then
            Me.SaveDocMasterOfficeDataOperationCompleted = AddressOf Me.OnSaveDocMasterOfficeDataOperationCompleted
        End If
        Me.InvokeAsync("SaveDocMasterOfficeData", New Object() {sID, DocMasterKey, binData, sData, docType}, Me.SaveDocMasterOfficeDataOperationCompleted, userState)
    End Sub

    Private Sub OnSaveDocMasterOfficeDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.SaveDocMasterOfficeDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SaveDocMasterOfficeDataCompleted(Me, New SaveDocMasterOfficeDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends one template body as base64 in a single request. binType is passed alongside it as a
    ''' plain string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BeltaTor.com/sfPMS/sfData/SaveDocTemplateData", RequestNamespace:="http://BeltaTor.com/sfPMS/sfData", ResponseNamespace:="http://BeltaTor.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function SaveDocTemplateData(sID As String, TemplateKey As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> binData() As Byte, binType As String) As Boolean
        ' Only a Boolean comes back. The template data is not returned.
        Dim results() As Object = Me.Invoke("SaveDocTemplateData", New Object() {sID, TemplateKey, binData, binType})
        Return CType(results(0), Boolean)
    End Function

    Public Function BeginSaveDocTemplateData(sID As String, TemplateKey As String, binData() As Byte, binType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SaveDocTemplateData", New Object() {sID, TemplateKey, binData, binType}, callback, asyncState)
    End Function

    Public Function EndSaveDocTemplateData(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    Public Overloads Sub SaveDocTemplateDataAsync(sID As String, TemplateKey As String, binData() As Byte, binType As String)
        Me.SaveDocTemplateDataAsync(sID, TemplateKey, binData, binType, Nothing)
    End Sub

    ''' <summary>
    ''' The result comes back through SaveDocTemplateDataCompleted, or is dropped if no handler is
    ''' attached.
    ''' </summary>
    Public Overloads Sub SaveDocTemplateDataAsync(sID As String, TemplateKey As String, binData() As Byte, binType As String, ByVal userState As Object)
        If (Me.SaveDocTemplateDataOperationCompleted Is Nothing) Then
            Me.SaveDocTemplateDataOperationCompleted = AddressOf Me.OnSaveDocTemplateDataOperationCompleted
        End If
        Me.InvokeAsync("SaveDocTemplateData", New Object() {sID, TemplateKey, binData, binType}, Me.SaveDocTemplateDataOperationCompleted, userState)
    End Sub

    Private Sub OnSaveDocTemplateDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.SaveDocTemplateDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SaveDocTemplateDataCompleted(Me, New SaveDocTemplateDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The PMData goes out as the request and comes back as the result. The brackets escape the
    ''' name as an identifier.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BeltaTor.com/sfPMS/sfData/Search", RequestNamespace:="http://BeltaTor.com/sfPMS/sfData", ResponseNamespace:="http://BeltaTor.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function [Search](ByRef ds As PMData) As Boolean
        ' The whole dataset is serialized into the request, so request size grows with the rows it
        ' holds.
        Dim results() As Object = Me.Invoke("Search", New Object() {ds})
        ' The caller's variable is reassigned to the dataset deserialized from the reply. The
        ' object passed in is left as it was, and other references to it do not see the search
        ' results.
        ds = CType(results(1), PMData)
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' ds is by value here. The filled dataset is returned through EndSearch's ByRef parameter.
    ''' </summary>
    Public Function BeginSearch(ds As PMData, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Search", New Object() {ds}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Slot 1 carries the returned dataset and slot 0 the Boolean result.
    ''' </summary>
    Public Function EndSearch(ByVal asyncResult As System.IAsyncResult, ByRef ds As PMData) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ds = CType(results(1), PMData)
        Return CType(results(0), Boolean)
    End Function

    Public Overloads Sub SearchAsync(ds As PMData)
        Me.SearchAsync(ds, Nothing)
    End Sub

    ''' <summary>
    ''' The filled dataset arrives inside the Results array of the Completed event args, not in ds.
    ''' </summary>
    Public Overloads Sub SearchAsync(ds As PMData, ByVal userState As Object)
        If (Me.SearchOperationCompleted Is Nothing) Then
            Me.SearchOperationCompleted = AddressOf Me.OnSearchOperationCompleted
        End If
        Me.InvokeAsync("Search", New Object() {ds}, Me.SearchOperationCompleted, userState)
    End Sub

    Private Sub OnSearchOperationCompleted(ByVal arg As Object)
        If (Not (Me.SearchCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SearchCompleted(Me, New SearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Looks up by vendor contact Guid and invoice number. The reply is deserialized into a new
    ''' untyped DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BeltaTor.com/sfPMS/sfData/SearchForVendorInvoice", RequestNamespace:="http://BeltaTor.com/sfPMS/sfData", ResponseNamespace:="http://BeltaTor.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function SearchForVendorInvoice(vendorContact As System.Guid, invoiceNumber As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("SearchForVendorInvoice", New Object() {vendorContact, invoiceNumber})
        ' The DataSet is cast from slot 0. There are no ByRef values, so no other slots are read.
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Function BeginSearchForVendorInvoice(vendorContact As System.Guid, invoiceNumber As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SearchForVendorInvoice", New Object() {vendorContact, invoiceNumber}, callback, asyncState)
    End Function

    Public Function EndSearchForVendorInvoice(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), System.Data.DataSet)
    End Function

    Public Overloads Sub SearchForVendorInvoiceAsync(vendorContact As System.Guid, invoiceNumber As String)
        Me.SearchForVendorInvoiceAsync(vendorContact, invoiceNumber, Nothing)
    End Sub

    ''' <summary>
    ''' Handlers of SearchForVendorInvoiceCompleted receive the DataSet through the event args.
    ''' </summary>
    Public Overloads Sub SearchForVendorInvoiceAsync(vendorContact As System.Guid, invoiceNumber As String, ByVal userState As Object)
        If (Me.SearchForVendorInvoiceOperationCompleted Is Nothing) Then
            Me.SearchForVendorInvoiceOperationCompleted = AddressOf Me.OnSearchForVendorInvoiceOperationCompleted
        End If
        Me.InvokeAsync("SearchForVendorInvoice", New Object() {vendorContact, invoiceNumber}, Me.SearchForVendorInvoiceOperationCompleted, userState)
    End Sub

    Private Sub OnSearchForVendorInvoiceOperationCompleted(ByVal arg As Object)
        If (Not (Me.SearchForVendorInvoiceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SearchForVendorInvoiceCompleted(Me, New SearchForVendorInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends the dataset and replaces the caller's variable with the service's returned copy, using
    ''' the same pattern as Search.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BeltaTor.com/sfPMS/sfData/UpdateCatalog", RequestNamespace:="http://BeltaTor.com/sfPMS/sfData", ResponseNamespace:="http://BeltaTor.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function UpdateCatalog(ByRef ds As PMData) As Boolean
        Dim results() As Object = Me.Invoke("UpdateCatalog", New Object() {ds})
        ' Replacing the variable here means later code works on the service's version of the
        ' catalog data, not on the local edits.
        ds = CType(results(1), PMData)
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' The returned dataset can only be obtained through EndUpdateCatalog.
    ''' </summary>
    Public Function BeginUpdateCatalog(ds As PMData, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UpdateCatalog", New Object() {ds}, callback, asyncState)
    End Function

    Public Function EndUpdateCatalog(ByVal asyncResult As System.IAsyncResult, ByRef ds As PMData) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ds = CType(results(1), PMData)
        Return CType(results(0), Boolean)
    End Function

    Public Overloads Sub UpdateCatalogAsync(ds As PMData)
        Me.UpdateCatalogAsync(ds, Nothing)
    End Sub

    ''' <summary>
    ''' The updated dataset arrives only through UpdateCatalogCompleted.
    ''' </summary>
    Public Overloads Sub UpdateCatalogAsync(ds As PMData, ByVal userState As Object)
        If (Me.UpdateCatalogOperationCompleted Is Nothing) Then
            Me.UpdateCatalogOperationCompleted = AddressOf Me.OnUpdateCatalogOperationCompleted
        End If
        Me.InvokeAsync("UpdateCatalog", New Object() {ds}, Me.UpdateCatalogOperationCompleted, userState)
    End Sub

    Private Sub OnUpdateCatalogOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateCatalogCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateCatalogCompleted(Me, New UpdateCatalogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' DocType selects the kind of files to list, and ds comes back filled in the reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BeltaTor.com/sfPMS/sfData/GetFileListByType", RequestNamespace:="http://BeltaTor.com/sfPMS/sfData", ResponseNamespace:="http://BeltaTor.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
    Public Function GetFileListByType(ByRef ds As PMData, DocType As String) As Boolean
        Dim results() As Object = Me.Invoke("GetFileListByType", New Object() {ds, DocType})
        ' Slot 1 holds the returned PMData, which replaces the caller's dataset reference.
        ds = CType(results(1), PMData)
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' ds is by value here. In the reply, the PMData sits in slot 1 of the array that EndInvoke
    ''' returns for this call.
    ''' </summary>
    Public Function BeginGetFileListByType(ds As PMData, DocType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetFileListByType", New Object() {ds, DocType}, callback, asyncState)
    End Function

End Class
