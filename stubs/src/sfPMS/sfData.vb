' Replacement for the site's web data portal (sfData.asmx): a small working SOAP service that
' answers the operations the Bradenex client libraries call. Built into stubs/web/sfPMS/bin and
' served by stubs/src/WebHost (stubs/start-servers.sh). State lives under stubs/web/sfPMS/App_Data.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports Bradenex.DashboardRemoteInterface.WebDataPortal

<System.Web.Services.WebServiceAttribute([Namespace]:="http://BradenexManagement.com/sfPMS/sfData"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="sfDataSoap", [Namespace]:="http://BradenexManagement.com/sfPMS/sfData")>  _
Public Class sfData
    Inherits System.Web.Services.WebService

    Public SessionHeaderValue As SessionHeader

    Private ReadOnly Property SessionId As String
        Get
            If SessionHeaderValue Is Nothing Then Return String.Empty
            Return If(SessionHeaderValue.SessionId, String.Empty)
        End Get
    End Property

    Private Function User() As DataRow
        Dim u As DataRow = Portal.UserFor(SessionId)
        If u Is Nothing Then Throw New SoapException("Session is not authenticated", SoapException.ClientFaultCode)
        Return u
    End Function

    Private Function Fail(ByVal msg As String) As Boolean
        Portal.SetLastResult(SessionId, msg)
        Return False
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/Authenticate", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Authenticate(ByVal sLoginName As String, ByVal sKey As String, ByVal lBlind As Boolean) As Boolean
        Dim sid As String = Portal.Authenticate(sLoginName, sKey)
        If sid.Length = 0 Then Return False
        SessionHeaderValue = New SessionHeader()
        SessionHeaderValue.SessionId = sid
        Return True
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/Hello", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Hello() As String
        Dim u As DataRow = Portal.UserFor(SessionId)
        If u Is Nothing Then Return "Hello World!"
        Return "Hello " & CStr(u("UID"))
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/VerifyWSS", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VerifyWSS() As Boolean
        Return Portal.UserFor(SessionId) IsNot Nothing
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/Version", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Version() As String
        Return Portal.SiteSetting("Version")
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/CloseWebServiceSession", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseWebServiceSession()
        Portal.EndSession(SessionId)
    End Sub

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://portal-vendor.example/sfPMS/sfData/LastSqlResult", RequestNamespace:="http://portal-vendor.example/sfPMS/sfData", ResponseNamespace:="http://portal-vendor.example/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function LastSqlResult() As String
        Return Portal.LastResult(SessionId)
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://portal-vendor.example/sfPMS/sfData/DescribeValueViaSoap", RequestNamespace:="http://portal-vendor.example/sfPMS/sfData", ResponseNamespace:="http://portal-vendor.example/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DescribeValueViaSoap(ByVal ResultName As String, ByVal KeyValue As String, ByVal DependsOn() As String) As String
        User()
        Return Portal.Describe(ResultName, KeyValue)
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/RuleResult", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RuleResult(ByVal ruleName As String, ByVal testKey As String, ByVal filterValue As String) As String
        User()
        Return Portal.Rule(ruleName, testKey, filterValue)
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/RuleResultLong", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RuleResultLong(ByVal ruleName As String, ByVal testKey As String, ByVal filterValue As String) As String
        User()
        Return Portal.Rule(ruleName, testKey, filterValue)
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/RuleResultBoolean", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RuleResultBoolean(ByVal ruleName As String, ByVal testKey As String, ByVal filterValue As String) As Boolean
        User()
        Dim v As String = Portal.Rule(ruleName, testKey, filterValue)
        Return v.Length > 0 AndAlso CBool(v)
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetFileCatalogSettings", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub GetFileCatalogSettings(ByRef autoAttachTypeList As String, ByRef noGZTypeList As String, ByRef attachKBSizeLimit As Integer, ByRef uploadKBSizeLimit As Integer, ByRef directUploadOverKB As Integer)
        User()
        autoAttachTypeList = Portal.SiteSetting("AutoAttachTypeList")
        noGZTypeList = Portal.SiteSetting("NoGZTypeList")
        attachKBSizeLimit = CInt(Portal.SiteSetting("AttachKBSizeLimit"))
        uploadKBSizeLimit = CInt(Portal.SiteSetting("UploadKBSizeLimit"))
        directUploadOverKB = CInt(Portal.SiteSetting("DirectUploadOverKB"))
    End Sub

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BeltaTor.com/sfPMS/sfData/GetPermits", RequestNamespace:="http://BeltaTor.com/sfPMS/sfData", ResponseNamespace:="http://BeltaTor.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPermits(ucModule As String, ucFunction As String) As Integer
        User()
        Return Portal.Permits(ucModule, ucFunction)
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://portal-vendor.example/sfPMS/sfData/GetCodeAndConfigTables", RequestNamespace:="http://portal-vendor.example/sfPMS/sfData", ResponseNamespace:="http://portal-vendor.example/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCodeAndConfigTables(ByVal asOf As Date, ByRef ds As System.Data.DataSet) As Boolean
        User()
        ds = Portal.CodeTables()
        Return True
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetDataSet", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSet(ByVal sID As String, ByVal sType As String) As System.Data.DataSet
        Return Portal.GetDataSet(User(), sID, sType)
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BeltaTor.com/sfPMS/sfData/StartUpload", RequestNamespace:="http://BeltaTor.com/sfPMS/sfData", ResponseNamespace:="http://BeltaTor.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function StartUpload(dataType As String, destinationType As String, ByRef finalCompressed As Integer) As UploadSessionControl
        Return Catalog.StartUpload(Portal.UserKey(User()), dataType, destinationType, finalCompressed)
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BeltaTor.com/sfPMS/sfData/UploadChunk", RequestNamespace:="http://BeltaTor.com/sfPMS/sfData", ResponseNamespace:="http://BeltaTor.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadChunk(ByRef uploadState As UploadSessionControl, chunkNumber As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> bData() As Byte, isCompressed As Boolean, bHash As String) As Boolean
        User()
        Dim msg As String = Catalog.UploadChunk(uploadState, chunkNumber, bData, isCompressed, bHash)
        If msg.Length > 0 Then Return Fail(msg)
        Return True
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/StoreFileImageData", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function StoreFileImageData(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal theFileData() As Byte, ByVal binMethod As String) As Boolean
        Dim msg As String = Catalog.StoreFileImageData(User(), theFileData, binMethod, False)
        If msg.Length > 0 Then Return Fail(msg)
        Return True
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/CheckInFileImageData", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckInFileImageData(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal theFileData() As Byte, ByVal binMethod As String) As Boolean
        Dim msg As String = Catalog.StoreFileImageData(User(), theFileData, binMethod, True)
        If msg.Length > 0 Then Return Fail(msg)
        Return True
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/VerifyCurrentFileHash", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VerifyCurrentFileHash(ByVal fileKey As String, ByVal md5Hash As String) As Integer
        User()
        Return Catalog.VerifyCurrentFileHash(fileKey, md5Hash)
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetFileImage", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFileImage(ByVal FileKey As String) As PMData
        User()
        Return Catalog.GetFileImage(fileKey:=FileKey, revID:=0)
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetSpecificFileImage", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSpecificFileImage(ByVal FileKey As String, ByVal RevID As Integer) As PMData
        User()
        Return Catalog.GetFileImage(FileKey, RevID)
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetFileVersionHistory", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFileVersionHistory(ByVal FileKey As String, ByVal RevID As Integer) As PMData
        User()
        Return Catalog.GetFileVersionHistory(FileKey)
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/SaveFileRecognizeInfo", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveFileRecognizeInfo(ByVal sFileKey As String, ByVal RevID As Integer, ByVal State As Char, ByVal TextData As String, ByVal ExtendedData As String) As Boolean
        User()
        Return Catalog.SaveText(sFileKey, RevID, State, TextData)
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/CatalogApproveFileVersion", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CatalogApproveFileVersion(ByVal fileKey As System.Guid, ByVal revID As Integer) As Boolean
        User()
        Return Catalog.Approve(fileKey, revID)
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/FileAccessControl", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FileAccessControl(ByVal fileKey As System.Guid, ByVal newStatus As String, ByVal expires As Date) As Boolean
        Return Catalog.AccessControl(Portal.UserKey(User()), fileKey, newStatus)
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/CatalogFolderKey", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CatalogFolderKey(ByVal folderPath As String, ByVal createIfMissing As Boolean) As System.Guid
        User()
        Return Catalog.FolderKey(folderPath, createIfMissing)
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetFileListByHash", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFileListByHash(ByRef ds As PMData, ByVal DataHash As String) As Boolean
        User()
        ds = Catalog.FileListByHash(ds, DataHash)
        Return True
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/NewDocMaster", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function NewDocMaster(ByRef ds As PMData, ByVal docTypeKey As String) As Boolean
        ds = Documents.NewDocMaster(User(), ds, docTypeKey, String.Empty)
        Return True
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/NewDocMasterForProject", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function NewDocMasterForProject(ByRef ds As PMData, ByVal docTypeKey As String, ByVal project As String) As Boolean
        ds = Documents.NewDocMaster(User(), ds, docTypeKey, project)
        Return True
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/DocRouting", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DocRouting(ByRef ds As PMData, ByVal routeName As String) As Boolean
        User()
        ds = Documents.DocRouting(ds, routeName)
        Return True
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/SaveDocMaster", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveDocMaster(ByVal ds As PMData) As Boolean
        Dim msg As String = Documents.SaveDocMaster(User(), ds)
        If msg.Length > 0 Then Return Fail(msg)
        Return True
    End Function

    <System.Web.Services.WebMethodAttribute(),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("SessionHeaderValue"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://BradenexManagement.com/sfPMS/sfData/GetDoc", RequestNamespace:="http://BradenexManagement.com/sfPMS/sfData", ResponseNamespace:="http://BradenexManagement.com/sfPMS/sfData", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDoc(ByRef ds As PMData, ByVal docKey As String) As Boolean
        User()
        Dim found As PMData = Documents.GetDoc(docKey)
        If found Is Nothing Then Return Fail("Document not found: " & docKey)
        ds = found
        Return True
    End Function
End Class
