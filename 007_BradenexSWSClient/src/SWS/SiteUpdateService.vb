Option Strict Off
Option Explicit On

Imports System.Web.Services.Protocols

Namespace SWS

    ''' <summary>
    ''' Hand-kept SOAP proxy of the SiteUpdateService (document/literal), holding the operations SWSClient calls.
    ''' The URL defaults to port 3280 (SWSClient derives its other ports from it); SWSClient.SetServiceURL replaces it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Web.Services.WebServiceBindingAttribute(Name:="SiteUpdateServiceSoap", [Namespace]:="http://tempuri.org/sws/SiteUpdateService")> _
    Public Class SiteUpdateService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' The SOAP header attributes bind to this field by its name. Authenticate marks the header
        ''' as outbound only, so the server's reply fills this field. Every other operation marks it
        ''' inbound, so each sends whatever the field holds when it is called. Nothing in this class
        ''' clears the field, so calls after SessionFinished still carry the last value.
        ''' </summary>
        Public SessionHeaderValue As SessionHeader

        Public Sub New()
            MyBase.New()
            ' Invoke reads Url on each call, so setting it after construction redirects every
            ' later operation without building a new proxy.
            Me.Url = "http://localhost:3280/SWS/SiteUpdateService.asmx"
        End Sub

        ''' <summary>
        ''' Each operation follows one pattern. Invoke serializes the object array, in parameter
        ''' order, into a wrapped literal request, and results(0) holds the deserialized return
        ''' value. The name string given to Invoke must match the .NET method name, because Invoke
        ''' finds the method's SOAP metadata by that name. A SOAP fault comes back as a
        ''' SoapException and a transport failure as a WebException.
        ''' </summary>
        <SoapHeaderAttribute("SessionHeaderValue")> _
        <SoapDocumentMethodAttribute("http://tempuri.org/sws/SiteUpdateService/GetVersion", RequestNamespace:="http://tempuri.org/sws/SiteUpdateService", ResponseNamespace:="http://tempuri.org/sws/SiteUpdateService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)> _
        Public Function GetVersion() As String
            ' GetVersion takes no arguments, so the empty array produces an empty request wrapper.
            Dim results() As Object = Me.Invoke("GetVersion", New Object() {})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' This is the only operation that reads the session header back. After it returns, the
        ''' header sent by the server is held in SessionHeaderValue for the operations below to
        ''' send.
        ''' </summary>
        <SoapHeaderAttribute("SessionHeaderValue", Direction:=SoapHeaderDirection.Out)> _
        <SoapDocumentMethodAttribute("http://tempuri.org/sws/SiteUpdateService/Authenticate", RequestNamespace:="http://tempuri.org/sws/SiteUpdateService", ResponseNamespace:="http://tempuri.org/sws/SiteUpdateService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)> _
        Public Function Authenticate(ByVal siteID As String, ByVal uID As String, ByVal clientDate As String) As Boolean
            ' The arguments go in the order siteID, uID, clientDate, matching the wrapped element
            ' order. clientDate travels as a plain string, so its format is whatever the caller
            ' supplies.
            Dim results() As Object = Me.Invoke("Authenticate", New Object() {siteID, uID, clientDate})
            Return CType(results(0), Boolean)
        End Function

        <SoapHeaderAttribute("SessionHeaderValue")> _
        <SoapDocumentMethodAttribute("http://tempuri.org/sws/SiteUpdateService/Hello", RequestNamespace:="http://tempuri.org/sws/SiteUpdateService", ResponseNamespace:="http://tempuri.org/sws/SiteUpdateService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)> _
        Public Function Hello() As String
            Dim results() As Object = Me.Invoke("Hello", New Object() {})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' ClientVersion and ClientInfo each send one string and pass back the server's Boolean
        ''' answer. Neither one changes SessionHeaderValue.
        ''' </summary>
        <SoapHeaderAttribute("SessionHeaderValue")> _
        <SoapDocumentMethodAttribute("http://tempuri.org/sws/SiteUpdateService/ClientVersion", RequestNamespace:="http://tempuri.org/sws/SiteUpdateService", ResponseNamespace:="http://tempuri.org/sws/SiteUpdateService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)> _
        Public Function ClientVersion(ByVal version As String) As Boolean
            Dim results() As Object = Me.Invoke("ClientVersion", New Object() {version})
            Return CType(results(0), Boolean)
        End Function

        <SoapHeaderAttribute("SessionHeaderValue")> _
        <SoapDocumentMethodAttribute("http://tempuri.org/sws/SiteUpdateService/ClientInfo", RequestNamespace:="http://tempuri.org/sws/SiteUpdateService", ResponseNamespace:="http://tempuri.org/sws/SiteUpdateService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)> _
        Public Function ClientInfo(ByVal info As String) As Boolean
            Dim results() As Object = Me.Invoke("ClientInfo", New Object() {info})
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' The Integer from the server is passed through untouched, and the proxy gives no meaning
        ''' to any of its values.
        ''' </summary>
        <SoapHeaderAttribute("SessionHeaderValue")> _
        <SoapDocumentMethodAttribute("http://tempuri.org/sws/SiteUpdateService/RequestManifest", RequestNamespace:="http://tempuri.org/sws/SiteUpdateService", ResponseNamespace:="http://tempuri.org/sws/SiteUpdateService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)> _
        Public Function RequestManifest(ByVal manifestID As String) As Integer
            Dim results() As Object = Me.Invoke("RequestManifest", New Object() {manifestID})
            Return CType(results(0), Integer)
        End Function

        ''' <summary>
        ''' waitSeconds is sent to the server as an Integer. If the server holds the request for
        ''' that long, the proxy's Timeout (100 seconds unless changed) must be longer. For example,
        ''' waitSeconds of 120 with the default Timeout makes Invoke throw a WebException before the
        ''' Boolean arrives.
        ''' </summary>
        <SoapHeaderAttribute("SessionHeaderValue")> _
        <SoapDocumentMethodAttribute("http://tempuri.org/sws/SiteUpdateService/IsManifestReady", RequestNamespace:="http://tempuri.org/sws/SiteUpdateService", ResponseNamespace:="http://tempuri.org/sws/SiteUpdateService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)> _
        Public Function IsManifestReady(ByVal manifestID As String, ByVal waitSeconds As Integer) As Boolean
            Dim results() As Object = Me.Invoke("IsManifestReady", New Object() {manifestID, waitSeconds})
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' GetManifest and GetManifestList both cast results(0) to SUData, so the response element
        ''' must deserialize to that type. A missing element gives Nothing rather than an exception.
        ''' </summary>
        <SoapHeaderAttribute("SessionHeaderValue")> _
        <SoapDocumentMethodAttribute("http://tempuri.org/sws/SiteUpdateService/GetManifest", RequestNamespace:="http://tempuri.org/sws/SiteUpdateService", ResponseNamespace:="http://tempuri.org/sws/SiteUpdateService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)> _
        Public Function GetManifest(ByVal manifestID As String) As SUData
            Dim results() As Object = Me.Invoke("GetManifest", New Object() {manifestID})
            Return CType(results(0), SUData)
        End Function

        ''' <summary>
        ''' fn and hash are sent in that order. The returned bytes travel base64-encoded in the XML
        ''' and the serializer decodes them, so the whole payload is held in memory at once.
        ''' </summary>
        <SoapHeaderAttribute("SessionHeaderValue")> _
        <SoapDocumentMethodAttribute("http://tempuri.org/sws/SiteUpdateService/GetData", RequestNamespace:="http://tempuri.org/sws/SiteUpdateService", ResponseNamespace:="http://tempuri.org/sws/SiteUpdateService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)> _
        Public Function GetData(ByVal fn As String, ByVal hash As String) As Byte()
            Dim results() As Object = Me.Invoke("GetData", New Object() {fn, hash})
            Return CType(results(0), Byte())
        End Function

        ''' <summary>
        ''' TransferFailedStatus sends only fn, without the hash that GetData takes.
        ''' </summary>
        <SoapHeaderAttribute("SessionHeaderValue")> _
        <SoapDocumentMethodAttribute("http://tempuri.org/sws/SiteUpdateService/TransferFailedStatus", RequestNamespace:="http://tempuri.org/sws/SiteUpdateService", ResponseNamespace:="http://tempuri.org/sws/SiteUpdateService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)> _
        Public Function TransferFailedStatus(ByVal fn As String) As Boolean
            Dim results() As Object = Me.Invoke("TransferFailedStatus", New Object() {fn})
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' ResetSWS takes the same three arguments as Authenticate, but its header attribute uses
        ''' the default inbound direction. It therefore sends the current SessionHeaderValue and
        ''' never replaces it.
        ''' </summary>
        <SoapHeaderAttribute("SessionHeaderValue")> _
        <SoapDocumentMethodAttribute("http://tempuri.org/sws/SiteUpdateService/ResetSWS", RequestNamespace:="http://tempuri.org/sws/SiteUpdateService", ResponseNamespace:="http://tempuri.org/sws/SiteUpdateService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)> _
        Public Function ResetSWS(ByVal siteID As String, ByVal uID As String, ByVal clientDate As String) As Boolean
            Dim results() As Object = Me.Invoke("ResetSWS", New Object() {siteID, uID, clientDate})
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' SessionFinished sends the header like the other operations and leaves SessionHeaderValue
        ''' unchanged on the client.
        ''' </summary>
        <SoapHeaderAttribute("SessionHeaderValue")> _
        <SoapDocumentMethodAttribute("http://tempuri.org/sws/SiteUpdateService/SessionFinished", RequestNamespace:="http://tempuri.org/sws/SiteUpdateService", ResponseNamespace:="http://tempuri.org/sws/SiteUpdateService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)> _
        Public Function SessionFinished() As Boolean
            Dim results() As Object = Me.Invoke("SessionFinished", New Object() {})
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' GetManifestList returns the same SUData type as GetManifest, keyed by a list ID instead
        ''' of a manifest ID.
        ''' </summary>
        <SoapHeaderAttribute("SessionHeaderValue")> _
        <SoapDocumentMethodAttribute("http://tempuri.org/sws/SiteUpdateService/GetManifestList", RequestNamespace:="http://tempuri.org/sws/SiteUpdateService", ResponseNamespace:="http://tempuri.org/sws/SiteUpdateService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)> _
        Public Function GetManifestList(ByVal manifestListID As String) As SUData
            Dim results() As Object = Me.Invoke("GetManifestList", New Object() {manifestListID})
            Return CType(results(0), SUData)
        End Function

        ''' <summary>
        ''' The arguments are siteID, webID, versionID in that order. All three are String, so
        ''' swapping two of them still compiles and serializes.
        ''' </summary>
        <SoapHeaderAttribute("SessionHeaderValue")> _
        <SoapDocumentMethodAttribute("http://tempuri.org/sws/SiteUpdateService/SiteDeployed", RequestNamespace:="http://tempuri.org/sws/SiteUpdateService", ResponseNamespace:="http://tempuri.org/sws/SiteUpdateService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)> _
        Public Function SiteDeployed(ByVal siteID As String, ByVal webID As String, ByVal versionID As String) As Boolean
            Dim results() As Object = Me.Invoke("SiteDeployed", New Object() {siteID, webID, versionID})
            Return CType(results(0), Boolean)
        End Function
    End Class

End Namespace
