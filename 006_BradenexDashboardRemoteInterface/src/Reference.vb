' Client proxy for a SOAP data service, plus the serializable types it exchanges.
' FileVersionControl can be called three ways: blocking, through a Begin/End pair, or through the
' event-based Async overloads. All three pass the same four-element argument array to the base
' protocol. The reply array carries the Boolean result at index 0 and the service's PMData at
' index 1. Completion callbacks turn InvokeCompletedEventArgs into typed event arguments and raise
' the event only when a handler is attached. SessionHeader carries the session id that the
' SoapHeader attribute on FileVersionControl binds to the SessionHeaderValue member.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class sfData
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Runs when an InvokeAsync call finishes. Because the event is raised only when the backing
    ''' delegate is non-Nothing, a completion with no subscriber is silently dropped, error
    ''' included.
    ''' </summary>
    Private Sub OnGetPartConfigForFieldOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPartConfigForFieldCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPartConfigForFieldCompleted(Me, New GetPartConfigForFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The SoapHeader attribute attaches whatever SessionHeaderValue holds to the request, so it
    ''' should be set before this call if the service needs a session.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://vendor.example/sfPMS/sfData/FileVersionControl", RequestNamespace:="http://vendor.example/sfPMS/sfData", ResponseNamespace:="http://vendor.example/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FileVersionControl(ByRef ds As PMData, ByVal fileKey As System.Guid, ByVal newStatus As String, ByVal expires As Date) As Boolean
        Dim results() As Object = Me.Invoke("FileVersionControl", New Object() {ds, fileKey, newStatus, expires})
        ' ds is ByRef, so after the call the caller's variable points at the PMData the service
        ' returned, not at the object passed in. For a reply of {True, returnedData}, the method
        ' returns True and ds becomes returnedData.
        ds = CType(results(1),PMData)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' ds goes in ByVal here, so any updated PMData reaches the caller only through
    ''' EndFileVersionControl.
    ''' </summary>
    Public Function BeginFileVersionControl(ByVal ds As PMData, ByVal fileKey As System.Guid, ByVal newStatus As String, ByVal expires As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("FileVersionControl", New Object() {ds, fileKey, newStatus, expires}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Needs the IAsyncResult from BeginFileVersionControl. It blocks until the call completes and
    ''' unpacks the reply with the same index layout as the synchronous method.
    ''' </summary>
    Public Function EndFileVersionControl(ByVal asyncResult As System.IAsyncResult, ByRef ds As PMData) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ds = CType(results(1),PMData)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Passing Nothing as userState means the call cannot be told apart by state in the completed
    ''' event or in CancelAsync.
    ''' </summary>
    Public Overloads Sub FileVersionControlAsync(ByVal ds As PMData, ByVal fileKey As System.Guid, ByVal newStatus As String, ByVal expires As Date)
        Me.FileVersionControlAsync(ds, fileKey, newStatus, expires, Nothing)
    End Sub
    
    Public Overloads Sub FileVersionControlAsync(ByVal ds As PMData, ByVal fileKey As System.Guid, ByVal newStatus As String, ByVal expires As Date, ByVal userState As Object)
        ' The callback delegate is created on first use and cached in the field, so later calls
        ' reuse the same instance.
        If (Me.FileVersionControlOperationCompleted Is Nothing) Then
            Me.FileVersionControlOperationCompleted = AddressOf Me.OnFileVersionControlOperationCompleted
        End If
        Me.InvokeAsync("FileVersionControl", New Object() {ds, fileKey, newStatus, expires}, Me.FileVersionControlOperationCompleted, userState)
    End Sub
    
    Private Sub OnFileVersionControlOperationCompleted(ByVal arg As Object)
        ' Results in the event arguments keep the reply layout: index 0 holds the Boolean and
        ' index 1 holds the PMData.
        If (Not (Me.FileVersionControlCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent FileVersionControlCompleted(Me, New FileVersionControlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows exposes the base class's protected CancelAsync. The userState must be the object
    ''' given to the Async overload for that call to be matched.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        MyBase.CancelAsync(userState)
    End Sub
    
    ''' <summary>
    ''' Retry starts as False. A handler of SessionLostEventHandler can set it to True.
    ''' </summary>
    Public Class SessionLostEventArgs
        Inherits System.EventArgs
        
        Public Retry As Boolean = False
    End Class
    
    ''' <summary>
    ''' The members carry implicit values counting up from 0, so UID is 0, EMail is 1, and IISServer
    ''' is 6.
    ''' </summary>
    Public Enum ConnectionAttribute
        
        UID
        
        EMail
        
        FullName
        
        SiteID
        
        UserKey
        
        IdleForce
        
        IISServer
    End Enum
    
    ''' <summary>
    ''' Flags allows values to be combined with Or. Test for RemergeSparseTables with (value And
    ''' PMDataOptions.RemergeSparseTables) &lt;&gt; 0, since None is 0 and cannot be tested that
    ''' way.
    ''' </summary>
    <System.FlagsAttribute()>  _
    Public Enum PMDataOptions
        
        None = 0
        
        RemergeSparseTables = 1
    End Enum
    
    Public Delegate Sub SessionLostEventHandler(ByVal sender As Object, ByVal e As SessionLostEventArgs)
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vendor.example/sfPMS/sfData"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://vendor.example/sfPMS/sfData", IsNullable:=false)>  _
Public Class SessionHeader
    Inherits System.Web.Services.Protocols.SoapHeader
    
    Private sessionIdField As String
    
    ''' <summary>
    ''' XmlAnyAttribute gathers any attributes on the header element that do not map to SessionId,
    ''' so they survive deserialization and are written back on serialization.
    ''' </summary>
    Private anyAttrField() As System.Xml.XmlAttribute
    
    Public Property SessionId() As String
        Get
            Return Me.sessionIdField
        End Get
        Set
            Me.sessionIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
    Public Property AnyAttr() As System.Xml.XmlAttribute()
        Get
            Return Me.anyAttrField
        End Get
        Set
            Me.anyAttrField = value
        End Set
    End Property
End Class

''' <summary>
''' XmlInclude lets the serializer accept an UploadSessionControl wherever an UploadSessionState is
''' declared, writing it with an xsi:type marker.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vendor.example/sfPMS/sfData"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(UploadSessionControl))>  _
Public Class UploadSessionState
    
    Private sessionKeyField As String
    
    Private startedField As Date
    
    Private lastReceiveField As Date
    
    Private userKeyField As System.Guid
    
    ''' <summary>
    ''' These are plain get/set properties with no checks. Counters such as BytesReceived are Int32,
    ''' so their largest value is 2147483647, and nothing stops a caller storing a negative value.
    ''' </summary>
    Private bytesReceivedField As Integer
    
    Private bChunkCountField As Integer
    
    Private bDataTypeField As String
    
    ''' <summary>
    ''' A single Char, so one character is all the XML element can carry for this value.
    ''' </summary>
    Private bDestinationTypeField As Char
    
    Private bFinalIsCompressedField As Boolean
    
    Public Property SessionKey() As String
        Get
            Return Me.sessionKeyField
        End Get
        Set
            Me.sessionKeyField = value
        End Set
    End Property
    
    Public Property Started() As Date
        Get
            Return Me.startedField
        End Get
        Set
            Me.startedField = value
        End Set
    End Property
    
    Public Property LastReceive() As Date
        Get
            Return Me.lastReceiveField
        End Get
        Set
            Me.lastReceiveField = value
        End Set
    End Property
    
    Public Property UserKey() As System.Guid
        Get
            Return Me.userKeyField
        End Get
        Set
            Me.userKeyField = value
        End Set
    End Property
    
    Public Property BytesReceived() As Integer
        Get
            Return Me.bytesReceivedField
        End Get
        Set
            Me.bytesReceivedField = value
        End Set
    End Property
    
    Public Property bChunkCount() As Integer
        Get
            Return Me.bChunkCountField
        End Get
        Set
            Me.bChunkCountField = value
        End Set
    End Property
    
    Public Property bDataType() As String
        Get
            Return Me.bDataTypeField
        End Get
        Set
            Me.bDataTypeField = value
        End Set
    End Property
    
    Public Property bDestinationType() As Char
        Get
            Return Me.bDestinationTypeField
        End Get
        Set
            Me.bDestinationTypeField = value
        End Set
    End Property
    
    Public Property bFinalIsCompressed() As Boolean
        Get
            Return Me.bFinalIsCompressedField
        End Get
        Set
            Me.bFinalIsCompressedField = value
        End Set
    End Property
End Class

''' <summary>
''' Adds no members of its own. It exists only to appear as a separate XML type alongside
''' UploadSessionState.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://vendor.example/sfPMS/sfData")>  _
Public Class UploadSessionControl
    Inherits UploadSessionState
End Class
