Imports System.IO
Imports System.IO.Compression
Imports Bradenex.ApplyPackageSupport

' The package engine (UpdateEngineBase, RawSchema, SolUpdateEngine) and cfgLogic.ApplySFPackage.
Public Class EngineTests

    ''' <summary>
    ''' Each call returns a new empty folder under temp, named with a GUID.
    ''' </summary>
    Private Shared Function NewFolder() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ictool-engine-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Return dir
    End Function

    ''' <summary>
    ''' Encodes the text with the default encoding, gzips it and Base64-encodes the result, to match
    ''' the GZ EncodeMethod below. The GZipStream is closed before ToArray so that all compressed
    ''' bytes are in the array.
    ''' </summary>
    Private Shared Function GzipBase64(ByVal value As String) As String
        Using ms As New MemoryStream
            Using gz As New GZipStream(ms, CompressionMode.Compress)
                Dim bytes = System.Text.Encoding.Default.GetBytes(value)
                gz.Write(bytes, 0, bytes.Length)
            End Using
            Return Convert.ToBase64String(ms.ToArray)
        End Using
    End Function

    ''' <summary>
    ''' Writes one screen, one GZ-encoded CST package and two CSTData rows for different screens,
    ''' then returns the file path.
    ''' </summary>
    Private Shared Function WritePackage(ByVal dir As String, ByVal cstText As String) As String
        Dim fn = Path.Combine(dir, "sf4c_package_2.xml")
        Dim pkg = <RawSchema>
                      <xsfScreen><number>0101000</number><name>Journal</name><ScreenType>S</ScreenType><Module>GL</Module><AutoPermit/><VersionString>7.1</VersionString><APPDATA><%= Convert.ToBase64String({77, 90}) %></APPDATA><EncodeMethod/></xsfScreen>
                      <CSTPackage><Level>100</Level><CSTData><%= GzipBase64(cstText) %></CSTData><EncodeMethod>GZ</EncodeMethod></CSTPackage>
                      <CSTData><ScreenID>0101000</ScreenID><EntityID>E1</EntityID><Sequence>1</Sequence><Description>d</Description><RecordIndex>0</RecordIndex><Version>1</Version><PropData>AAE=</PropData><EncodeMethod/></CSTData>
                      <CSTData><ScreenID>0301000</ScreenID><EntityID>E2</EntityID><Sequence>1</Sequence><Description>d</Description><RecordIndex>0</RecordIndex><Version>1</Version><PropData>AAE=</PropData><EncodeMethod/></CSTData>
                  </RawSchema>
        File.WriteAllText(fn, pkg.ToString)
        Return fn
    End Function

    ' A package file fills RawSchema's typed screens and the other collections; the CST package
    ' decodes to SF/CSTDATA.CST.
    <Fact>
    Public Sub PackageLoadsAndCstPackageIsWritten()
        Dim dir = NewFolder()
        Dim fn = WritePackage(dir, "CST body")
        ' SIVPath is the folder the engine writes under. Its SF subfolder is made here before
        ' ProcessCSTData writes into it.
        Dim engine As New SolUpdateEngine With {.SIVPath = dir}
        Directory.CreateDirectory(Path.Combine(dir, "SF"))
        Dim ds As RawSchema = Nothing

        ' ds is passed as Nothing and read afterwards, so LoadPackage is expected to create and
        ' fill it.
        Assert.True(engine.LoadPackage(ds, fn))
        Assert.Equal("7.1", ds.xsfScreen(0).VersionString)
        Assert.Equal(2, ds.Tables("CSTData").Rows.Count)
        engine.ProcessCSTData(ds.Tables("CSTPackage").Rows(0))
        Assert.Equal("CST body", File.ReadAllText(Path.Combine(dir, "SF", "CSTDATA.CST")))
    End Sub

    ' Tools|Apply package on this machine: the package loads, the connection fails, and that is
    ' reported on the status line (and so in the log) without an exception.
    <Fact>
    Public Sub ApplyPackageReportsTheConnectionFailure()
        Dim fn = WritePackage(NewFolder(), "x")
        ' Port 1 on localhost, so the SQL connection fails.
        cfgLogic.SetCfgItemValue("SQLSERVER", "127.0.0.1,1")
        Dim status As New List(Of String)
        ' The cfgLogic events and the engine events both feed one list, so the failure can be
        ' found whichever side reports it.
        Dim onStatus As cfgLogic.StatusEventHandler = Sub(m) status.Add(m)
        Dim onEngine As UpdateEngineBase.StatusEventHandler = Sub(m) status.Add(m)
        AddHandler cfgLogic.Status, onStatus
        AddHandler cfgLogic.oEngine.Status, onEngine
        Try
            ' ApplySFPackage must return False, not throw, when it cannot connect.
            Assert.False(cfgLogic.ApplySFPackage(fn, "SolSys", False))
        Finally
            ' The handlers are removed in Finally because both events are reached through shared
            ' members and would keep collecting in later tests.
            RemoveHandler cfgLogic.Status, onStatus
            RemoveHandler cfgLogic.oEngine.Status, onEngine
        End Try
        Assert.Contains(status, Function(m) m.StartsWith("Unable to connect to SQL Server [127.0.0.1,1]"))
        Assert.Contains("Unable to connect to apply package", status)
    End Sub

End Class
