' Replacement for the site's update service (sfUpdateService.asmx), part of the sfPMS stand-in
' server: a manifest (UPData) of the files under App_Data/updates/<manifest id>, and the files.
Imports System.IO
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports Bradenex.DashboardRemoteInterface.WebDataPortal
Imports Bradenex.DashboardRemoteInterface.UpdateServiceClient

<WebService([Namespace]:=sfUpdateService.NS), WebServiceBinding(Name:="sfUpdateServiceSoap", [Namespace]:=sfUpdateService.NS)>
Public Class sfUpdateService
    Inherits System.Web.Services.WebService

    Public Const NS As String = "http://BradenexManagement.com/sfPMS/sfUpdateService"
    Private Shared ReadOnly Sessions As New Dictionary(Of String, String)

    Public SessionHeaderValue As SessionHeader

    Private Function Manifests As String
        Return Path.Combine(Portal.DataFolder, "updates")
    End Function

    Private Sub Require()
        SyncLock Sessions
            If SessionHeaderValue Is Nothing OrElse SessionHeaderValue.SessionId Is Nothing OrElse Not Sessions.ContainsKey(SessionHeaderValue.SessionId) Then
                Throw New SoapException("Update session is not authenticated", SoapException.ClientFaultCode)
            End If
        End SyncLock
    End Sub

    <WebMethod(), SoapDocumentMethod(NS & "/GetVersion", RequestNamespace:=NS, ResponseNamespace:=NS)>
    Public Function GetVersion() As String
        Return Portal.SiteSetting("UpdateVersion")
    End Function

    ''' <summary>The site id must be this site's and the user one of its users.</summary>
    <WebMethod(), SoapHeader("SessionHeaderValue", Direction:=SoapHeaderDirection.InOut), SoapDocumentMethod(NS & "/Authenticate", RequestNamespace:=NS, ResponseNamespace:=NS)>
    Public Function Authenticate(ByVal SID As String, ByVal UID As String, ByVal dateString As String) As Boolean
        If String.Compare(SID, Portal.SiteSetting("SiteID"), True) <> 0 Then Return False
        If Portal.Site.Tables("User").Select(String.Format("UID = '{0}'", If(UID, "").Replace("'", "''"))).Length = 0 Then Return False
        Dim sid2 As String = Guid.NewGuid.ToString("N")
        SyncLock Sessions
            Sessions(sid2) = UID
        End SyncLock
        SessionHeaderValue = New SessionHeader()
        SessionHeaderValue.SessionId = sid2
        Return True
    End Function

    <WebMethod(), SoapHeader("SessionHeaderValue"), SoapDocumentMethod(NS & "/Hello", RequestNamespace:=NS, ResponseNamespace:=NS)>
    Public Function Hello() As String
        Require()
        Return "Hello " & Sessions(SessionHeaderValue.SessionId)
    End Function

    <WebMethod(), SoapHeader("SessionHeaderValue"), SoapDocumentMethod(NS & "/ClientVersion", RequestNamespace:=NS, ResponseNamespace:=NS)>
    Public Function ClientVersion(ByVal ver As String) As Boolean
        Require()
        Return UtilityToolkit.Sys.CompareFileVersionStrings(ver, Portal.SiteSetting("MinClientVersion")) <> UtilityToolkit.Sys.CompareFileVersionResult.BaseIsOlder
    End Function

    <WebMethod(), SoapHeader("SessionHeaderValue"), SoapDocumentMethod(NS & "/ClientInfo", RequestNamespace:=NS, ResponseNamespace:=NS)>
    Public Function ClientInfo(ByVal info As String) As Boolean
        Require()
        Trace.WriteLine("sfUpdateService client: " & info)
        Return True
    End Function

    ''' <summary>Every file under the manifest's folder, with its size, hash, times and version.</summary>
    <WebMethod(), SoapHeader("SessionHeaderValue"), SoapDocumentMethod(NS & "/GetManifest", RequestNamespace:=NS, ResponseNamespace:=NS)>
    Public Function GetManifest(ByVal manifestID As String) As UPData
        Require()
        Dim folder As String = Path.Combine(Manifests, manifestID)
        If Not Directory.Exists(folder) Then Return Nothing
        Dim ds As New UPData
        ds.ManifestInfo.AddManifestInfoRow(manifestID, manifestID, Portal.SiteSetting("UpdateVersion"), Now.ToString("s"), Portal.SiteSetting("UpdateBaseFn"))
        For Each fn As String In Directory.GetFiles(folder, "*", SearchOption.AllDirectories)
            Dim rel As String = fn.Substring(folder.Length + 1).Replace("/", "\")
            Dim fi As New FileInfo(fn)
            Dim ver As String = FileVersionInfo.GetVersionInfo(fn).FileVersion
            Dim r As UPData.fileInfoRow = ds.fileInfo.NewfileInfoRow
            r.fn = rel
            r.size = CInt(fi.Length)
            r.hash = UtilityToolkit.IO.HashForFile(fn)
            r.getFile = False
            r.masterFile = String.Compare(rel, Portal.SiteSetting("UpdateBaseFn"), True) = 0
            r.created = fi.CreationTime
            r.updated = fi.LastWriteTime
            If ver IsNot Nothing Then r.version = ver
            ds.fileInfo.AddfileInfoRow(r)
        Next
        ds.AcceptChanges()
        Return ds
    End Function

    <WebMethod(), SoapHeader("SessionHeaderValue"), SoapDocumentMethod(NS & "/GetData", RequestNamespace:=NS, ResponseNamespace:=NS)>
    Public Function GetData(ByVal fn As String, ByVal hash As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        Require()
        For Each folder As String In Directory.GetDirectories(Manifests)
            Dim full As String = Path.GetFullPath(Path.Combine(folder, fn.Replace("\", "/")))
            If full.StartsWith(Path.GetFullPath(folder)) AndAlso File.Exists(full) AndAlso UtilityToolkit.IO.HashForFile(full) = hash Then Return File.ReadAllBytes(full)
        Next
        Throw New SoapException("No file " & fn & " with that hash", SoapException.ClientFaultCode)
    End Function

    <WebMethod(), SoapHeader("SessionHeaderValue"), SoapDocumentMethod(NS & "/TransferFailedStatus", RequestNamespace:=NS, ResponseNamespace:=NS)>
    Public Function TransferFailedStatus(ByVal fn As String) As Boolean
        Require()
        Trace.WriteLine("sfUpdateService transfer failed: " & fn)
        Return True
    End Function

    <WebMethod(), SoapHeader("SessionHeaderValue"), SoapDocumentMethod(NS & "/SessionFinished", RequestNamespace:=NS, ResponseNamespace:=NS)>
    Public Function SessionFinished() As Boolean
        SyncLock Sessions
            If SessionHeaderValue IsNot Nothing AndAlso SessionHeaderValue.SessionId IsNot Nothing Then Sessions.Remove(SessionHeaderValue.SessionId)
        End SyncLock
        Return True
    End Function

End Class
