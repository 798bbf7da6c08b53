' Provides client-side SOAP proxy operations for a remote data service: integration flags, licence
' and diagnostic strings, code and configuration tables, code-set filters, catalog checks, query
' resolution, lookups and value descriptions. Most operations come in three shapes that share one
' pattern. A synchronous method carrying the SOAP attributes calls Invoke with the operation name
' and an argument array. A Begin/End pair uses the IAsyncResult pattern. An Async overload pair
' starts an event-based call whose completion passes through a private On...OperationCompleted
' handler that raises a ...Completed event. The name string given to Invoke, BeginInvoke and
' InvokeAsync links the unattributed variants to the attributed method of that name. Responses
' come back as an object array with the return value at index 0 and, where a ByRef dataset exists,
' the updated dataset at index 1.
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
    ''' Starts the IntegratedAccounting call without blocking. New Object(-1) {} has upper bound -1,
    ''' so it is a zero-element array, because this operation takes no parameters. The returned
    ''' IAsyncResult must later be passed to EndIntegratedAccounting to obtain the string, and
    ''' callback runs when the response arrives.
    ''' </summary>
    Public Function BeginIntegratedAccounting(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("IntegratedAccounting", New Object(-1) {}, callback, asyncState)
    End Function
    
    Public Function EndIntegratedAccounting(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke waits for the call if it has not finished yet, and rethrows any SOAP fault or
        ' transport error raised during the call, so failures surface here rather than in the
        ' Begin method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Index 0 holds the operation's return value. With Option Strict Off the CType is still
        ' explicit, and a Nothing element converts to a Nothing string instead of throwing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so the completed event receives no state object to tell this
    ''' call apart from other calls started the same way.
    ''' </summary>
    Public Overloads Sub IntegratedAccountingAsync()
        Me.IntegratedAccountingAsync(Nothing)
    End Sub
    
    Public Overloads Sub IntegratedAccountingAsync(ByVal userState As Object)
        ' The completion delegate is created on first use and cached in
        ' IntegratedAccountingOperationCompleted, so later calls reuse the same delegate instead
        ' of allocating a new one.
        If (Me.IntegratedAccountingOperationCompleted Is Nothing) Then
            Me.IntegratedAccountingOperationCompleted = AddressOf Me.OnIntegratedAccountingOperationCompleted
        End If
        ' InvokeAsync captures the synchronization context current at this call and posts
        ' completion through it, so a call started on a UI thread raises
        ' IntegratedAccountingCompleted back on that thread. userState returns in the event args
        ' and is the token CancelAsync uses to cancel this specific call.
        Me.InvokeAsync("IntegratedAccounting", New Object(-1) {}, Me.IntegratedAccountingOperationCompleted, userState)
    End Sub
    
    Private Sub OnIntegratedAccountingOperationCompleted(ByVal arg As Object)
        ' IntegratedAccountingCompletedEvent is the delegate field Visual Basic keeps behind the
        ' IntegratedAccountingCompleted event. Testing it for Nothing skips building event args
        ' when no handler is attached.
        If (Not (Me.IntegratedAccountingCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into the typed args. When Error
            ' is set or Cancelled is true the result element is not a usable answer, so handlers
            ' should test those before reading the result.
            RaiseEvent IntegratedAccountingCompleted(Me, New IntegratedAccountingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The header attribute makes every call send the proxy's SessionHeaderValue member as a SOAP
    ''' header, so that member must be set before calling whenever the service expects a session.
    ''' Document/literal wrapped style puts projectID inside a request element named after the
    ''' operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://portal-vendor.example/sfPMS/sfData/IntegratedProject", RequestNamespace:="http://portal-vendor.example/sfPMS/sfData", ResponseNamespace:="http://portal-vendor.example/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function IntegratedProject(ByVal projectID As String) As String
        ' Blocks until the response arrives. Invoke looks up this method's SOAP metadata by the
        ' name string, so the string must match the method name exactly or the call fails.
        Dim results() As Object = Me.Invoke("IntegratedProject", New Object() {projectID})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Sends the same request as IntegratedProject but returns immediately. projectID is captured
    ''' in the argument array at the moment the call starts.
    ''' </summary>
    Public Function BeginIntegratedProject(ByVal projectID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("IntegratedProject", New Object() {projectID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the call started by BeginIntegratedProject and returns element 0 as a string. Any
    ''' failure from the round trip is thrown by EndInvoke here.
    ''' </summary>
    Public Function EndIntegratedProject(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub IntegratedProjectAsync(ByVal projectID As String)
        Me.IntegratedProjectAsync(projectID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The completion delegate is shared by all IntegratedProject calls on this proxy. Two calls
    ''' outstanding at once need distinct userState values so that handlers can tell which result
    ''' belongs to which call.
    ''' </summary>
    Public Overloads Sub IntegratedProjectAsync(ByVal projectID As String, ByVal userState As Object)
        If (Me.IntegratedProjectOperationCompleted Is Nothing) Then
            Me.IntegratedProjectOperationCompleted = AddressOf Me.OnIntegratedProjectOperationCompleted
        End If
        Me.InvokeAsync("IntegratedProject", New Object() {projectID}, Me.IntegratedProjectOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the InvokeCompletedEventArgs the framework passes on completion, which is why the
    ''' cast from Object is done without a type check.
    ''' </summary>
    Private Sub OnIntegratedProjectOperationCompleted(ByVal arg As Object)
        If (Not (Me.IntegratedProjectCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent IntegratedProjectCompleted(Me, New IntegratedProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same session header and wrapped-literal setup as the other operations, but here the response
    ''' element carries a Boolean rather than a string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://portal-vendor.example/sfPMS/sfData/IntegratedAccountingCompany", RequestNamespace:="http://portal-vendor.example/sfPMS/sfData", ResponseNamespace:="http://portal-vendor.example/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function IntegratedAccountingCompany(ByVal companyID As String) As Boolean
        Dim results() As Object = Me.Invoke("IntegratedAccountingCompany", New Object() {companyID})
        ' CType turns a Nothing element into False. A missing value and a genuine False therefore
        ' reach the caller as the same result.
        Return CType(results(0),Boolean)
    End Function
    
    Public Function BeginIntegratedAccountingCompany(ByVal companyID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("IntegratedAccountingCompany", New Object() {companyID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Applies the same Boolean conversion as the synchronous call. A failed call throws from
    ''' EndInvoke before the cast is reached.
    ''' </summary>
    Public Function EndIntegratedAccountingCompany(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub IntegratedAccountingCompanyAsync(ByVal companyID As String)
        Me.IntegratedAccountingCompanyAsync(companyID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the company check without blocking. The Boolean result reaches
    ''' IntegratedAccountingCompanyCompleted handlers through the copied Results array, not as a
    ''' return value.
    ''' </summary>
    Public Overloads Sub IntegratedAccountingCompanyAsync(ByVal companyID As String, ByVal userState As Object)
        If (Me.IntegratedAccountingCompanyOperationCompleted Is Nothing) Then
            Me.IntegratedAccountingCompanyOperationCompleted = AddressOf Me.OnIntegratedAccountingCompanyOperationCompleted
        End If
        Me.InvokeAsync("IntegratedAccountingCompany", New Object() {companyID}, Me.IntegratedAccountingCompanyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the framework's completion args in the company-specific args type, but only when at
    ''' least one handler is subscribed.
    ''' </summary>
    Private Sub OnIntegratedAccountingCompanyOperationCompleted(ByVal arg As Object)
        If (Not (Me.IntegratedAccountingCompanyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent IntegratedAccountingCompanyCompleted(Me, New IntegratedAccountingCompanyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes no request parameters, so the empty argument array produces a wrapped request element
    ''' with no children. The string result is read from index 0.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://portal-vendor.example/sfPMS/sfData/LicenseType", RequestNamespace:="http://portal-vendor.example/sfPMS/sfData", ResponseNamespace:="http://portal-vendor.example/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function LicenseType() As String
        ' New Object(-1) {} is the zero-length argument list, matching the method's empty
        ' parameter list. Supplying arguments here would not match the SOAP metadata.
        Dim results() As Object = Me.Invoke("LicenseType", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Non-blocking form of LicenseType. The callback receives the IAsyncResult, which must then be
    ''' passed to EndLicenseType.
    ''' </summary>
    Public Function BeginLicenseType(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("LicenseType", New Object(-1) {}, callback, asyncState)
    End Function
    
    Public Function EndLicenseType(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub LicenseTypeAsync()
        Me.LicenseTypeAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts LicenseType without blocking. The result is delivered only through the
    ''' LicenseTypeCompleted event, so a caller must subscribe before calling or the answer is
    ''' discarded.
    ''' </summary>
    Public Overloads Sub LicenseTypeAsync(ByVal userState As Object)
        If (Me.LicenseTypeOperationCompleted Is Nothing) Then
            Me.LicenseTypeOperationCompleted = AddressOf Me.OnLicenseTypeOperationCompleted
        End If
        Me.InvokeAsync("LicenseType", New Object(-1) {}, Me.LicenseTypeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' When no LicenseTypeCompleted handler is attached, the finished call's result is dropped
    ''' without any args being built.
    ''' </summary>
    Private Sub OnLicenseTypeOperationCompleted(ByVal arg As Object)
        If (Not (Me.LicenseTypeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent LicenseTypeCompleted(Me, New LicenseTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Parameterless string query that sends the same session header as the other operations. It
    ''' returns whatever text the service puts in the response's first element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://portal-vendor.example/sfPMS/sfData/LastSqlResult", RequestNamespace:="http://portal-vendor.example/sfPMS/sfData", ResponseNamespace:="http://portal-vendor.example/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function LastSqlResult() As String
        ' Synchronous round trip that blocks the calling thread until the service answers or a
        ' transport timeout raises an exception.
        Dim results() As Object = Me.Invoke("LastSqlResult", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginLastSqlResult(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("LastSqlResult", New Object(-1) {}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads element 0 as the string result. Calling this twice with the same IAsyncResult, or with
    ''' one from a different operation, is outside the pattern the framework supports.
    ''' </summary>
    Public Function EndLastSqlResult(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub LastSqlResultAsync()
        Me.LastSqlResultAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' Shares the cached LastSqlResultOperationCompleted delegate. Only the userState argument
    ''' distinguishes one call from another.
    ''' </summary>
    Public Overloads Sub LastSqlResultAsync(ByVal userState As Object)
        If (Me.LastSqlResultOperationCompleted Is Nothing) Then
            Me.LastSqlResultOperationCompleted = AddressOf Me.OnLastSqlResultOperationCompleted
        End If
        Me.InvokeAsync("LastSqlResult", New Object(-1) {}, Me.LastSqlResultOperationCompleted, userState)
    End Sub
    
    Private Sub OnLastSqlResultOperationCompleted(ByVal arg As Object)
        If (Not (Me.LastSqlResultCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent LastSqlResultCompleted(Me, New LastSqlResultCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Another parameterless string operation. It follows the same request shape as LicenseType and
    ''' LastSqlResult and differs only in its action and operation name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://portal-vendor.example/sfPMS/sfData/ErrorInfo", RequestNamespace:="http://portal-vendor.example/sfPMS/sfData", ResponseNamespace:="http://portal-vendor.example/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ErrorInfo() As String
        ' Blocks until the service answers. A SOAP fault from the service surfaces as an exception
        ' here rather than as a returned string.
        Dim results() As Object = Me.Invoke("ErrorInfo", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginErrorInfo(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ErrorInfo", New Object(-1) {}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the BeginErrorInfo call. A Nothing element gives a Nothing string.
    ''' </summary>
    Public Function EndErrorInfo(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ErrorInfoAsync()
        Me.ErrorInfoAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily creates the ErrorInfoOperationCompleted delegate and then queues the call with an
    ''' empty argument array.
    ''' </summary>
    Public Overloads Sub ErrorInfoAsync(ByVal userState As Object)
        If (Me.ErrorInfoOperationCompleted Is Nothing) Then
            Me.ErrorInfoOperationCompleted = AddressOf Me.OnErrorInfoOperationCompleted
        End If
        Me.InvokeAsync("ErrorInfo", New Object(-1) {}, Me.ErrorInfoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Routes the completion to ErrorInfoCompleted subscribers. The string result stays inside the
    ''' copied Results array.
    ''' </summary>
    Private Sub OnErrorInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.ErrorInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ErrorInfoCompleted(Me, New ErrorInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Because ds is declared ByRef, the framework treats it as an in/out parameter. It is
    ''' serialized into the request, and the service's copy returns as a second response element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://portal-vendor.example/sfPMS/sfData/GetCodeTables", RequestNamespace:="http://portal-vendor.example/sfPMS/sfData", ResponseNamespace:="http://portal-vendor.example/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCodeTables(ByRef ds As PMData) As Boolean
        ' The array holds the caller's ds as it stands at the call. Whatever was passed, including
        ' Nothing, is what gets serialized.
        Dim results() As Object = Me.Invoke("GetCodeTables", New Object() {ds})
        ' Index 1 is the returned PMData, because the response array lists the return value first
        ' and then each ByRef parameter in declaration order. Assigning it replaces the caller's
        ' variable with the dataset from the response.
        ds = CType(results(1),PMData)
        ' The Boolean is read after ds has been reassigned, so the caller's variable holds the
        ' returned tables whatever the Boolean says.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' ds is ByVal here, so starting the call does not write anything back. The returned dataset is
    ''' available only from EndGetCodeTables.
    ''' </summary>
    Public Function BeginGetCodeTables(ByVal ds As PMData, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetCodeTables", New Object() {ds}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pairs with BeginGetCodeTables. The ByRef ds receives index 1, so callers should pass the
    ''' variable they want filled with the returned tables.
    ''' </summary>
    Public Function EndGetCodeTables(ByVal asyncResult As System.IAsyncResult, ByRef ds As PMData) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ds = CType(results(1),PMData)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub GetCodeTablesAsync(ByVal ds As PMData)
        Me.GetCodeTablesAsync(ds, Nothing)
    End Sub
    
    ''' <summary>
    ''' The event path has no ByRef parameter. The returned dataset therefore reaches handlers only
    ''' through the Results array copied into GetCodeTablesCompletedEventArgs.
    ''' </summary>
    Public Overloads Sub GetCodeTablesAsync(ByVal ds As PMData, ByVal userState As Object)
        If (Me.GetCodeTablesOperationCompleted Is Nothing) Then
            Me.GetCodeTablesOperationCompleted = AddressOf Me.OnGetCodeTablesOperationCompleted
        End If
        Me.InvokeAsync("GetCodeTables", New Object() {ds}, Me.GetCodeTablesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCodeTablesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCodeTablesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCodeTablesCompleted(Me, New GetCodeTablesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes asOf by value and ds as an in/out parameter. The Boolean comes back at index 0 and the
    ''' returned DataSet at index 1.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://portal-vendor.example/sfPMS/sfData/GetCodeAndConfigTables", RequestNamespace:="http://portal-vendor.example/sfPMS/sfData", ResponseNamespace:="http://portal-vendor.example/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCodeAndConfigTables(ByVal asOf As Date, ByRef ds As System.Data.DataSet) As Boolean
        ' Argument order follows the parameter order, asOf then ds. Only the return value and the
        ' ByRef parameter appear in the response, so ds sits at index 1, not 2.
        Dim results() As Object = Me.Invoke("GetCodeAndConfigTables", New Object() {asOf, ds})
        ' Replaces the caller's ds variable with the deserialized DataSet before the Boolean is
        ' returned.
        ds = CType(results(1),System.Data.DataSet)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Both asOf and ds are captured into the argument array now. Changes the caller makes to ds
    ''' afterwards may or may not be sent, depending on when serialization runs, so ds should be
    ''' left alone until the call completes.
    ''' </summary>
    Public Function BeginGetCodeAndConfigTables(ByVal asOf As Date, ByVal ds As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetCodeAndConfigTables", New Object() {asOf, ds}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Use with the IAsyncResult from BeginGetCodeAndConfigTables. ds receives index 1 and the
    ''' Boolean comes from index 0, as in the synchronous form.
    ''' </summary>
    Public Function EndGetCodeAndConfigTables(ByVal asyncResult As System.IAsyncResult, ByRef ds As System.Data.DataSet) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ds = CType(results(1),System.Data.DataSet)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub GetCodeAndConfigTablesAsync(ByVal asOf As Date, ByVal ds As System.Data.DataSet)
        Me.GetCodeAndConfigTablesAsync(asOf, ds, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form. Handlers of GetCodeAndConfigTablesCompleted find both the Boolean and the
    ''' returned DataSet in the copied Results array.
    ''' </summary>
    Public Overloads Sub GetCodeAndConfigTablesAsync(ByVal asOf As Date, ByVal ds As System.Data.DataSet, ByVal userState As Object)
        If (Me.GetCodeAndConfigTablesOperationCompleted Is Nothing) Then
            Me.GetCodeAndConfigTablesOperationCompleted = AddressOf Me.OnGetCodeAndConfigTablesOperationCompleted
        End If
        Me.InvokeAsync("GetCodeAndConfigTables", New Object() {asOf, ds}, Me.GetCodeAndConfigTablesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetCodeAndConfigTablesCompleted only when a handler is attached. Otherwise the
    ''' returned DataSet is discarded with the args.
    ''' </summary>
    Private Sub OnGetCodeAndConfigTablesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCodeAndConfigTablesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCodeAndConfigTablesCompleted(Me, New GetCodeAndConfigTablesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Four input parameters and no ByRef ones, so the response array holds only the filter string
    ''' at index 0. docTypeKey is a Guid structure and is boxed when placed in the argument array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://portal-vendor.example/sfPMS/sfData/GetCodeSetFilter", RequestNamespace:="http://portal-vendor.example/sfPMS/sfData", ResponseNamespace:="http://portal-vendor.example/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCodeSetFilter(ByVal setClass As String, ByVal setName As String, ByVal docTypeKey As System.Guid, ByVal withLikes As Boolean) As String
        ' Argument order must match the parameter order setClass, setName, docTypeKey, withLikes,
        ' because values are serialized by position against the method's parameters.
        Dim results() As Object = Me.Invoke("GetCodeSetFilter", New Object() {setClass, setName, docTypeKey, withLikes})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Non-blocking form that takes the same four inputs, followed by callback and asyncState,
    ''' which are not sent to the service.
    ''' </summary>
    Public Function BeginGetCodeSetFilter(ByVal setClass As String, ByVal setName As String, ByVal docTypeKey As System.Guid, ByVal withLikes As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetCodeSetFilter", New Object() {setClass, setName, docTypeKey, withLikes}, callback, asyncState)
    End Function
    
    Public Function EndGetCodeSetFilter(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetCodeSetFilterAsync(ByVal setClass As String, ByVal setName As String, ByVal docTypeKey As System.Guid, ByVal withLikes As Boolean)
        Me.GetCodeSetFilterAsync(setClass, setName, docTypeKey, withLikes, Nothing)
    End Sub
    
    ''' <summary>
    ''' Captures all four inputs in a fresh array for each call, so concurrent calls with different
    ''' filters do not share arguments.
    ''' </summary>
    Public Overloads Sub GetCodeSetFilterAsync(ByVal setClass As String, ByVal setName As String, ByVal docTypeKey As System.Guid, ByVal withLikes As Boolean, ByVal userState As Object)
        If (Me.GetCodeSetFilterOperationCompleted Is Nothing) Then
            Me.GetCodeSetFilterOperationCompleted = AddressOf Me.OnGetCodeSetFilterOperationCompleted
        End If
        Me.InvokeAsync("GetCodeSetFilter", New Object() {setClass, setName, docTypeKey, withLikes}, Me.GetCodeSetFilterOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds GetCodeSetFilterCompletedEventArgs from the framework args for any subscribed
    ''' handler.
    ''' </summary>
    Private Sub OnGetCodeSetFilterOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCodeSetFilterCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCodeSetFilterCompleted(Me, New GetCodeSetFilterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends one string key and returns a Boolean. As with the other Boolean operations, a Nothing
    ''' element converts to False.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://portal-vendor.example/sfPMS/sfData/IsImageInCatalog", RequestNamespace:="http://portal-vendor.example/sfPMS/sfData", ResponseNamespace:="http://portal-vendor.example/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function IsImageInCatalog(ByVal ImageKey As String) As Boolean
        ' Blocks until the service answers whether ImageKey is present, as a Boolean at index 0.
        Dim results() As Object = Me.Invoke("IsImageInCatalog", New Object() {ImageKey})
        Return CType(results(0),Boolean)
    End Function
    
    Public Function BeginIsImageInCatalog(ByVal ImageKey As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("IsImageInCatalog", New Object() {ImageKey}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes BeginIsImageInCatalog. A transport or SOAP failure throws here rather than
    ''' returning False.
    ''' </summary>
    Public Function EndIsImageInCatalog(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub IsImageInCatalogAsync(ByVal ImageKey As String)
        Me.IsImageInCatalogAsync(ImageKey, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the check and delivers the Boolean through IsImageInCatalogCompleted. The cached
    ''' delegate is created only on the first call.
    ''' </summary>
    Public Overloads Sub IsImageInCatalogAsync(ByVal ImageKey As String, ByVal userState As Object)
        If (Me.IsImageInCatalogOperationCompleted Is Nothing) Then
            Me.IsImageInCatalogOperationCompleted = AddressOf Me.OnIsImageInCatalogOperationCompleted
        End If
        Me.InvokeAsync("IsImageInCatalog", New Object() {ImageKey}, Me.IsImageInCatalogOperationCompleted, userState)
    End Sub
    
    Private Sub OnIsImageInCatalogOperationCompleted(ByVal arg As Object)
        If (Not (Me.IsImageInCatalogCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent IsImageInCatalogCompleted(Me, New IsImageInCatalogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Five inputs: a query name, a project, two Guid keys and the DependsOn string array, which is
    ''' serialized as an array element inside the wrapped request. The result is a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://portal-vendor.example/sfPMS/sfData/ResolveQuery", RequestNamespace:="http://portal-vendor.example/sfPMS/sfData", ResponseNamespace:="http://portal-vendor.example/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ResolveQuery(ByVal queryName As String, ByVal project As String, ByVal docMasterKey As System.Guid, ByVal docTypeKey As System.Guid, ByVal DependsOn() As String) As System.Data.DataSet
        ' CType of a Nothing element to DataSet gives Nothing, so callers should test the result
        ' before reading its tables.
        Dim results() As Object = Me.Invoke("ResolveQuery", New Object() {queryName, project, docMasterKey, docTypeKey, DependsOn})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts ResolveQuery without blocking. The DependsOn array reference is placed in the
    ''' argument array, so the caller should not modify it until the call completes.
    ''' </summary>
    Public Function BeginResolveQuery(ByVal queryName As String, ByVal project As String, ByVal docMasterKey As System.Guid, ByVal docTypeKey As System.Guid, ByVal DependsOn() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ResolveQuery", New Object() {queryName, project, docMasterKey, docTypeKey, DependsOn}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns index 0 as the DataSet. There is no ByRef output for this operation.
    ''' </summary>
    Public Function EndResolveQuery(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub ResolveQueryAsync(ByVal queryName As String, ByVal project As String, ByVal docMasterKey As System.Guid, ByVal docTypeKey As System.Guid, ByVal DependsOn() As String)
        Me.ResolveQueryAsync(queryName, project, docMasterKey, docTypeKey, DependsOn, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form. The resolved DataSet reaches ResolveQueryCompleted handlers through the
    ''' copied Results array.
    ''' </summary>
    Public Overloads Sub ResolveQueryAsync(ByVal queryName As String, ByVal project As String, ByVal docMasterKey As System.Guid, ByVal docTypeKey As System.Guid, ByVal DependsOn() As String, ByVal userState As Object)
        If (Me.ResolveQueryOperationCompleted Is Nothing) Then
            Me.ResolveQueryOperationCompleted = AddressOf Me.OnResolveQueryOperationCompleted
        End If
        Me.InvokeAsync("ResolveQuery", New Object() {queryName, project, docMasterKey, docTypeKey, DependsOn}, Me.ResolveQueryOperationCompleted, userState)
    End Sub
    
    Private Sub OnResolveQueryOperationCompleted(ByVal arg As Object)
        If (Not (Me.ResolveQueryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ResolveQueryCompleted(Me, New ResolveQueryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Three inputs: the lookup name, the DependsOn string array and a filterValues string. The
    ''' result is a DataSet read from index 0.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://portal-vendor.example/sfPMS/sfData/GetLookupResult", RequestNamespace:="http://portal-vendor.example/sfPMS/sfData", ResponseNamespace:="http://portal-vendor.example/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLookupResult(ByVal lookupName As String, ByVal DependsOn() As String, ByVal filterValues As String) As System.Data.DataSet
        ' Positions in the argument array follow the parameter order lookupName, DependsOn,
        ' filterValues. Swapping them would send values under the wrong elements.
        Dim results() As Object = Me.Invoke("GetLookupResult", New Object() {lookupName, DependsOn, filterValues})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginGetLookupResult(ByVal lookupName As String, ByVal DependsOn() As String, ByVal filterValues As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetLookupResult", New Object() {lookupName, DependsOn, filterValues}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes BeginGetLookupResult. A Nothing element gives a Nothing DataSet rather than an
    ''' exception.
    ''' </summary>
    Public Function EndGetLookupResult(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Overloads Sub GetLookupResultAsync(ByVal lookupName As String, ByVal DependsOn() As String, ByVal filterValues As String)
        Me.GetLookupResultAsync(lookupName, DependsOn, filterValues, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the lookup without blocking. The cached GetLookupResultOperationCompleted delegate
    ''' routes the result to OnGetLookupResultOperationCompleted.
    ''' </summary>
    Public Overloads Sub GetLookupResultAsync(ByVal lookupName As String, ByVal DependsOn() As String, ByVal filterValues As String, ByVal userState As Object)
        If (Me.GetLookupResultOperationCompleted Is Nothing) Then
            Me.GetLookupResultOperationCompleted = AddressOf Me.OnGetLookupResultOperationCompleted
        End If
        Me.InvokeAsync("GetLookupResult", New Object() {lookupName, DependsOn, filterValues}, Me.GetLookupResultOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetLookupResultCompleted with the framework's Results, Error, Cancelled and UserState
    ''' when a handler is subscribed.
    ''' </summary>
    Private Sub OnGetLookupResultOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetLookupResultCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetLookupResultCompleted(Me, New GetLookupResultCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a result name, a key value and the DependsOn array, and returns a descriptive string
    ''' read from index 0 of the response.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://portal-vendor.example/sfPMS/sfData/DescribeValueViaSoap", RequestNamespace:="http://portal-vendor.example/sfPMS/sfData", ResponseNamespace:="http://portal-vendor.example/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DescribeValueViaSoap(ByVal ResultName As String, ByVal KeyValue As String, ByVal DependsOn() As String) As String
        ' Blocks for the round trip. A null DependsOn is passed as is and serialized as an absent
        ' or nil element.
        Dim results() As Object = Me.Invoke("DescribeValueViaSoap", New Object() {ResultName, KeyValue, DependsOn})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Non-blocking form of DescribeValueViaSoap. Its IAsyncResult must be passed to
    ''' EndDescribeValueViaSoap.
    ''' </summary>
    Public Function BeginDescribeValueViaSoap(ByVal ResultName As String, ByVal KeyValue As String, ByVal DependsOn() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DescribeValueViaSoap", New Object() {ResultName, KeyValue, DependsOn}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns index 0 as a string after EndInvoke, which rethrows any error from the call.
    ''' </summary>
    Public Function EndDescribeValueViaSoap(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
End Class
