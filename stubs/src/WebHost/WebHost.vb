' Stand-in for xsp4 (mono-xsp4): Debian's xsp4 4.2 does not start under Mono 6.8 (the Mono.Security TLS types it
' binds to are gone, mono/mono#18500). This small host serves the ASP.NET applications in stubs/web the same way,
' through System.Web's own ApplicationHost and HttpRuntime, taking xsp4's options:
'   WebHost.exe --address 127.0.0.1 --port 8080 --applications /SWS:<folder>[,/sfPMS:<folder>]
' Each application's bin folder needs a copy of WebHost.exe (its AppHost class runs in the application's domain).
Imports System.Net
Imports System.Web
Imports System.Web.Hosting

Module WebHost
    Private ReadOnly Apps As New List(Of KeyValuePair(Of String, AppHost))
    Private Port As Integer = 8080

    Sub Main(ByVal args As String())
        Dim address As String = "127.0.0.1", appList As String = ""
        For i = 0 To args.Length - 2
            Select Case args(i)
                Case "--address" : address = args(i + 1)
                Case "--port" : Port = CInt(args(i + 1))
                Case "--applications" : appList = args(i + 1)
            End Select
        Next
        For Each app In appList.Split(","c)
            Dim parts = app.Split(New Char() {":"c}, 2)
            If parts.Length < 2 Then Continue For
            Dim host = CType(ApplicationHost.CreateApplicationHost(GetType(AppHost), parts(0), IO.Path.GetFullPath(parts(1))), AppHost)
            Apps.Add(New KeyValuePair(Of String, AppHost)(parts(0).TrimEnd("/"c), host))
        Next
        Dim listener As New HttpListener()
        listener.Prefixes.Add(String.Format("http://{0}:{1}/", address, Port))
        listener.Start()
        Console.WriteLine("Listening on http://{0}:{1}/ for {2}", address, Port, appList)
        Do
            Dim ctx = listener.GetContext()
            Threading.ThreadPool.QueueUserWorkItem(Sub() Serve(ctx))
        Loop
    End Sub

    Private Sub Serve(ByVal ctx As HttpListenerContext)
        Try
            Dim path = ctx.Request.Url.AbsolutePath
            Dim app = Apps.FirstOrDefault(Function(a) path.StartsWith(a.Key & "/", StringComparison.OrdinalIgnoreCase))
            If app.Value Is Nothing Then
                ctx.Response.StatusCode = 404
            Else
                Dim body As Byte()
                Using ms As New IO.MemoryStream()
                    ctx.Request.InputStream.CopyTo(ms)
                    body = ms.ToArray()
                End Using
                Dim headers As New List(Of String())
                For Each name As String In ctx.Request.Headers.AllKeys
                    headers.Add(New String() {name, ctx.Request.Headers(name)})
                Next
                Dim page = Uri.UnescapeDataString(path.Substring(app.Key.Length + 1))
                Dim query = ctx.Request.Url.Query.TrimStart("?"c)
                Dim result = app.Value.Process(ctx.Request.HttpMethod, page, query, headers.ToArray(), body, Port)
                ctx.Response.StatusCode = CInt(result(0))
                For Each h As String() In CType(result(1), String()())
                    Select Case h(0).ToLowerInvariant()
                        Case "content-length", "transfer-encoding", "connection", "keep-alive", "server", "date"
                        Case "content-type" : ctx.Response.ContentType = h(1)
                        Case Else : ctx.Response.AddHeader(h(0), h(1))
                    End Select
                Next
                Dim output = CType(result(2), Byte())
                ctx.Response.ContentLength64 = output.Length
                ctx.Response.OutputStream.Write(output, 0, output.Length)
            End If
        Catch ex As Exception
            Console.Error.WriteLine(ex.ToString())
            Try
                ctx.Response.StatusCode = 500
            Catch
            End Try
        Finally
            Try
                ctx.Response.Close()
            Catch
            End Try
        End Try
    End Sub
End Module

'Lives in the application's own domain (its bin folder holds a copy of this program)
Public Class AppHost
    Inherits MarshalByRefObject

    Public Overrides Function InitializeLifetimeService() As Object
        Return Nothing
    End Function

    Public Function Process(ByVal verb As String, ByVal page As String, ByVal query As String, ByVal headers As String()(), ByVal body As Byte(), ByVal port As Integer) As Object()
        Dim wr As New ListenerWorkerRequest(page, query, verb, headers, body, port)
        HttpRuntime.ProcessRequest(wr)
        wr.Done.WaitOne(TimeSpan.FromMinutes(5))
        Return New Object() {wr.Status, wr.ResponseHeaders.ToArray(), wr.Output.ToArray()}
    End Function
End Class

Friend Class ListenerWorkerRequest
    Inherits SimpleWorkerRequest

    Private ReadOnly verb As String, headers As String()(), body As Byte(), port As Integer
    Public ReadOnly Done As New Threading.ManualResetEvent(False)
    Public ReadOnly Output As New IO.MemoryStream()
    Public ReadOnly ResponseHeaders As New List(Of String())
    Public Status As Integer = 200

    Public Sub New(ByVal page As String, ByVal query As String, ByVal verb As String, ByVal headers As String()(), ByVal body As Byte(), ByVal port As Integer)
        MyBase.New(page, query, IO.TextWriter.Null)
        Me.verb = verb : Me.headers = headers : Me.body = body : Me.port = port
    End Sub

    Public Overrides Function GetHttpVerbName() As String
        Return verb
    End Function
    Public Overrides Function GetLocalPort() As Integer
        Return port
    End Function
    Public Overrides Function GetUnknownRequestHeader(ByVal name As String) As String
        For Each h In headers
            If String.Equals(h(0), name, StringComparison.OrdinalIgnoreCase) Then Return h(1)
        Next
        Return Nothing
    End Function
    Public Overrides Function GetKnownRequestHeader(ByVal index As Integer) As String
        Return GetUnknownRequestHeader(GetKnownRequestHeaderName(index))
    End Function
    Public Overrides Function GetUnknownRequestHeaders() As String()()
        Return headers.Where(Function(h) GetKnownRequestHeaderIndex(h(0)) < 0).ToArray()
    End Function
    Public Overrides Function GetPreloadedEntityBody() As Byte()
        Return body
    End Function
    Public Overrides Function IsEntireEntityBodyIsPreloaded() As Boolean
        Return True
    End Function
    Public Overrides Function ReadEntityBody(ByVal buffer As Byte(), ByVal size As Integer) As Integer
        Return 0
    End Function
    Public Overrides Sub SendStatus(ByVal statusCode As Integer, ByVal statusDescription As String)
        Status = statusCode
    End Sub
    Public Overrides Sub SendKnownResponseHeader(ByVal index As Integer, ByVal value As String)
        ResponseHeaders.Add(New String() {GetKnownResponseHeaderName(index), value})
    End Sub
    Public Overrides Sub SendUnknownResponseHeader(ByVal name As String, ByVal value As String)
        ResponseHeaders.Add(New String() {name, value})
    End Sub
    Public Overrides Sub SendResponseFromMemory(ByVal data As Byte(), ByVal length As Integer)
        Output.Write(data, 0, length)
    End Sub
    Public Overrides Sub SendResponseFromFile(ByVal filename As String, ByVal offset As Long, ByVal length As Long)
        Dim data = IO.File.ReadAllBytes(filename)
        Output.Write(data, CInt(offset), CInt(If(length < 0, data.Length - offset, length)))
    End Sub
    Public Overrides Sub FlushResponse(ByVal finalFlush As Boolean)
    End Sub
    Public Overrides Sub EndOfRequest()
        Done.Set()
    End Sub
End Class
