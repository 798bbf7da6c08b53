Imports System.Net
Imports System.Net.Sockets

' Not parallel: Sys keeps its settings source, SMTP accounts and secrets in shared fields.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Test helpers: an appSettings source for Sys and free local ports.</summary>
Friend Module TestSettings
    Friend ReadOnly Values As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    ''' <summary>Points Sys at Values (Nothing for an item that is not set).</summary>
    Friend Sub Use(ParamArray pairs() As String)
        For i As Integer = 0 To pairs.Length - 2 Step 2
            Values(pairs(i)) = pairs(i + 1)
        Next
        Sys.SetAppSettingHandler(Function(name) If(Values.ContainsKey(name), Values(name), Nothing))
    End Sub

    Friend Function FreePort() As Integer
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port As Integer = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Return port
    End Function

    Friend Function TempFolder() As String
        Dim folder As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "utk-" & Guid.NewGuid().ToString("N"))
        System.IO.Directory.CreateDirectory(folder)
        Return folder
    End Function
End Module
