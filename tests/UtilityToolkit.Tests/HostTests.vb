Imports Microsoft.Win32

''' <summary>Process and session helpers, registry.</summary>
Public Class HostTests
    <Fact>
    Public Sub SessionAndProcessLookup()
        Assert.True(Sys.TerminalServerSessionID >= 0)
        Dim me_ As Process = Process.GetCurrentProcess()
        ' Only the name is compared, since another process with the same name may be returned.
        Dim found As Process = Sys.GetFirstProcessByName(me_.ProcessName, "")
        Assert.NotNull(found)
        Assert.Equal(me_.ProcessName, found.ProcessName)
    End Sub

    <Fact>
    Public Sub RegOpenCreatesTheMissingPath()
        ' The GUID keeps each run's key apart; the whole tree is deleted in Finally.
        Dim root As String = "Software\UtkTest" & Guid.NewGuid().ToString("N")
        Try
            ' With the third argument True, the missing Settings and Mail keys are created; the
            ' read-back call then opens the path without it.
            Dim key As RegistryKey = Sys.RegOpen(Registry.CurrentUser, root & "\Settings\Mail", True)
            key.SetValue("Server", "127.0.0.1")
            key.Close()
            Assert.Equal("127.0.0.1", Sys.RegOpen(Registry.CurrentUser, root & "\Settings\Mail").GetValue("Server"))
        Finally
            ' False lets the cleanup pass quietly when the root was never created.
            Registry.CurrentUser.DeleteSubKeyTree(root, False)
        End Try
    End Sub
End Class
