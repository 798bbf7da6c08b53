''' <summary>Configuration values, tracing.</summary>
Public Class ConfigurationTests
    <Fact>
    Public Sub MachineEntryWinsOverPlainAndDefaultsFillGaps()
        ' The machine-prefixed entry wins, so Retries reads 7, not 3, and "1" converts to True for
        ' a Boolean default.
        Use("Retries", "3", Environment.MachineName & "-Retries", "7", "Flag", "1")
        Assert.Equal(7, Sys.GetConfigurationItem("Retries", 0))
        Assert.True(Sys.GetConfigurationItem("Flag", False))
        Assert.Equal("dflt", Sys.GetConfigurationItem("NotThere", "dflt"))
        ' "x" cannot become an Integer, the type taken from the default 1, so the lookup throws
        ' instead of returning the default.
        Use("Bad", "x")
        Assert.Throws(Of ApplicationException)(Function() Sys.GetConfigurationItem("Bad", 1))
    End Sub

    <Fact>
    Public Sub ObfuscatedValuesAreDecryptedWithTheirKey()
        Dim key As String = "a-long-enough-key"
        ' Each obf.NAME entry gives the key for NAME: a leading "=" names another item that holds
        ' the key, as KeyHolder does here, while the plain form is the key itself.
        Use("DbPwd", Strings.Encrypt("s3cret", key), "obf.DbPwd", "=KeyHolder", "KeyHolder", key,
            "Other", Strings.Encrypt("plain", "k2345678901234567"), "obf.Other", "k2345678901234567")
        Assert.Equal("s3cret", Sys.GetConfigurationItem("DbPwd", ""))
        Assert.Equal("plain", Sys.GetConfigurationItem("Other", ""))
    End Sub

    <Fact>
    Public Sub TraceWritePrefixesTheTime()
        Dim sink As New System.IO.StringWriter()
        Dim listener As New TextWriterTraceListener(sink)
        Trace.Listeners.Add(listener)
        Try
            Sys.TraceWrite("hello")
            ' Flush pushes the text into the StringWriter before it is read.
            Trace.Flush()
        Finally
            ' Trace.Listeners is shared by the whole process, so the listener is removed even when
            ' the write throws.
            Trace.Listeners.Remove(listener)
        End Try
        Assert.Matches("^\d\d:\d\d:\d\d\.\d\d: hello", sink.ToString())
    End Sub
End Class
