Imports System.Net
Imports System.Net.Mail
Imports System.Threading
Imports netDumbster.smtp

''' <summary>
''' Sending mail (netDumbster SMTP server, reached at 127.0.0.1). The fixture is made before any
''' SMTP call, so the first lookup loads MAIL.* with the local token URL.
''' </summary>
Public Class MailFixture
    Implements IDisposable
    ''' <summary>
    ''' The listener stands in for the token endpoint, and TokenRequests keeps each request body in
    ''' arrival order for the OAuth test.
    ''' </summary>
    Public ReadOnly TokenListener As New HttpListener()
    Public ReadOnly TokenRequests As New List(Of String)()

    Public Sub New()
        Dim port As Integer = FreePort()
        TokenListener.Prefixes.Add(String.Format("http://127.0.0.1:{0}/token/", port))
        TokenListener.Start()
        ' Only one accept is started here; AnswerToken starts the next one after answering.
        TokenListener.BeginGetContext(AddressOf AnswerToken, Nothing)
        ' The token URL has to be set before LoadSMTPConfiguration, so that the MAIL.* items are
        ' loaded with it.
        Use("MAIL.SmtpServer", "", "MAIL.AzureTokenURL", String.Format("http://127.0.0.1:{0}/token/", port))
        Sys.LoadSMTPConfiguration()
    End Sub

    ''' <summary>Answers a refresh-token grant with a new access and refresh token.</summary>
    Private Sub AnswerToken(ar As IAsyncResult)
        Dim ctx As HttpListenerContext
        Try
            ' After Dispose closes the listener, EndGetContext throws, and returning here ends the
            ' chain of accepts.
            ctx = TokenListener.EndGetContext(ar)
        Catch ex As Exception
            Return
        End Try
        ' Callbacks run on pool threads while tests read the list, so adds are locked.
        SyncLock TokenRequests
            TokenRequests.Add(New System.IO.StreamReader(ctx.Request.InputStream).ReadToEnd())
        End SyncLock
        ' The tokens at-2 and rt-2 are what the OAuth test expects to get back and store.
        Dim answer As Byte() = Text.Encoding.UTF8.GetBytes("{""access_token"":""at-2"",""refresh_token"":""rt-2"",""expires_in"":3600}")
        ctx.Response.ContentType = "application/json"
        ctx.Response.OutputStream.Write(answer, 0, answer.Length)
        ctx.Response.Close()
        ' Re-arming after each answer lets later token refreshes be served too.
        TokenListener.BeginGetContext(AddressOf AnswerToken, Nothing)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        TokenListener.Close()
    End Sub
End Class

Public Class MailTests
    Implements IClassFixture(Of MailFixture)
    Private ReadOnly fixture As MailFixture

    Public Sub New(f As MailFixture)
        fixture = f
    End Sub

    ''' <summary>
    ''' The port is returned ByRef so the caller can point the SMTP account at the same server.
    ''' </summary>
    Private Shared Function StartServer(ByRef port As Integer) As SimpleSmtpServer
        port = FreePort()
        Return SimpleSmtpServer.Start(port)
    End Function

    ''' <summary>
    ''' Delivery may finish after Notify returns, so this polls every 50 ms for up to 10 seconds and
    ''' returns either way, leaving the count asserts to decide.
    ''' </summary>
    Private Shared Sub WaitFor(server As SimpleSmtpServer, count As Integer)
        Dim until As DateTime = Now.AddSeconds(10)
        Do While server.ReceivedEmailCount < count AndAlso Now < until
            Thread.Sleep(50)
        Loop
    End Sub

    <Fact>
    Public Sub NotifySendsByPasswordThroughTheAccountOfItsFromAddress()
        Dim port As Integer
        Using server As SimpleSmtpServer = StartServer(port)
            ' The account is registered under its user id; the message names only its From.
            Sys.SetSMTPConfiguration("127.0.0.1", port, "Alerts@Site.Example", "smtp-login-" & port, "pw")
            ' The From address differs in case from the registered account, yet the send goes
            ' through that account.
            Dim msg As New MailMessage() With {.From = New MailAddress("alerts@site.example"), .Subject = "Disk report", .Body = "<b>90%</b> used", .IsBodyHtml = True}
            msg.To.Add("ops@site.example")
            Assert.True(Sys.Notify(msg))
            WaitFor(server, 1)
            Assert.Equal(1, server.ReceivedEmailCount)
            Assert.Equal("Disk report", server.ReceivedEmail(0).Headers("Subject"))
            Assert.Equal("alerts@site.example", server.ReceivedEmail(0).FromAddress.ToString())
        End Using
    End Sub

    <Fact>
    Public Sub NotifyListSendsOneMessagePerDomain()
        Dim port As Integer
        Using server As SimpleSmtpServer = StartServer(port)
            Sys.SetSMTPConfiguration("127.0.0.1", port, "lists@site.example", "lists-" & port, "pw")
            ' Three addresses in two domains: one.example and ONE.example are grouped, so domains
            ' are compared without regard to case.
            Use("NotifyList.Ops", "a@one.example;b@two.example;c@ONE.example")
            Dim msg As New MailMessage() With {.From = New MailAddress("lists@site.example"), .Subject = "Night run", .Body = "done"}
            Assert.True(Sys.NotifyList(msg, "Ops"))
            WaitFor(server, 2)
            ' The To headers are sorted so the check does not depend on delivery order.
            Assert.Equal({"a@one.example, c@ONE.example", "b@two.example"},
                         server.ReceivedEmail.Select(Function(m) m.Headers("To")).OrderBy(Function(t) t).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub AccountIsDisabledAfterFiveFailures()
        ' Nothing listens on this port, so every send fails.
        Dim cfg = Sys.SetSMTPConfiguration("127.0.0.1", FreePort(), "down@site.example", "down-user", "pw")
        For i As Integer = 1 To 5
            ' Each round fails once through the string overload and once through the MailMessage
            ' overload.
            Assert.False(Sys.Notify("ops@site.example", "try " & i, "x"))
            Assert.False(Sys.Notify(New MailMessage("down@site.example", "ops@site.example", "try", "x")))
        Next
        ' After the failures the account is marked not available, with the last SMTP error message
        ' kept.
        Assert.True(cfg.NotAvailable())
        Assert.NotEmpty(cfg.LastSMTPExceptionMessage())
    End Sub

    <Fact>
    Public Sub OAuthAccountRefreshesItsTokenAndStoresTheNewOne()
        Sys.SetXTSSecret("machine-secret-1234")
        ' The stored refresh token rt-1 is the one the refresh request has to carry.
        Sys.StoreRefreshToken("XTS", "EML", "0", "rt-1", "")
        ' The password "oAUTH" makes this an OAuth account; port 587 is never reached because only
        ' Authenticate is called.
        Dim cfg = Sys.SetSMTPConfiguration("127.0.0.1", 587, "o365@site.example", "o365@site.example", "oAUTH")
        Assert.True(cfg.IsOAuth() AndAlso cfg.HaveRefreshToken())
        ' Authenticate posts refresh_token=rt-1 to the fixture's listener and returns the new
        ' access token with a "Bearer " prefix.
        Assert.Equal("Bearer at-2", cfg.Authenticate(cfg.GetOAuthHelper()))
        Assert.Contains("refresh_token=rt-1", fixture.TokenRequests.Last())
        Dim bearer As String = "", refresh As String = "", expiry As String = ""
        ' The rotated refresh token rt-2 from the answer is stored in place of rt-1.
        Assert.True(Sys.GetRefreshToken("EML", bearer, refresh, expiry))
        Assert.Equal("rt-2", refresh)
    End Sub
End Class
