Option Strict Off
Option Explicit On

Imports Bradenex.DashboardRemoteInterface.WebDataPortal
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global.Bradenex.DashboardRemoteInterface.UpdateServiceClient

    ''' <summary>
    ''' Proxy for the site's update service (sfUpdateService.asmx): version, sign-in, the update
    ''' manifest (UPData) and the files it lists. The session header is the web data portal's.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="sfUpdateServiceSoap", [Namespace]:="http://BradenexManagement.com/sfPMS/sfUpdateService")>  _
    Partial Public Class sfUpdateService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' This field holds the session header object. The SoapHeaderAttribute on the methods below
        ''' names the SessionHeaderValue property, and the SOAP client reads that member by
        ''' reflection when it builds each request.
        ''' </summary>
        Private sessionHeaderValueField As SessionHeader
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The default endpoint comes from the application settings. Assign Url after
            ' construction to reach another server.
            Me.Url = Global.Bradenex.DashboardRemoteInterface.WebDataPortal.My.MySettings.Default.sfUpdateService_Url
        End Sub
        
        ''' <summary>
        ''' Authenticate marks this header InOut, so the header in its response replaces the value
        ''' stored here. The other header-bearing methods only send it. GetVersion has no header
        ''' attribute, so it sends no session state.
        ''' </summary>
        Public Property SessionHeaderValue() As SessionHeader
            Get
                Return Me.sessionHeaderValueField
            End Get
            Set
                ' A value set here is sent with every later call whose attribute names this
                ' property, until a response from Authenticate replaces it.
                Me.sessionHeaderValueField = value
            End Set
        End Property

        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfUpdateService/GetVersion", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfUpdateService", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfUpdateService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVersion() As String
            ' New Object(-1) {} is an empty argument array because GetVersion takes no parameters.
            ' Invoke finds the method's SOAP settings by this name string, so the string must
            ' match the method name exactly.
            Dim results() As Object = Me.Invoke("GetVersion", New Object(-1) {})
            ' results(0) is the return value. With Option Strict Off, CType converts the Object at
            ' run time, and a Nothing result stays Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfUpdateService/Authenticate", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfUpdateService", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfUpdateService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Authenticate(ByVal SID As String, ByVal UID As String, ByVal dateString As String) As Boolean
            ' The values must be in the same order as this signature's parameters, SID, UID and
            ' dateString, because Invoke maps them to the parameters by position.
            Dim results() As Object = Me.Invoke("Authenticate", New Object() {SID, UID, dateString})
            ' CType of a Nothing result to Boolean gives False, so a missing return value reads
            ' the same as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfUpdateService/Hello", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfUpdateService", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfUpdateService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Hello() As String
            ' Unlike GetVersion, this parameterless call carries the session header.
            Dim results() As Object = Me.Invoke("Hello", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfUpdateService/ClientVersion", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfUpdateService", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfUpdateService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientVersion(ByVal ver As String) As Boolean
            ' ver is sent as a string element named after the parameter, and the reply comes back
            ' in results(0) as a Boolean.
            Dim results() As Object = Me.Invoke("ClientVersion", New Object() {ver})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfUpdateService/ClientInfo", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfUpdateService", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfUpdateService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientInfo(ByVal info As String) As Boolean
            ' This call has the same shape as ClientVersion: one string in, a Boolean out, and the
            ' session header sent with it.
            Dim results() As Object = Me.Invoke("ClientInfo", New Object() {info})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfUpdateService/GetManifest", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfUpdateService", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfUpdateService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetManifest(ByVal manifestID As String) As UPData
            ' The manifest reply is deserialized into a UPData object, which is held at index 0.
            Dim results() As Object = Me.Invoke("GetManifest", New Object() {manifestID})
            ' If results(0) is Nothing, the cast returns Nothing, so a caller must check before
            ' reading the manifest.
            Return CType(results(0),UPData)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfUpdateService/GetData", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfUpdateService", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfUpdateService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetData(ByVal fn As String, ByVal hash As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' fn and hash are sent as two string arguments in this order. The return is declared
            ' base64Binary, so the bytes arrive Base64-encoded and are decoded into the array.
            Dim results() As Object = Me.Invoke("GetData", New Object() {fn, hash})
            ' The array is returned as deserialized, and a Nothing reply passes through unchanged.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfUpdateService/TransferFailedStatus", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfUpdateService", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfUpdateService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TransferFailedStatus(ByVal fn As String) As Boolean
            ' This call takes a single string fn, the same parameter name and type that GetData
            ' uses, and returns the server's Boolean.
            Dim results() As Object = Me.Invoke("TransferFailedStatus", New Object() {fn})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfUpdateService/SessionFinished", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfUpdateService", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfUpdateService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SessionFinished() As Boolean
            ' The session header is still sent with this call, and nothing here clears
            ' SessionHeaderValue, so a later call on this proxy sends the same header.
            Dim results() As Object = Me.Invoke("SessionFinished", New Object(-1) {})
            ' As with the other Boolean calls, a Nothing result converts to False.
            Return CType(results(0),Boolean)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AuthenticateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This field holds the raw result array of an asynchronous call. For this operation only
        ''' index 0, the Boolean return, is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor is Friend, so only code in this assembly creates these objects.
        ''' exception and cancelled go to the base class, which RaiseExceptionIfNecessary checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' If the call failed, this throws TargetInvocationException wrapping the error. If
                ' it was cancelled, it throws InvalidOperationException. Either way it throws
                ' before results is read, so Result never returns a value from a failed or
                ' cancelled call.
                Me.RaiseExceptionIfNecessary
                ' CType of a Nothing element to Boolean gives False rather than throwing.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ClientInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This array is set once by the constructor and only read by Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result runs the same checks as AuthenticateCompletedEventArgs.Result: a failure or
        ''' cancellation throws, and otherwise index 0 is converted to Boolean.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ClientVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' The error is checked before cancellation, so if both are set,
                ' TargetInvocationException is the one thrown.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The array reference is stored as passed, and results(0) is expected to hold the decoded
        ''' byte array of GetData.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The cast hands back the same array object that results(0) holds, not a copy.
        ''' </summary>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' A caller that changes the returned array changes the one stored here, and any
                ' later read of Result sees the change.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetManifestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The base class keeps exception, cancelled and userState. This class keeps only the
        ''' result array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UPData
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast only checks the type. If index 0 holds something other than a UPData,
                ' InvalidCastException is thrown here, after the error and cancellation checks
                ' have passed.
                Return CType(Me.results(0),UPData)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' This is the version string reply. Nothing is returned as Nothing, not as an empty
        ''' string.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class HelloCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' userState is passed to the base class unchanged, which exposes it as UserState so a
        ''' handler can match a reply to its request.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' RaiseExceptionIfNecessary has already run, so reaching this line means the call
                ' neither failed nor was cancelled.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class HelloWorldCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' This class is built like HelloCompletedEventArgs, with the same three base arguments and
        ''' a stored result array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' The String result is read from index 0 only after the same failure and
                ' cancellation checks.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SessionFinishedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Only the result array is kept here. Cancelled and Error are read from the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' Reading Result on a failed call throws on every read, not just the first,
                ' because the check runs inside the getter.
                Me.RaiseExceptionIfNecessary
                ' This is the Boolean reply of SessionFinished, and a Nothing element converts to
                ' False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TransferFailedStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' This is the same constructor pattern as the other event argument classes in this
        ''' namespace.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' The exception checks run before the index, so results(0) is read only after a
                ' successful call.
                Me.RaiseExceptionIfNecessary
                ' This is the Boolean reply of TransferFailedStatus, and a Nothing element
                ' converts to False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
End Namespace
