' Example of the library: lists the manifests, pulls one into a folder with SWSClient.Execute and reports what it fetched.
'   mono PullExample.exe <targetFolder> [manifestID=Sample] [siteID=ExampleSite] [uid=example]
' Run it twice: the second run finds every file current and fetches nothing.
Imports Bradenex.SWSClient

Module PullExample
    Private updated As Integer = 0

    Function Main(ByVal args As String()) As Integer
        If args.Length = 0 Then
            Console.WriteLine("usage: PullExample <targetFolder> [manifestID] [siteID] [uid]")
            Return 2
        End If
        SWSClient.SetServiceURL(Configuration.ConfigurationManager.AppSettings("SWSURL"))
        AddHandler SWSClient.SetStatus, Sub(sender, kind, message) Console.WriteLine("{0}: {1}", kind, message)
        AddHandler SWSClient.SetInfo, Sub(sender, key, value) If key = "Updated" Then updated += CInt(value)

        For Each info As SWS.SUData.ManifestInfoRow In SWSClient.GetManifestList()
            Console.WriteLine("Manifest {0} ({1}): {2} {3}", info.ManifestID, SWSClient.ManifestListID, info.BaseFn, info.PrimaryVersion)
        Next

        Dim target = IO.Path.GetFullPath(args(0)) & IO.Path.DirectorySeparatorChar
        Dim client As New SWSClient(If(args.Length > 2, args(2), "ExampleSite"), If(args.Length > 3, args(3), "example"))
        client.TargetPath = target
        client.ManifestID = If(args.Length > 1, args(1), "Sample")
        Try
            client.Execute()
        Catch ex As Exception
            Console.WriteLine("Pull failed: {0}", ex.Message)
            Return 1
        End Try
        Console.WriteLine("Fetched {0} file(s) into {1}", updated, target)
        Return 0
    End Function
End Module
