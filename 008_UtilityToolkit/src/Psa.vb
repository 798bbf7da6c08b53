Imports System.Net
Imports Microsoft.VisualBasic.ApplicationServices
Imports nsoftware.IPWorks
Imports UtilityToolkit.Sys

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Web.Services.WebServiceBindingAttribute(Name:="SiteUpdateServiceSoap", [Namespace]:="http://tempuri.org/sws/SiteUpdateService")> _
Public Class BradenexErrorReportService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    Private Shared ProxyAddress As String
    Private Shared ProxyMode As Int32 = 0

    ''' <summary>
    ''' Asks the system default proxy which address it would use for the report host. When it hands
    ''' back the host address itself, the request would go direct, so an empty string is returned to
    ''' mean "no proxy".
    ''' </summary>
    Private Shared Function GetWebProxy() As String
        Dim sProxy As String
        Dim sURL = "https://reports.example/"
        sProxy = Net.WebRequest.DefaultWebProxy.GetProxy(New Uri(sURL)).ToString
        If sProxy = sURL Then
            sProxy = String.Empty
        End If
        Return sProxy
    End Function

    Public Shared Sub ClearProxy()
        ProxyAddress = String.Empty
        ' Any nonzero mode stops later constructors from looking up the proxy. With the address
        ' empty, they then set no proxy.
        ProxyMode = 9
    End Sub

    '''<remarks/>
    Public Sub New()
        MyBase.New()
        Me.Url = "https://reports.example/sws/main.asmx"
        ' ProxyMode is shared, so only the first instance built while the mode is 0 does the
        ' lookup. Later instances reuse the shared ProxyAddress.
        If ProxyMode = 0 Then
            Try
                ProxyAddress = GetWebProxy()
            Catch ex As Exception
                Trace.WriteLine(String.Format("{0}: <!> {1}, GetWebProxy - {2} ", Now.ToString(TraceTimeFormat), Reflection.MethodBase.GetCurrentMethod.Name, ex.ToString))
            Finally
                ' Runs even when the lookup throws, so a failed lookup is not retried.
                ' ProxyAddress then keeps its prior value, which may be Nothing, and no proxy is
                ' set.
                ProxyMode = 1
            End Try
        End If
        ' True makes local addresses bypass the proxy. The default credentials answer proxy
        ' authentication.
        If Not String.IsNullOrEmpty(ProxyAddress) Then Proxy = New WebProxy(ProxyAddress, True, Nothing, CredentialCache.DefaultCredentials)
    End Sub

    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set(ByVal value As String)
            MyBase.Url = value
        End Set
    End Property

    '''<remarks/>
    Public Event AssertionInfoCompleted As AssertionInfoCompletedEventHandler

    ''' <remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/sws/SiteUpdateService/AssertionInfo", RequestNamespace:="http://tempuri.org/sws/SiteUpdateService", ResponseNamespace:="http://tempuri.org/sws/SiteUpdateService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function AssertionInfo(ByVal aSubject As String, ByVal aBody As String) As Boolean
        Dim results() As Object = Me.Invoke("AssertionInfo", New Object() {aSubject, aBody})
        Return CType(results(0), Boolean)
    End Function

    ''' <remarks/>
    Public Function BeginAssertionInfo(ByVal aSubject As String, ByVal aBody As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("AssertionInfo", New Object() {aSubject, aBody}, callback, asyncState)
    End Function

    ''' <remarks/>
    Public Function EndAssertionInfo(ByVal asyncResult As System.IAsyncResult) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Boolean)
    End Function

    ''' <remarks/>
    Public Overloads Sub AssertionInfoAsync(ByVal aSubject As String, ByVal aBody As String)
        Me.AssertionInfoAsync(aSubject, aBody, Nothing)
    End Sub

    ''' <remarks/>
    Public Overloads Sub AssertionInfoAsync(ByVal aSubject As String, ByVal aBody As String, ByVal userState As Object)
        ' The callback delegate is made once per instance and reused by every asynchronous call.
        If (Me.AssertionInfoOperationCompleted Is Nothing) Then
            Me.AssertionInfoOperationCompleted = AddressOf Me.OnAssertionInfoOperationCompleted
        End If
        Me.InvokeAsync("AssertionInfo", New Object() {aSubject, aBody}, Me.AssertionInfoOperationCompleted, userState)
    End Sub

    Private Sub OnAssertionInfoOperationCompleted(ByVal arg As Object)
        ' The event is raised only when there is at least one handler.
        If (Not (Me.AssertionInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AssertionInfoCompleted(Me, New AssertionInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    Private AssertionInfoOperationCompleted As System.Threading.SendOrPostCallback

End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class AssertionInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws the call's error, or signals cancellation, before results is read.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), Boolean)
        End Get
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")> _
Public Delegate Sub AssertionInfoCompletedEventHandler(ByVal sender As Object, ByVal e As AssertionInfoCompletedEventArgs)
