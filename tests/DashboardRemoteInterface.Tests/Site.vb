Imports Bradenex.DashboardRemoteInterface
Imports Bradenex.DashboardRemoteInterface.WebDataPortal
Imports Xunit

' FileLoader and the trace log are process-wide, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The replacement site (stubs/start-servers.sh); SFPMS_BASEPATH overrides where it is.</summary>
Module Site
    Public ReadOnly Property BasePath As String
        Get
            ' Host and path of the test site, without a scheme. When SFPMS_BASEPATH is set, it
            ' replaces the default.
            Return If(Environment.GetEnvironmentVariable("SFPMS_BASEPATH"), "127.0.0.1:8080/sfPMS")
        End Get
    End Property

    ''' <summary>
    ''' Asserts the demo login, so a test fails here rather than later when the site is down or
    ''' refuses.
    ''' </summary>
    Public Function Connect() As sfData
        Dim ws As sfData = RemoteChannelLink.NewDirectWebServiceProxy(BasePath)
        Assert.True(RemoteChannelLink.WSConnect(ws, "demo", "demo"))
        Return ws
    End Function

    ''' <summary>
    ''' Stores data under name through the process-wide upload engine and returns the key
    ''' StoreIntoCatalog filled in. The engine is reset in Finally even when the store fails.
    ''' </summary>
    Public Function Store(ByVal ws As sfData, ByVal name As String, ByVal data() As Byte, Optional ByVal connection As String = Nothing) As Guid
        Dim key As Guid = Guid.Empty
        Dim n As Guid = FileLoader.NullGuid
        FileLoader.SetupEngine(FileLoader.UploadControlFactory(ws, connection))
        Try
            Assert.True(FileLoader.StoreIntoCatalog(key, name, data, Nothing, Guid.Empty, n, n, n, n, n, Guid.Empty, n, Nothing, Now, Nothing, "test", "", "", "", ""))
        Finally
            FileLoader.ResetUploadEngine()
        End Try
        Return key
    End Function

    Public Function RandomBytes(ByVal size As Integer) As Byte()
        Dim data(size - 1) As Byte
        ' Seeding with the size makes the bytes for a given size the same on every run.
        Dim rnd As New Random(size)
        rnd.NextBytes(data)
        Return data
    End Function
End Module
