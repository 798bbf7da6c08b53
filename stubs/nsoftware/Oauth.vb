' Replacement for the nsoftware IPWorks Oauth component (outside code no registry serves).
' The refresh-token grant is an ordinary HTTP POST to ServerTokenURL. The interactive
' authorization-code sign-in (browser + local web server) is a plain stand-in: it is not
' available here and fails with an explaining exception.
Imports System.Collections.Specialized
Imports System.Net
Imports System.Text
Imports System.Web.Script.Serialization

Public Enum OauthGrantTypes
    ogtAuthorizationCode = 0
    ogtImplicit = 1
    ogtPassword = 2
    ogtClientCredentials = 3
End Enum

Public Class Oauth
    Public Property GrantType As OauthGrantTypes = OauthGrantTypes.ogtAuthorizationCode
    Public Property ClientId As String = ""
    Public Property ClientSecret As String = ""
    Public Property ServerAuthURL As String = ""
    Public Property ServerTokenURL As String = ""
    Public Property AuthorizationScope As String = ""
    Public Property RefreshToken As String = ""
    Public Property WebServerPort As Integer
    Public Property RuntimeLicense As String = ""

    ''' <summary>Returns "Bearer &lt;access token&gt;"; a new refresh token from the server replaces RefreshToken.</summary>
    Public Function GetAuthorization() As String
        If String.IsNullOrEmpty(RefreshToken) Then
            Throw New InvalidOperationException("Interactive OAuth sign-in at " & ServerAuthURL & " is not available; a refresh token is required")
        End If
        Dim form As New NameValueCollection From {
            {"grant_type", "refresh_token"},
            {"refresh_token", RefreshToken},
            {"client_id", ClientId},
            {"client_secret", ClientSecret},
            {"scope", AuthorizationScope}}
        Dim answer As String
        Using web As New WebClient()
            answer = Encoding.UTF8.GetString(web.UploadValues(ServerTokenURL, "POST", form))
        End Using
        Dim reply = New JavaScriptSerializer().Deserialize(Of Dictionary(Of String, Object))(answer)
        If Not reply.ContainsKey("access_token") Then
            Throw New InvalidOperationException("Token endpoint returned no access_token")
        End If
        If reply.ContainsKey("refresh_token") AndAlso reply("refresh_token") IsNot Nothing Then
            RefreshToken = CStr(reply("refresh_token"))
        End If
        Return "Bearer " & CStr(reply("access_token"))
    End Function
End Class
