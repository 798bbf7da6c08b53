' Replacement for the outside SiteUpdateService (SWS, namespace http://tempuri.org/sws/SiteUpdateService), answering
' the operations SWSClient (007) and UtilityToolkit's AssertionInfo report (008 Psa.vb) call. Its data is a folder
' (web.config appSetting SWSData, default App_Data): <list>\<manifest>\ holds the files of one manifest, with the
' same hash as UtilityToolkit.IO; SiteDeployed, AssertionInfo and session events are appended to .log files there.
Imports System.IO
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports Bradenex.SWSClient

<WebService([Namespace]:="http://tempuri.org/sws/SiteUpdateService"), _
 WebServiceBinding(Name:="SiteUpdateServiceSoap", [Namespace]:="http://tempuri.org/sws/SiteUpdateService")> _
Public Class SiteUpdateService
    Inherits WebService

    Public SessionHeaderValue As SWS.SessionHeader

    Private Class Session
        Public SiteID As String, UID As String, ManifestID As String, Manifest As SWS.SUData
    End Class
    Private Shared ReadOnly Sessions As New Dictionary(Of String, Session)

    Private ReadOnly Property DataRoot() As String
        Get
            Dim configured = System.Configuration.ConfigurationManager.AppSettings("SWSData")
            Return Server.MapPath("~/" & If(String.IsNullOrEmpty(configured), "App_Data", configured))
        End Get
    End Property

    Private Sub Record(ByVal logName As String, ByVal ParamArray values() As String)
        SyncLock Sessions
            File.AppendAllText(Path.Combine(DataRoot, logName), Now.ToString("s") & vbTab & String.Join(vbTab, values) & Environment.NewLine)
        End SyncLock
    End Sub

    Private Function CurrentSession(Optional ByVal required As Boolean = True) As Session
        Dim s As Session = Nothing
        SyncLock Sessions
            If SessionHeaderValue IsNot Nothing AndAlso SessionHeaderValue.SessionId IsNot Nothing Then Sessions.TryGetValue(SessionHeaderValue.SessionId, s)
        End SyncLock
        If s Is Nothing AndAlso required Then Throw New SoapException("SWS: session lost, authenticate again", SoapException.ClientFaultCode)
        Return s
    End Function

    Private Function ManifestFolder(ByVal manifestID As String) As String
        If Directory.Exists(DataRoot) AndAlso manifestID.IndexOfAny(Path.GetInvalidFileNameChars()) < 0 Then
            For Each list In Directory.GetDirectories(DataRoot)
                If Directory.Exists(Path.Combine(list, manifestID)) Then Return Path.Combine(list, manifestID)
            Next
        End If
        Throw New SoapException("SWS: no manifest " & manifestID, SoapException.ClientFaultCode)
    End Function

    Private Shared Function FileVersionOf(ByVal fn As String) As String
        Try
            Return FileVersionInfo.GetVersionInfo(fn).FileVersion
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    'One fileInfo row for each file under the manifest folder, named relative to it
    Private Function BuildManifest(ByVal manifestID As String) As SWS.SUData
        Dim folder = ManifestFolder(manifestID)
        Dim ds As New SWS.SUData
        For Each fn In Directory.GetFiles(folder, "*", SearchOption.AllDirectories).OrderBy(Function(f) f, StringComparer.Ordinal)
            Dim fi As New FileInfo(fn)
            Dim row = ds.fileInfo.AddfileInfoRow(fn.Substring(folder.Length + 1), CInt(fi.Length), UtilityToolkit.IO.HashForFile(fn), True, fi.CreationTime, fi.LastWriteTime, FileVersionOf(fn))
            If String.IsNullOrEmpty(FileVersionOf(fn)) Then row.SetversionNull()
        Next
        ds.AcceptChanges()
        Return ds
    End Function

    <WebMethod(), SoapHeader("SessionHeaderValue")> _
    Public Function GetVersion() As String
        Return "SWS replacement " & GetType(SiteUpdateService).Assembly.GetName().Version.ToString()
    End Function

    <WebMethod(), SoapHeader("SessionHeaderValue", Direction:=SoapHeaderDirection.Out)> _
    Public Function Authenticate(ByVal siteID As String, ByVal uID As String, ByVal clientDate As String) As Boolean
        If String.IsNullOrEmpty(siteID) OrElse String.IsNullOrEmpty(uID) Then Return False
        Dim id = Guid.NewGuid().ToString()
        SyncLock Sessions
            Sessions(id) = New Session With {.SiteID = siteID, .UID = uID}
        End SyncLock
        SessionHeaderValue = New SWS.SessionHeader With {.SessionId = id}
        Record("Sessions.log", id, "Authenticate", siteID, uID, clientDate)
        Return True
    End Function

    <WebMethod(), SoapHeader("SessionHeaderValue")> _
    Public Function Hello() As String
        Dim s = CurrentSession(False)
        Return If(s Is Nothing, "HELLO WORLD!", "Hello " & s.SiteID)
    End Function

    <WebMethod(), SoapHeader("SessionHeaderValue")> _
    Public Function ClientVersion(ByVal version As String) As Boolean
        CurrentSession()
        Record("Sessions.log", SessionHeaderValue.SessionId, "ClientVersion", version)
        Dim minimum = System.Configuration.ConfigurationManager.AppSettings("MinClientVersion")
        Dim given As Version = Nothing
        Return System.Version.TryParse(version, given) AndAlso (String.IsNullOrEmpty(minimum) OrElse given >= New Version(minimum))
    End Function

    <WebMethod(), SoapHeader("SessionHeaderValue")> _
    Public Function ClientInfo(ByVal info As String) As Boolean
        CurrentSession()
        Record("Sessions.log", SessionHeaderValue.SessionId, "ClientInfo", info)
        Return True
    End Function

    <WebMethod(), SoapHeader("SessionHeaderValue")> _
    Public Function RequestManifest(ByVal manifestID As String) As Integer
        Dim s = CurrentSession()
        s.Manifest = BuildManifest(manifestID)
        s.ManifestID = manifestID
        Return s.Manifest.fileInfo.Count
    End Function

    <WebMethod(), SoapHeader("SessionHeaderValue")> _
    Public Function IsManifestReady(ByVal manifestID As String, ByVal waitSeconds As Integer) As Boolean
        Dim s = CurrentSession()
        If s.ManifestID <> manifestID Then RequestManifest(manifestID)
        Return True
    End Function

    <WebMethod(), SoapHeader("SessionHeaderValue")> _
    Public Function GetManifest(ByVal manifestID As String) As SWS.SUData
        Dim s = CurrentSession()
        If s.ManifestID <> manifestID Then RequestManifest(manifestID)
        Return s.Manifest
    End Function

    <WebMethod(), SoapHeader("SessionHeaderValue")> _
    Public Function GetData(ByVal fn As String, ByVal hash As String) As Byte()
        Dim s = CurrentSession()
        If s.Manifest Is Nothing OrElse s.Manifest.fileInfo.FindByfn(fn) Is Nothing Then Throw New SoapException("SWS: not in the manifest: " & fn, SoapException.ClientFaultCode)
        Dim full = Path.Combine(ManifestFolder(s.ManifestID), fn)
        Dim data = File.ReadAllBytes(full)
        If UtilityToolkit.IO.HashForBuffer(data) <> hash Then Throw New SoapException("SWS: file changed since the manifest: " & fn, SoapException.ServerFaultCode)
        Return data
    End Function

    <WebMethod(), SoapHeader("SessionHeaderValue")> _
    Public Function TransferFailedStatus(ByVal fn As String) As Boolean
        Dim s = CurrentSession(False)
        If s Is Nothing Then Return False
        Record("Sessions.log", SessionHeaderValue.SessionId, "TransferFailed", fn)
        Return True
    End Function

    <WebMethod(), SoapHeader("SessionHeaderValue")> _
    Public Function ResetSWS(ByVal siteID As String, ByVal uID As String, ByVal clientDate As String) As Boolean
        SyncLock Sessions
            For Each id In Sessions.Where(Function(p) p.Value.SiteID = siteID AndAlso p.Value.UID = uID).Select(Function(p) p.Key).ToList()
                Sessions.Remove(id)
            Next
        End SyncLock
        Record("Sessions.log", "", "ResetSWS", siteID, uID, clientDate)
        Return True
    End Function

    <WebMethod(), SoapHeader("SessionHeaderValue")> _
    Public Function SessionFinished() As Boolean
        Dim s = CurrentSession(False)
        If s Is Nothing Then Return False
        SyncLock Sessions
            Sessions.Remove(SessionHeaderValue.SessionId)
        End SyncLock
        Record("Sessions.log", SessionHeaderValue.SessionId, "SessionFinished")
        Return True
    End Function

    'One ManifestInfo row for each manifest folder of the list; its base file is the first file with a version
    <WebMethod()> _
    Public Function GetManifestList(ByVal manifestListID As String) As SWS.SUData
        Dim ds As New SWS.SUData
        Dim listFolder = Path.Combine(DataRoot, manifestListID)
        If manifestListID.IndexOfAny(Path.GetInvalidFileNameChars()) < 0 AndAlso Directory.Exists(listFolder) Then
            For Each folder In Directory.GetDirectories(listFolder).OrderBy(Function(f) f, StringComparer.Ordinal)
                Dim files = Directory.GetFiles(folder, "*", SearchOption.AllDirectories).OrderBy(Function(f) f, StringComparer.Ordinal).ToList()
                Dim baseFile = files.FirstOrDefault(Function(f) Not String.IsNullOrEmpty(FileVersionOf(f)))
                If baseFile Is Nothing Then baseFile = files.FirstOrDefault()
                Dim name = Path.GetFileName(folder)
                If baseFile Is Nothing Then
                    ds.ManifestInfo.AddManifestInfoRow(name, name, "", "", "")
                Else
                    ds.ManifestInfo.AddManifestInfoRow(name, name, If(FileVersionOf(baseFile), ""), File.GetLastWriteTime(baseFile).ToShortDateString(), baseFile.Substring(folder.Length + 1))
                End If
            Next
        End If
        ds.AcceptChanges()
        Return ds
    End Function

    <WebMethod()> _
    Public Function SiteDeployed(ByVal siteID As String, ByVal webID As String, ByVal versionID As String) As Boolean
        Record("SiteDeployed.log", siteID, webID, versionID)
        Return True
    End Function

    <WebMethod()> _
    Public Function AssertionInfo(ByVal aSubject As String, ByVal aBody As String) As Boolean
        Record("Assertions.log", aSubject, aBody.Replace(vbCr, "").Replace(vbLf, "\n"))
        Return True
    End Function
End Class
