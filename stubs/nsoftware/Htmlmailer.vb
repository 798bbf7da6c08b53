' Replacement for the nsoftware IPWorks Htmlmailer component (outside code no registry serves).
' Only the members UtilityToolkit calls; the SMTP work (STARTTLS, XOAUTH2, HTML with a text
' alternative, inline images, attachments) is handed to MailKit.
Imports System.IO
Imports MailKit.Net.Smtp
Imports MailKit.Security
Imports MimeKit

Public Enum HtmlmailerSSLStartModes
    sslAutomatic = 0
    sslImplicit = 1
    sslExplicit = 2
    sslNone = 3
End Enum

Public Enum HtmlmailerAuthMechanisms
    amUserPassword = 0
    amXOAUTH2 = 1
End Enum

Public Enum HtmlmailerImportances
    miUnspecified = 0
    miHigh = 1
    miNormal = 2
    miLow = 3
End Enum

Public Enum SmtpImportances
    miUnspecified = 0
    miHigh = 1
    miNormal = 2
    miLow = 3
End Enum

''' <summary>An image sent inline with the HTML part; the HTML refers to it by Id (cid:).</summary>
Public Class HTMLImage
    Public Property Id As String
    Public Property File As String
    Public Property ImageType As String
    Public Property DataB As Byte()
End Class

''' <summary>A file attachment read from a stream when the message is sent.</summary>
Public Class FileAttachment
    Public ReadOnly Property Name As String
    Public ReadOnly Property InputStream As Stream

    Public Sub New(ByVal name As String, ByVal inputStream As Stream)
        Me.Name = name
        Me.InputStream = inputStream
    End Sub
End Class

Public Class IPWorksHtmlmailerException
    Inherits Exception

    Public ReadOnly Property Code As Integer

    Public Sub New(ByVal code As Integer, ByVal message As String, Optional ByVal inner As Exception = Nothing)
        MyBase.New(message, inner)
        Me.Code = code
    End Sub
End Class

Public Class Htmlmailer
    Implements IDisposable

    Private ReadOnly client As New SmtpClient()
    Private authorizationIdentity As String = ""

    Public Property SendTo As String = ""
    Public Property Cc As String = ""
    Public Property BCc As String = ""
    Public Property Subject As String = ""
    Public Property From As String = ""
    Public Property DeliveryNotificationTo As String = ""
    Public Property Importance As HtmlmailerImportances = HtmlmailerImportances.miUnspecified
    Public Property MessageId As String = ""
    Public Property OtherHeaders As String = ""
    Public Property MessageHTML As String = ""
    Public Property MessageText As String = ""
    ''' <summary>
    ''' ParseHTML is stored but never read, so inline images come only from the Images list; the
    ''' nsoftware component, with ParseHTML set, scans MessageHTML for image references itself.
    ''' </summary>
    Public Property ParseHTML As Boolean = True
    Public ReadOnly Property Images As New List(Of HTMLImage)()
    Public ReadOnly Property Attachments As New List(Of FileAttachment)()
    Public Property User As String = ""
    Public Property Password As String = ""
    Public Property AuthMechanism As HtmlmailerAuthMechanisms = HtmlmailerAuthMechanisms.amUserPassword
    Public Property SSLStartMode As HtmlmailerSSLStartModes = HtmlmailerSSLStartModes.sslAutomatic
    Public Property MailServer As String = ""
    Public Property MailPort As Integer = 25
    ''' <summary>
    ''' RuntimeLicense is kept but never checked, whereas the nsoftware component needs a valid
    ''' license before it works.
    ''' </summary>
    Public Property RuntimeLicense As String = ""

    ''' <summary>Sets "Name=value" (AuthorizationIdentity is the one used); returns the value.</summary>
    Public Function Config(ByVal setting As String) As String
        Dim eq As Integer = setting.IndexOf("="c)
        Dim name As String = If(eq < 0, setting, setting.Substring(0, eq)).Trim()
        If String.Compare(name, "AuthorizationIdentity", True) = 0 Then
            If eq >= 0 Then authorizationIdentity = setting.Substring(eq + 1)
            Return authorizationIdentity
        End If
        ' Any setting other than AuthorizationIdentity ends here: it is dropped and reads back as
        ' an empty string, unlike the nsoftware component, whose Config accepts and reports many
        ' more settings.
        Return ""
    End Function

    Public Sub Connect()
        Try
            Dim options As SecureSocketOptions
            Select Case SSLStartMode
                Case HtmlmailerSSLStartModes.sslExplicit : options = SecureSocketOptions.StartTls
                Case HtmlmailerSSLStartModes.sslImplicit : options = SecureSocketOptions.SslOnConnect
                Case HtmlmailerSSLStartModes.sslNone : options = SecureSocketOptions.None
                Case Else : options = SecureSocketOptions.Auto
            End Select
            client.Connect(MailServer, MailPort, options)
            If AuthMechanism = HtmlmailerAuthMechanisms.amXOAUTH2 Then
                Dim token As String = authorizationIdentity.Trim()
                If token.StartsWith("Bearer ", StringComparison.OrdinalIgnoreCase) Then token = token.Substring(7).Trim()
                client.Authenticate(New SaslMechanismOAuth2(User, token))
            ElseIf Not String.IsNullOrEmpty(User) Then
                client.Authenticate(User, Password)
            End If
        Catch ex As Exception When Not TypeOf ex Is IPWorksHtmlmailerException
            Throw New IPWorksHtmlmailerException(118, ex.Message, ex)
        End Try
    End Sub

    ''' <summary>Builds the message from the properties and sends it (connecting first if needed).</summary>
    Public Sub Send()
        If Not client.IsConnected Then Connect()
        Try
            client.Send(BuildMessage())
        Catch ex As Exception
            Throw New IPWorksHtmlmailerException(119, ex.Message, ex)
        End Try
    End Sub

    Public Sub Disconnect()
        If client.IsConnected Then client.Disconnect(True)
    End Sub

    Friend Function BuildMessage() As MimeMessage
        Dim msg As New MimeMessage()
        msg.From.Add(MailboxAddress.Parse(From))
        AddAddresses(msg.To, SendTo)
        AddAddresses(msg.Cc, Cc)
        AddAddresses(msg.Bcc, BCc)
        msg.Subject = Subject
        If Not String.IsNullOrEmpty(MessageId) Then msg.MessageId = MessageId.Trim().Trim("<"c, ">"c)
        Select Case Importance
            Case HtmlmailerImportances.miHigh : msg.Importance = MessageImportance.High
            Case HtmlmailerImportances.miLow : msg.Importance = MessageImportance.Low
            Case HtmlmailerImportances.miNormal : msg.Importance = MessageImportance.Normal
        End Select
        If Not String.IsNullOrEmpty(DeliveryNotificationTo) Then
            msg.Headers.Add("Disposition-Notification-To", DeliveryNotificationTo)
        End If
        For Each line As String In If(OtherHeaders, "").Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim colon As Integer = line.IndexOf(":"c)
            If colon > 0 Then msg.Headers.Add(line.Substring(0, colon).Trim(), line.Substring(colon + 1).Trim())
        Next

        Dim body As New BodyBuilder()
        If Not String.IsNullOrEmpty(MessageHTML) Then body.HtmlBody = MessageHTML
        body.TextBody = MessageText
        For Each img As HTMLImage In Images
            Dim part As MimeEntity = body.LinkedResources.Add(If(img.File, img.Id), img.DataB, ContentType.Parse(img.ImageType))
            part.ContentId = img.Id
        Next
        For Each att As FileAttachment In Attachments
            body.Attachments.Add(att.Name, att.InputStream)
        Next
        msg.Body = body.ToMessageBody()
        Return msg
    End Function

    Private Shared Sub AddAddresses(ByVal into As InternetAddressList, ByVal list As String)
        If String.IsNullOrEmpty(list) Then Return
        For Each addr As String In list.Split({","c, ";"c}, StringSplitOptions.RemoveEmptyEntries)
            into.Add(MailboxAddress.Parse(addr.Trim()))
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        client.Dispose()
    End Sub
End Class
