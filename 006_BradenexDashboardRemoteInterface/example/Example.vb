' Example of the DashboardRemoteInterface library: connect to the site's web data portal, store a
' small and a large (chunked) file in its catalog and read both back.
'   sh stubs/start-servers.sh; mono DashboardRemoteInterfaceExample.exe [host:port/app]
Imports System.Configuration
Imports Bradenex.DashboardRemoteInterface

Module Example

    Function Main(ByVal args As String()) As Integer
        ' A host:port/app argument overrides the sfPMSBasePath setting, and only the first
        ' argument is read.
        Dim basePath As String = If(args.Length > 0, args(0), ConfigurationManager.AppSettings("sfPMSBasePath"))
        Dim ws As WebDataPortal.sfData = RemoteChannelLink.NewDirectWebServiceProxy(basePath)
        Console.WriteLine("Service: " & ws.Url)
        If Not RemoteChannelLink.WSConnect(ws, ConfigurationManager.AppSettings("UserID"), ConfigurationManager.AppSettings("Password")) Then
            Console.WriteLine("Sign-in refused")
            ' Exit code 2 means a refused sign-in. The loop below returns its mismatch count from
            ' 0 to 2, so 2 can also mean both read-backs differed.
            Return 2
        End If
        Console.WriteLine("Connected: " & RemoteChannelLink.VerifyDirectWebService(ws).ToString)

        ' The upload engine is set up once, before either store call, and is reset only after both
        ' passes.
        FileLoader.SetupEngine(FileLoader.UploadControlFactory(ws, Nothing))
        ' Seed 6 makes both payloads the same bytes on every run.
        Dim rnd As New Random(6)
        Dim failures As Integer = 0
        ' There are two passes, one of 2000 bytes and then one of 300000 bytes, and each goes
        ' through the same store and read-back steps.
        For Each size As Integer In New Integer() {2000, 300000}
            Dim data(size - 1) As Byte
            rnd.NextBytes(data)
            Dim fileKey As Guid = Guid.Empty
            Dim n As Guid = FileLoader.NullGuid
            FileLoader.StoreIntoCatalog(fileKey, String.Format("example-{0}.bin", size), data, Nothing, Guid.Empty, n, n, n, n, n, Guid.Empty, n, Nothing, Now, Nothing, "example", String.Empty, String.Empty, String.Empty, String.Empty)
            Dim back As WebDataPortal.PMData.FileImageRow = RemoteFiles.GetFileData(ws, fileKey)
            ' SequenceEqual compares element by element, so a length difference or any changed
            ' byte counts as a failure.
            Dim same As Boolean = back.binData.SequenceEqual(data)
            If Not same Then failures += 1
            Console.WriteLine("Stored {0} bytes as {1}; read back {2} bytes; same: {3}", size, fileKey, back.binData.Length, same)
        Next
        ' The engine is reset while the session is still open, and the session is closed last.
        FileLoader.ResetUploadEngine()
        ws.CloseWebServiceSession()
        Return failures
    End Function

End Module
