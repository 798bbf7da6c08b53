' The SiteUpdateService replacement these tests run against (stubs/start-servers.sh starts it when nothing answers),
' and manifests written into its data folder.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Replacement
    Public ReadOnly ServiceURL As String = "http://127.0.0.1:" & If(Environment.GetEnvironmentVariable("STUBS_PORT"), "8080") & "/SWS/SiteUpdateService.asmx"
    ''' <summary>
    ''' Module state, so the start script runs at most once per test process; the assembly attribute
    ''' keeps tests from running in parallel.
    ''' </summary>
    Private started As Boolean = False

    Public ReadOnly Property RepoRoot() As String
        Get
            Dim dir = AppDomain.CurrentDomain.BaseDirectory
            While Not IO.File.Exists(IO.Path.Combine(dir, "Backend.sln"))
                ' Trimming the trailing separator first makes GetDirectoryName return the parent
                ' rather than the same folder.
                dir = IO.Path.GetDirectoryName(dir.TrimEnd(IO.Path.DirectorySeparatorChar))
            End While
            Return dir
        End Get
    End Property

    Public ReadOnly Property DataRoot() As String
        Get
            Return IO.Path.Combine(RepoRoot, "stubs", "web", "SWS", "App_Data")
        End Get
    End Property

    'Points SWSClient at the replacement, starting it once
    Public Sub UseReplacement()
        If Not started Then
            ' A nonzero exit from the script fails the calling test before started is set, so the
            ' next call runs the script again.
            Dim p = Process.Start(New ProcessStartInfo("sh", IO.Path.Combine(RepoRoot, "stubs", "start-servers.sh")) With {.UseShellExecute = False})
            p.WaitForExit()
            Assert.Equal(0, p.ExitCode)
            started = True
        End If
        ' Order matters: the URL is set first, then the manifest info is flushed and the list ID
        ' goes back to Public2012, so each test starts on the same list.
        SWSClient.SetServiceURL(ServiceURL)
        SWSClient.FlushManifestInfo()
        SWSClient.ManifestListID = "Public2012"
    End Sub

    'A manifest folder Tests/<id> holding the given files (name, text); returns its path
    Public Function NewManifest(ByVal id As String, ByVal ParamArray files As String()()) As String
        Dim folder = IO.Path.Combine(DataRoot, "Tests", id)
        ' Clearing the folder first stops files from an earlier call with the same id from
        ' lingering; with no files given, the returned folder is never created.
        If IO.Directory.Exists(folder) Then IO.Directory.Delete(folder, True)
        For Each f In files
            ' f(0) may hold subfolders: ("bin/x.dll", "x") writes DataRoot/Tests/<id>/bin/x.dll,
            ' creating bin first.
            Dim fn = IO.Path.Combine(folder, f(0))
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(fn))
            IO.File.WriteAllText(fn, f(1))
        Next
        Return folder
    End Function

    'A logging HTTP proxy on 127.0.0.1: each request (one a connection) goes to the replacement whatever its host; log gets its head
    Public Function StartLoggingProxy(ByVal log As List(Of String)) As String
        ' Port 0 lets the system choose a free port, which the returned URL reads back from
        ' LocalEndpoint.
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim accept As New Threading.Thread(Sub()
                                               Do
                                                   Dim client = listener.AcceptTcpClient()
                                                   ' Each connection is relayed on a pool thread, so a
                                                   ' slow relay does not hold up accepting the next
                                                   ' one.
                                                   Threading.ThreadPool.QueueUserWorkItem(Sub() Relay(client, log))
                                               Loop
                                           End Sub) With {.IsBackground = True}
        accept.Start()
        Return "http://127.0.0.1:" & CType(listener.LocalEndpoint, Net.IPEndPoint).Port
    End Function

    Private Sub Relay(ByVal client As Net.Sockets.TcpClient, ByVal log As List(Of String))
        Dim target As New Uri(ServiceURL)
        Try
            Using server As New Net.Sockets.TcpClient(target.Host, target.Port), fromClient = client.GetStream()
                Dim toServer = server.GetStream()
                Dim head As New Text.StringBuilder
                ' Reads one byte at a time up to the blank line ending the headers, leaving any
                ' body in the stream.
                While Not head.ToString().EndsWith(vbCrLf & vbCrLf)
                    head.Append(ChrW(fromClient.ReadByte()))
                End While
                ' The log is shared with the test and with relays on other threads.
                SyncLock log
                    log.Add(head.ToString())
                End SyncLock
                Dim lines = head.ToString().Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries).ToList()
                Dim request = lines(0).Split(" "c)
                lines(0) = String.Join(" ", request(0), New Uri(request(1)).PathAndQuery, request(2))
                lines.RemoveAll(Function(l) l.StartsWith("Host:") OrElse l.Contains("Connection:"))
                ' Connection: close makes the server end the reply, so ReadToEnd can return; the
                ' two empty strings give the closing CRLF CRLF.
                lines.AddRange({"Host: " & target.Authority, "Connection: close", "", ""})
                Dim newHead = Text.Encoding.ASCII.GetBytes(String.Join(vbCrLf, lines))
                toServer.Write(newHead, 0, newHead.Length)
                ' Sends the rest of the client's stream, such as a request body, while the reply
                ' is read.
                fromClient.CopyToAsync(toServer)
                'Mono's client reads Proxy-Connection here, not Connection
                Dim latin1 = Text.Encoding.GetEncoding(28591), reply = latin1.GetBytes(New IO.StreamReader(toServer, latin1).ReadToEnd().Replace("Connection: close", "Proxy-Connection: close"))
                ' Latin-1 maps each byte to one character and back, so the body bytes survive the
                ' header replacement.
                fromClient.Write(reply, 0, reply.Length)
            End Using
        Catch ex As Exception  'a client gone early ends its relay
        End Try
    End Sub

    Public Function NewTarget() As String
        ' The trailing separator lets callers append file names directly.
        Dim target = IO.Path.Combine(IO.Path.GetTempPath(), "swstest-" & Guid.NewGuid().ToString("N")) & IO.Path.DirectorySeparatorChar
        IO.Directory.CreateDirectory(target)
        Return target
    End Function

    'Runs Execute into target and returns the number of files it stored
    Public Function Pull(ByVal manifestID As String, ByVal target As String, Optional ByVal setup As Action(Of SWSClient) = Nothing) As Integer
        Dim stored As Integer = 0
        ' SetInfo is a shared event, so the counter is removed in Finally even when Execute
        ' throws; setup runs after TargetPath and ManifestID are set, so it can override them.
        Dim counter As SWSClient.SetInfoEventHandler = Sub(sender, key, value) If key = "Updated" Then stored += 1
        AddHandler SWSClient.SetInfo, counter
        Try
            Dim client As New SWSClient("TestSite", "tester") With {.TargetPath = target, .ManifestID = manifestID}
            If setup IsNot Nothing Then setup(client)
            client.Execute()
        Finally
            RemoveHandler SWSClient.SetInfo, counter
        End Try
        Return stored
    End Function
End Module
