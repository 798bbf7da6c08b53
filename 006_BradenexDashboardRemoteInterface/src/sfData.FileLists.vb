' Calls a remote file-catalog and recognition web service over SOAP through
' SoapHttpClientProtocol. Each operation is offered three ways: a blocking method built on Invoke,
' a Begin/End pair built on IAsyncResult, and an event-based Async method. In the event-based
' form, a lazily created completion delegate passes the InvokeCompletedEventArgs to a private
' handler, which raises the matching Completed event. On every path the reply is an Object array:
' slot 0 holds the return value when the web method has one, and the ByRef values follow in
' declaration order. Operations marked with SoapHeaderAttribute send whatever the
' SessionHeaderValue member holds at call time as a SOAP header.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class sfData
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Ends a GetFileListByType call started through BeginInvoke. EndInvoke blocks until the reply
    ''' arrives and rethrows any failure from the call, so nothing below runs for a failed call.
    ''' Slot 1 then replaces the caller's ds, and slot 0 is the Boolean result.
    ''' </summary>
    Public Function EndGetFileListByType(ByVal asyncResult As System.IAsyncResult, ByRef ds As PMData) As Boolean
        Dim results() As Object = CType(Me.EndInvoke(asyncResult),Object())
        ' ds is reassigned rather than filled in, so the caller's variable ends up referring to
        ' the PMData read from the reply. Other references to the object passed in are not updated
        ' by this line.
        ds = CType(results(1),PMData)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Starts the event-based call with no user state. With Nothing as UserState, a Completed
    ''' handler cannot tell overlapping calls of this operation apart by that value.
    ''' </summary>
    Public Overloads Sub GetFileListByTypeAsync(ByVal ds As PMData, ByVal DocType As String)
        Me.GetFileListByTypeAsync(ds, DocType, Nothing)
    End Sub
    
    Public Overloads Sub GetFileListByTypeAsync(ByVal ds As PMData, ByVal DocType As String, ByVal userState As Object)
        ' The completion delegate is built on the first call and kept in the field, so every later
        ' call of this operation on the same proxy reuses it.
        If (Me.GetFileListByTypeOperationCompleted Is Nothing) Then
            Me.GetFileListByTypeOperationCompleted = AddressOf Me.OnGetFileListByTypeOperationCompleted
        End If
        ' Here ds travels only in the request, since it is ByVal. The dataset returned by the
        ' service arrives in the Results array of the completion arguments, not through ds.
        Me.InvokeAsync("GetFileListByType", New Object() {ds, DocType}, Me.GetFileListByTypeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' InvokeAsync hands this method an InvokeCompletedEventArgs typed as Object. The method
    ''' rewraps its Results, Error, Cancelled and UserState in the operation-specific event
    ''' arguments.
    ''' </summary>
    Private Sub OnGetFileListByTypeOperationCompleted(ByVal arg As Object)
        ' GetFileListByTypeCompletedEvent is the backing delegate that VB creates for the
        ' GetFileListByTypeCompleted event. It is Nothing while no handler is attached, and in
        ' that case the reply is dropped without building event arguments, including any Error it
        ' carries.
        If (Not (Me.GetFileListByTypeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetFileListByTypeCompleted(Me, New GetFileListByTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The SoapDocumentMethod attribute gives the SOAPAction and the request and response
    ''' namespaces. Literal use with Wrapped style sends ds and DataHash as child elements of one
    ''' element named after the operation. Invoke finds this metadata by the method-name string, so
    ''' that string has to match this method's name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetFileListByHash", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFileListByHash(ByRef ds As PMData, ByVal DataHash As String) As Boolean
        ' The request array lists the arguments in parameter order, because the serializer maps
        ' them by position. Because ds is ByRef, the reply carries a dataset in slot 1 after the
        ' Boolean in slot 0.
        Dim results() As Object = Me.Invoke("GetFileListByHash", New Object() {ds, DataHash})
        ds = CType(results(1),PMData)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Starts the same call without blocking. ds is ByVal here because it is only sent; the dataset
    ''' the service returns is collected later by EndGetFileListByHash.
    ''' </summary>
    Public Function BeginGetFileListByHash(ByVal ds As PMData, ByVal DataHash As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetFileListByHash", New Object() {ds, DataHash}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Needs the IAsyncResult returned by BeginGetFileListByHash. It waits if the call is still
    ''' running, then reads the reply exactly as the blocking form does.
    ''' </summary>
    Public Function EndGetFileListByHash(ByVal asyncResult As System.IAsyncResult, ByRef ds As PMData) As Boolean
        Dim results() As Object = CType(Me.EndInvoke(asyncResult),Object())
        ds = CType(results(1),PMData)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub GetFileListByHashAsync(ByVal ds As PMData, ByVal DataHash As String)
        Me.GetFileListByHashAsync(ds, DataHash, Nothing)
    End Sub
    
    ''' <summary>
    ''' The operation-name string given to InvokeAsync selects the web method. The cached delegate
    ''' routes the reply to OnGetFileListByHashOperationCompleted.
    ''' </summary>
    Public Overloads Sub GetFileListByHashAsync(ByVal ds As PMData, ByVal DataHash As String, ByVal userState As Object)
        If (Me.GetFileListByHashOperationCompleted Is Nothing) Then
            Me.GetFileListByHashOperationCompleted = AddressOf Me.OnGetFileListByHashOperationCompleted
        End If
        Me.InvokeAsync("GetFileListByHash", New Object() {ds, DataHash}, Me.GetFileListByHashOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetFileListByHashCompleted only when a handler is attached. The Results array it
    ''' forwards holds the Boolean in slot 0 and the dataset in slot 1.
    ''' </summary>
    Private Sub OnGetFileListByHashOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetFileListByHashCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetFileListByHashCompleted(Me, New GetFileListByHashCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call that takes a type list and fills six ByRef outputs. Because those six are
    ''' ByRef parameters of the web method, their incoming values go out in the request as well.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetNextFileToRecognizeInfo", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetNextFileToRecognizeInfo(ByVal sTypeList As String, ByRef sFileKey As String, ByRef RevID As Integer, ByRef Cataloged As Date, ByRef FileType As String, ByRef FileName As String, ByRef FileKB As Integer) As Boolean
        ' The request is sTypeList, sFileKey, RevID, Cataloged, FileType, FileName, FileKB. The
        ' reply drops ByVal sTypeList and puts the Boolean in its place at slot 0, so each output
        ' keeps its index: sFileKey 1, RevID 2, Cataloged 3, FileType 4, FileName 5, FileKB 6.
        Dim results() As Object = Me.Invoke("GetNextFileToRecognizeInfo", New Object() {sTypeList, sFileKey, RevID, Cataloged, FileType, FileName, FileKB})
        sFileKey = CType(results(1),String)
        RevID = CType(results(2),Integer)
        Cataloged = CType(results(3),Date)
        FileType = CType(results(4),String)
        FileName = CType(results(5),String)
        ' All six outputs are assigned before the Boolean is returned, so they hold the reply's
        ' values whether the result is True or False.
        FileKB = CType(results(6),Integer)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' The six outputs are ByVal here because the request only carries them. Their returned values
    ''' come back through the ByRef parameters of EndGetNextFileToRecognizeInfo.
    ''' </summary>
    Public Function BeginGetNextFileToRecognizeInfo(ByVal sTypeList As String, ByVal sFileKey As String, ByVal RevID As Integer, ByVal Cataloged As Date, ByVal FileType As String, ByVal FileName As String, ByVal FileKB As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetNextFileToRecognizeInfo", New Object() {sTypeList, sFileKey, RevID, Cataloged, FileType, FileName, FileKB}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads the same seven-slot reply as the blocking form. If the web method's parameter list
    ''' changes, the indexes here and in the blocking form must change together.
    ''' </summary>
    Public Function EndGetNextFileToRecognizeInfo(ByVal asyncResult As System.IAsyncResult, ByRef sFileKey As String, ByRef RevID As Integer, ByRef Cataloged As Date, ByRef FileType As String, ByRef FileName As String, ByRef FileKB As Integer) As Boolean
        Dim results() As Object = CType(Me.EndInvoke(asyncResult),Object())
        sFileKey = CType(results(1),String)
        RevID = CType(results(2),Integer)
        Cataloged = CType(results(3),Date)
        FileType = CType(results(4),String)
        FileName = CType(results(5),String)
        FileKB = CType(results(6),Integer)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub GetNextFileToRecognizeInfoAsync(ByVal sTypeList As String, ByVal sFileKey As String, ByVal RevID As Integer, ByVal Cataloged As Date, ByVal FileType As String, ByVal FileName As String, ByVal FileKB As Integer)
        Me.GetNextFileToRecognizeInfoAsync(sTypeList, sFileKey, RevID, Cataloged, FileType, FileName, FileKB, Nothing)
    End Sub
    
    ''' <summary>
    ''' The outputs are sent only as request values. The returned key, revision, date, type, name
    ''' and size come back in the Results array passed to
    ''' OnGetNextFileToRecognizeInfoOperationCompleted, using the same slot numbers as the blocking
    ''' form.
    ''' </summary>
    Public Overloads Sub GetNextFileToRecognizeInfoAsync(ByVal sTypeList As String, ByVal sFileKey As String, ByVal RevID As Integer, ByVal Cataloged As Date, ByVal FileType As String, ByVal FileName As String, ByVal FileKB As Integer, ByVal userState As Object)
        If (Me.GetNextFileToRecognizeInfoOperationCompleted Is Nothing) Then
            Me.GetNextFileToRecognizeInfoOperationCompleted = AddressOf Me.OnGetNextFileToRecognizeInfoOperationCompleted
        End If
        ' The argument array repeats the order of the blocking call, so the server sees the same
        ' message shape whichever form is used.
        Me.InvokeAsync("GetNextFileToRecognizeInfo", New Object() {sTypeList, sFileKey, RevID, Cataloged, FileType, FileName, FileKB}, Me.GetNextFileToRecognizeInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetNextFileToRecognizeInfoOperationCompleted(ByVal arg As Object)
        ' Skips building event arguments when nobody listens to
        ' GetNextFileToRecognizeInfoCompleted.
        If (Not (Me.GetNextFileToRecognizeInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetNextFileToRecognizeInfoCompleted(Me, New GetNextFileToRecognizeInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Every parameter is ByVal, so the reply carries only the Boolean in slot 0. State is a Char,
    ''' which the XML serializer writes as its numeric character code rather than as a one-letter
    ''' string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/SaveFileRecognizeInfo", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveFileRecognizeInfo(ByVal sFileKey As String, ByVal RevID As Integer, ByVal State As Char, ByVal TextData As String, ByVal ExtendedData As String) As Boolean
        ' The five values are sent in parameter order: key, revision, state, text, extended data.
        Dim results() As Object = Me.Invoke("SaveFileRecognizeInfo", New Object() {sFileKey, RevID, State, TextData, ExtendedData})
        Return CType(results(0),Boolean)
    End Function
    
    Public Function BeginSaveFileRecognizeInfo(ByVal sFileKey As String, ByVal RevID As Integer, ByVal State As Char, ByVal TextData As String, ByVal ExtendedData As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SaveFileRecognizeInfo", New Object() {sFileKey, RevID, State, TextData, ExtendedData}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Only slot 0 is read, because the operation has no ByRef parameters and so returns nothing
    ''' else.
    ''' </summary>
    Public Function EndSaveFileRecognizeInfo(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = CType(Me.EndInvoke(asyncResult),Object())
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub SaveFileRecognizeInfoAsync(ByVal sFileKey As String, ByVal RevID As Integer, ByVal State As Char, ByVal TextData As String, ByVal ExtendedData As String)
        Me.SaveFileRecognizeInfoAsync(sFileKey, RevID, State, TextData, ExtendedData, Nothing)
    End Sub
    
    Public Overloads Sub SaveFileRecognizeInfoAsync(ByVal sFileKey As String, ByVal RevID As Integer, ByVal State As Char, ByVal TextData As String, ByVal ExtendedData As String, ByVal userState As Object)
        If (Me.SaveFileRecognizeInfoOperationCompleted Is Nothing) Then
            Me.SaveFileRecognizeInfoOperationCompleted = AddressOf Me.OnSaveFileRecognizeInfoOperationCompleted
        End If
        ' Uses the same argument order as SaveFileRecognizeInfo. The completion callback gets a
        ' Results array whose only entry is the Boolean.
        Me.InvokeAsync("SaveFileRecognizeInfo", New Object() {sFileKey, RevID, State, TextData, ExtendedData}, Me.SaveFileRecognizeInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnSaveFileRecognizeInfoOperationCompleted(ByVal arg As Object)
        ' Raises SaveFileRecognizeInfoCompleted only when a handler is attached; otherwise the
        ' reply, including any error, is dropped here.
        If (Not (Me.SaveFileRecognizeInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SaveFileRecognizeInfoCompleted(Me, New SaveFileRecognizeInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Single-argument operation whose Boolean result comes back in slot 0. It runs under whatever
    ''' SessionHeaderValue holds when Invoke reads it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/CloseProcessedDocumentsByType", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CloseProcessedDocumentsByType(ByVal DocType As String) As Boolean
        Dim results() As Object = Me.Invoke("CloseProcessedDocumentsByType", New Object() {DocType})
        Return CType(results(0),Boolean)
    End Function
    
    Public Function BeginCloseProcessedDocumentsByType(ByVal DocType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CloseProcessedDocumentsByType", New Object() {DocType}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for the matching BeginCloseProcessedDocumentsByType call and returns its Boolean. A
    ''' failure on the server surfaces here as an exception, not as False.
    ''' </summary>
    Public Function EndCloseProcessedDocumentsByType(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = CType(Me.EndInvoke(asyncResult),Object())
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub CloseProcessedDocumentsByTypeAsync(ByVal DocType As String)
        Me.CloseProcessedDocumentsByTypeAsync(DocType, Nothing)
    End Sub
    
    Public Overloads Sub CloseProcessedDocumentsByTypeAsync(ByVal DocType As String, ByVal userState As Object)
        If (Me.CloseProcessedDocumentsByTypeOperationCompleted Is Nothing) Then
            Me.CloseProcessedDocumentsByTypeOperationCompleted = AddressOf Me.OnCloseProcessedDocumentsByTypeOperationCompleted
        End If
        ' The one-element array carries DocType. The cached delegate routes the reply to
        ' OnCloseProcessedDocumentsByTypeOperationCompleted.
        Me.InvokeAsync("CloseProcessedDocumentsByType", New Object() {DocType}, Me.CloseProcessedDocumentsByTypeOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseProcessedDocumentsByTypeOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseProcessedDocumentsByTypeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CloseProcessedDocumentsByTypeCompleted(Me, New CloseProcessedDocumentsByTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The PMData is the return value itself, so it sits in slot 0. In the file-list calls, by
    ''' contrast, the Boolean comes first and the dataset follows in slot 1.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetFileImage", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFileImage(ByVal FileKey As String) As PMData
        Dim results() As Object = Me.Invoke("GetFileImage", New Object() {FileKey})
        Return CType(results(0),PMData)
    End Function
    
    Public Function BeginGetFileImage(ByVal FileKey As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetFileImage", New Object() {FileKey}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Like the blocking form, it returns slot 0 cast to PMData.
    ''' </summary>
    Public Function EndGetFileImage(ByVal asyncResult As System.IAsyncResult) As PMData
        Dim results() As Object = CType(Me.EndInvoke(asyncResult),Object())
        Return CType(results(0),PMData)
    End Function
    
    Public Overloads Sub GetFileImageAsync(ByVal FileKey As String)
        Me.GetFileImageAsync(FileKey, Nothing)
    End Sub
    
    Public Overloads Sub GetFileImageAsync(ByVal FileKey As String, ByVal userState As Object)
        If (Me.GetFileImageOperationCompleted Is Nothing) Then
            Me.GetFileImageOperationCompleted = AddressOf Me.OnGetFileImageOperationCompleted
        End If
        ' The PMData reaches the completion callback as slot 0 of the Results array.
        Me.InvokeAsync("GetFileImage", New Object() {FileKey}, Me.GetFileImageOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFileImageOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetFileImageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetFileImageCompleted(Me, New GetFileImageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same shape as GetFileImage with a second string. In Wrapped literal style these parameter
    ''' names become the XML element names of the request, so renaming fileKey or location changes
    ''' the message the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetFileFromLocation", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFileFromLocation(ByVal fileKey As String, ByVal location As String) As PMData
        Dim results() As Object = Me.Invoke("GetFileFromLocation", New Object() {fileKey, location})
        Return CType(results(0),PMData)
    End Function
    
    ''' <summary>
    ''' Sends fileKey then location, matching the order of the blocking call.
    ''' </summary>
    Public Function BeginGetFileFromLocation(ByVal fileKey As String, ByVal location As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetFileFromLocation", New Object() {fileKey, location}, callback, asyncState)
    End Function
    
    Public Function EndGetFileFromLocation(ByVal asyncResult As System.IAsyncResult) As PMData
        Dim results() As Object = CType(Me.EndInvoke(asyncResult),Object())
        Return CType(results(0),PMData)
    End Function
    
    Public Overloads Sub GetFileFromLocationAsync(ByVal fileKey As String, ByVal location As String)
        Me.GetFileFromLocationAsync(fileKey, location, Nothing)
    End Sub
    
    Public Overloads Sub GetFileFromLocationAsync(ByVal fileKey As String, ByVal location As String, ByVal userState As Object)
        If (Me.GetFileFromLocationOperationCompleted Is Nothing) Then
            Me.GetFileFromLocationOperationCompleted = AddressOf Me.OnGetFileFromLocationOperationCompleted
        End If
        ' The request array order must match the blocking form so that the server sees the same
        ' elements.
        Me.InvokeAsync("GetFileFromLocation", New Object() {fileKey, location}, Me.GetFileFromLocationOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFileFromLocationOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetFileFromLocationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetFileFromLocationCompleted(Me, New GetFileFromLocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends FileKey then RevID. The reply's only slot is the PMData return value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetSpecificFileImage", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSpecificFileImage(ByVal FileKey As String, ByVal RevID As Integer) As PMData
        ' RevID is an Integer sent as its own element, separate from FileKey.
        Dim results() As Object = Me.Invoke("GetSpecificFileImage", New Object() {FileKey, RevID})
        Return CType(results(0),PMData)
    End Function
    
    Public Function BeginGetSpecificFileImage(ByVal FileKey As String, ByVal RevID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSpecificFileImage", New Object() {FileKey, RevID}, callback, asyncState)
    End Function
    
    Public Function EndGetSpecificFileImage(ByVal asyncResult As System.IAsyncResult) As PMData
        Dim results() As Object = CType(Me.EndInvoke(asyncResult),Object())
        Return CType(results(0),PMData)
    End Function
    
    Public Overloads Sub GetSpecificFileImageAsync(ByVal FileKey As String, ByVal RevID As Integer)
        Me.GetSpecificFileImageAsync(FileKey, RevID, Nothing)
    End Sub
    
    Public Overloads Sub GetSpecificFileImageAsync(ByVal FileKey As String, ByVal RevID As Integer, ByVal userState As Object)
        If (Me.GetSpecificFileImageOperationCompleted Is Nothing) Then
            Me.GetSpecificFileImageOperationCompleted = AddressOf Me.OnGetSpecificFileImageOperationCompleted
        End If
        Me.InvokeAsync("GetSpecificFileImage", New Object() {FileKey, RevID}, Me.GetSpecificFileImageOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSpecificFileImageOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSpecificFileImageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSpecificFileImageCompleted(Me, New GetSpecificFileImageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same message shape as GetSpecificFileImage, a key and a revision in and one PMData out. Only
    ''' the operation name differs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetFileVersionHistory", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFileVersionHistory(ByVal FileKey As String, ByVal RevID As Integer) As PMData
        Dim results() As Object = Me.Invoke("GetFileVersionHistory", New Object() {FileKey, RevID})
        Return CType(results(0),PMData)
    End Function
    
    Public Function BeginGetFileVersionHistory(ByVal FileKey As String, ByVal RevID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetFileVersionHistory", New Object() {FileKey, RevID}, callback, asyncState)
    End Function
    
    Public Function EndGetFileVersionHistory(ByVal asyncResult As System.IAsyncResult) As PMData
        Dim results() As Object = CType(Me.EndInvoke(asyncResult),Object())
        ' Slot 0 holds the PMData, exactly as in the blocking form.
        Return CType(results(0),PMData)
    End Function
    
    Public Overloads Sub GetFileVersionHistoryAsync(ByVal FileKey As String, ByVal RevID As Integer)
        Me.GetFileVersionHistoryAsync(FileKey, RevID, Nothing)
    End Sub
    
    Public Overloads Sub GetFileVersionHistoryAsync(ByVal FileKey As String, ByVal RevID As Integer, ByVal userState As Object)
        If (Me.GetFileVersionHistoryOperationCompleted Is Nothing) Then
            Me.GetFileVersionHistoryOperationCompleted = AddressOf Me.OnGetFileVersionHistoryOperationCompleted
        End If
        Me.InvokeAsync("GetFileVersionHistory", New Object() {FileKey, RevID}, Me.GetFileVersionHistoryOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFileVersionHistoryOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetFileVersionHistoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetFileVersionHistoryCompleted(Me, New GetFileVersionHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes no arguments and returns a String from slot 0. The session header is still attached to
    ''' the request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetUserLogin", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserLogin() As String
        ' New Object(-1) {} is an empty array: its upper bound is -1, so it has zero elements and
        ' the wrapped request has no child parameters.
        Dim results() As Object = Me.Invoke("GetUserLogin", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginGetUserLogin(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetUserLogin", New Object(-1) {}, callback, asyncState)
    End Function
    
    Public Function EndGetUserLogin(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = CType(Me.EndInvoke(asyncResult),Object())
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetUserLoginAsync()
        Me.GetUserLoginAsync(Nothing)
    End Sub
    
    Public Overloads Sub GetUserLoginAsync(ByVal userState As Object)
        If (Me.GetUserLoginOperationCompleted Is Nothing) Then
            Me.GetUserLoginOperationCompleted = AddressOf Me.OnGetUserLoginOperationCompleted
        End If
        ' Also sends an empty argument array. The String result reaches the completion callback as
        ' slot 0 of Results.
        Me.InvokeAsync("GetUserLogin", New Object(-1) {}, Me.GetUserLoginOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserLoginOperationCompleted(ByVal arg As Object)
        ' Raises GetUserLoginCompleted only when a handler is attached.
        If (Not (Me.GetUserLoginCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserLoginCompleted(Me, New GetUserLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This is a Sub, so the reply has no return slot and the five ByRef values fill slots 0
    ''' through 4 in declaration order. The Boolean functions above start their outputs at slot 1
    ''' instead, so the two patterns' indexes cannot be copied between them.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetFileCatalogSettings", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub GetFileCatalogSettings(ByRef autoAttachTypeList As String, ByRef noGZTypeList As String, ByRef attachKBSizeLimit As Integer, ByRef uploadKBSizeLimit As Integer, ByRef directUploadOverKB As Integer)
        ' The incoming values of all five ByRef parameters are sent too. For example, freshly
        ' declared variables go out as Nothing, Nothing, 0, 0, 0.
        Dim results() As Object = Me.Invoke("GetFileCatalogSettings", New Object() {autoAttachTypeList, noGZTypeList, attachKBSizeLimit, uploadKBSizeLimit, directUploadOverKB})
        autoAttachTypeList = CType(results(0),String)
        noGZTypeList = CType(results(1),String)
        ' The three size values in slots 2, 3 and 4 are cast straight to Integer.
        attachKBSizeLimit = CType(results(2),Integer)
        uploadKBSizeLimit = CType(results(3),Integer)
        directUploadOverKB = CType(results(4),Integer)
    End Sub
    
    ''' <summary>
    ''' The five settings are ByVal here because the request only carries them. The values the
    ''' service returns come back through EndGetFileCatalogSettings.
    ''' </summary>
    Public Function BeginGetFileCatalogSettings(ByVal autoAttachTypeList As String, ByVal noGZTypeList As String, ByVal attachKBSizeLimit As Integer, ByVal uploadKBSizeLimit As Integer, ByVal directUploadOverKB As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetFileCatalogSettings", New Object() {autoAttachTypeList, noGZTypeList, attachKBSizeLimit, uploadKBSizeLimit, directUploadOverKB}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Unlike the other End methods, this one is a Sub. Its results come only through the five
    ''' ByRef parameters, read from slots 0 to 4 as in the blocking form.
    ''' </summary>
    Public Sub EndGetFileCatalogSettings(ByVal asyncResult As System.IAsyncResult, ByRef autoAttachTypeList As String, ByRef noGZTypeList As String, ByRef attachKBSizeLimit As Integer, ByRef uploadKBSizeLimit As Integer, ByRef directUploadOverKB As Integer)
        Dim results() As Object = CType(Me.EndInvoke(asyncResult),Object())
        autoAttachTypeList = CType(results(0),String)
        noGZTypeList = CType(results(1),String)
        attachKBSizeLimit = CType(results(2),Integer)
        uploadKBSizeLimit = CType(results(3),Integer)
        directUploadOverKB = CType(results(4),Integer)
    End Sub
    
    ''' <summary>
    ''' Starts the event-based call with no user state, forwarding the five values unchanged.
    ''' </summary>
    Public Overloads Sub GetFileCatalogSettingsAsync(ByVal autoAttachTypeList As String, ByVal noGZTypeList As String, ByVal attachKBSizeLimit As Integer, ByVal uploadKBSizeLimit As Integer, ByVal directUploadOverKB As Integer)
        Me.GetFileCatalogSettingsAsync(autoAttachTypeList, noGZTypeList, attachKBSizeLimit, uploadKBSizeLimit, directUploadOverKB, Nothing)
    End Sub
    
    Public Overloads Sub GetFileCatalogSettingsAsync(ByVal autoAttachTypeList As String, ByVal noGZTypeList As String, ByVal attachKBSizeLimit As Integer, ByVal uploadKBSizeLimit As Integer, ByVal directUploadOverKB As Integer, ByVal userState As Object)
        ' The completion delegate is created once on first use and reused by later calls on this
        ' proxy.
        If (Me.GetFileCatalogSettingsOperationCompleted Is Nothing) Then
            Me.GetFileCatalogSettingsOperationCompleted = AddressOf Me.OnGetFileCatalogSettingsOperationCompleted
        End If
        ' The five values go out only as request data. The returned settings sit in slots 0 to 4
        ' of the Results array that the framework passes to
        ' OnGetFileCatalogSettingsOperationCompleted.
        Me.InvokeAsync("GetFileCatalogSettings", New Object() {autoAttachTypeList, noGZTypeList, attachKBSizeLimit, uploadKBSizeLimit, directUploadOverKB}, Me.GetFileCatalogSettingsOperationCompleted, userState)
    End Sub
    
End Class
