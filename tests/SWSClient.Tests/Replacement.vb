' The SiteUpdateService replacement these tests run against (stubs/start-servers.sh starts it when nothing answers),
' and manifests written into its data folder.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Replacement
    Public Const ServiceURL As String = "http://127.0.0.1:8080/SWS/SiteUpdateService.asmx"
    Private started As Boolean = False

    Public ReadOnly Property RepoRoot() As String
        Get
            Dim dir = AppDomain.CurrentDomain.BaseDirectory
            While Not IO.File.Exists(IO.Path.Combine(dir, "Backend.sln"))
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
            Dim p = Process.Start(New ProcessStartInfo("sh", IO.Path.Combine(RepoRoot, "stubs", "start-servers.sh")) With {.UseShellExecute = False})
            p.WaitForExit()
            Assert.Equal(0, p.ExitCode)
            started = True
        End If
        SWSClient.SetServiceURL(ServiceURL)
        SWSClient.FlushManifestInfo()
        SWSClient.ManifestListID = "Public2012"
    End Sub

    'A manifest folder Tests/<id> holding the given files (name, text); returns its path
    Public Function NewManifest(ByVal id As String, ByVal ParamArray files As String()()) As String
        Dim folder = IO.Path.Combine(DataRoot, "Tests", id)
        If IO.Directory.Exists(folder) Then IO.Directory.Delete(folder, True)
        For Each f In files
            Dim fn = IO.Path.Combine(folder, f(0))
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(fn))
            IO.File.WriteAllText(fn, f(1))
        Next
        Return folder
    End Function

    Public Function NewTarget() As String
        Dim target = IO.Path.Combine(IO.Path.GetTempPath(), "swstest-" & Guid.NewGuid().ToString("N")) & IO.Path.DirectorySeparatorChar
        IO.Directory.CreateDirectory(target)
        Return target
    End Function

    'Runs Execute into target and returns the number of files it stored
    Public Function Pull(ByVal manifestID As String, ByVal target As String, Optional ByVal setup As Action(Of SWSClient) = Nothing) As Integer
        Dim stored As Integer = 0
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
