Imports System.Net

''' <summary>Assertion reporting to the AssertionInfo service (answered here by an HttpListener).</summary>
Public Class AssertionTests
    <Fact>
    Public Sub AssertionIsReportedOnceToTheService()
        ' FreePort returns a port that was free a moment ago, and the listener binds it straight
        ' away so the report has somewhere to go.
        Dim port As Integer = FreePort()
        Using listener As New HttpListener()
            ' The prefix must cover the path of the URL set at the next step, because HttpListener
            ' only answers requests under its registered prefixes.
            listener.Prefixes.Add(String.Format("http://127.0.0.1:{0}/sws/", port))
            listener.Start()
            ' Sys reads AssertionReportURL through the test settings source, so the report goes to
            ' this listener.
            Use("AssertionReportURL", String.Format("http://127.0.0.1:{0}/sws/main.asmx", port))
            Dim pending As IAsyncResult = listener.BeginGetContext(Nothing, Nothing)
            ' The GUID makes the subject unique, so a report of the same subject made earlier in
            ' this process cannot make the first call return False.
            Dim subject As String = "Queue stalled " & Guid.NewGuid().ToString()

            Assert.True(Sys.AssertionReport(subject, "worker 3"))
            ' The request is awaited separately, for up to 20 seconds, so the test does not depend
            ' on the report being sent before AssertionReport returns.
            Assert.True(pending.AsyncWaitHandle.WaitOne(20000))
            Dim ctx As HttpListenerContext = listener.EndGetContext(pending)
            Dim request As String = New System.IO.StreamReader(ctx.Request.InputStream).ReadToEnd()
            ' The hand-written SOAP answer carries AssertionInfoResult true in the namespace of
            ' the service's response.
            Dim answer As Byte() = Text.Encoding.UTF8.GetBytes(
                "<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/""><soap:Body>" &
                "<AssertionInfoResponse xmlns=""http://tempuri.org/sws/SiteUpdateService""><AssertionInfoResult>true</AssertionInfoResult></AssertionInfoResponse></soap:Body></soap:Envelope>")
            ctx.Response.ContentType = "text/xml; charset=utf-8"
            ctx.Response.OutputStream.Write(answer, 0, answer.Length)
            ctx.Response.Close()

            Assert.Contains("AssertionInfo", request)
            Assert.Contains(subject, request)
            Assert.Contains("ASSERTION DATA", request)
            ' A second report of the same subject returns False, so each subject is sent only
            ' once.
            Assert.False(Sys.AssertionReport(subject, "worker 3"))
            ' The pause lets the client finish with the answer before the check that reporting is
            ' still on.
            Threading.Thread.Sleep(500)
            Assert.True(Sys.AssertionReporting)
        End Using
    End Sub
End Class
