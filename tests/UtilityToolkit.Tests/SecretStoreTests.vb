''' <summary>OAuth secret and refresh-token store.</summary>
Public Class SecretStoreTests
    <Fact>
    Public Sub TokensRoundTripThroughTheLocalFile()
        ' A secret must be set before storing, or StoreRefreshToken throws.
        Sys.SetXTSSecret("machine-secret-1234")
        Sys.StoreRefreshToken("XTS", "T1", "bearer-1", "refresh-1", "2030-01-01")
        Dim bearer As String = "", refresh As String = "", expiry As String = ""
        Assert.True(Sys.GetRefreshToken("T1", bearer, refresh, expiry))
        Assert.Equal("bearer-1", bearer)
        Assert.Equal("refresh-1", refresh)
        ' Without configuration methods the tokens go to NAME-oAuthData.txt in the local
        ' application path.
        Dim stored As String = System.IO.File.ReadAllText(System.IO.Path.Combine(Sys.GetLocalApplicationPath(), "T1-oAuthData.txt"))
        ' The file starts with "@" and does not hold the refresh token in plain text.
        Assert.StartsWith("@", stored)
        Assert.DoesNotContain("refresh-1", stored)
    End Sub

    <Fact>
    Public Sub TokensRoundTripThroughTheConfigurationMethods()
        Dim store As New Dictionary(Of String, String)()
        Sys.SetXTSSecret("machine-secret-1234")
        ' The update method takes over storage, keeping each value under its entry name.
        Sys.SetXTSUpdateMethod(Function(partner, name, value)
                                   store(name) = value
                                   Return True
                               End Function)
        ' The describe method reads back from the same dictionary and returns defValue for an
        ' absent key.
        Sys.SetDescribeValueMethod(Function(dv, key, dependsOn, defValue) If(store.ContainsKey(key), store(key), defValue))
        Try
            Assert.True(Sys.StoreRefreshToken("XTS", "T2", "b", "r-2", ""))
            ' The value is stored under the name that GetAuthDataConfigEntryName gives for T2.
            Assert.True(store.ContainsKey(Sys.GetAuthDataConfigEntryName("T2")))
            Dim bearer As String = "", refresh As String = "", expiry As String = ""
            Assert.True(Sys.GetRefreshToken("T2", bearer, refresh, expiry))
            Assert.Equal("r-2", refresh)
            Assert.Equal("", expiry)
        Finally
            ' Both methods are reset so later tests use the local file again.
            Sys.SetXTSUpdateMethod(Nothing)
            Sys.SetDescribeValueMethod(Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub StoringNeedsTheSecretAndAToken()
        ' With no secret, storing a token throws ApplicationException, and an oAUTH SMTP account
        ' throws ArgumentException.
        Sys.SetXTSSecret(Nothing)
        Try
            Assert.Throws(Of ApplicationException)(Function() Sys.StoreRefreshToken("XTS", "T3", "b", "r", ""))
            Assert.Throws(Of ArgumentException)(Function() Sys.SetSMTPConfiguration(PWD:="oAUTH"))
        Finally
            Sys.SetXTSSecret("machine-secret-1234")
        End Try
        ' Even with the secret back, an empty refresh token is rejected.
        Assert.Throws(Of ArgumentException)(Function() Sys.StoreRefreshToken("XTS", "T3", "b", "", ""))
    End Sub
End Class
