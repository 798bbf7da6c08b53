Imports S = UtilityToolkit.Strings

''' <summary>$$name$$ and $@name@$ substitution.</summary>
Public Class SubstitutionTests

    <Fact>
    Public Sub SubstitutesPlainAndEncryptedTokens()
        Dim cfg As New cfgSupport
        cfg.SetCfgItemValue("Host", "db01")
        ' DSN itself holds tokens for Host and Secure, so substitution has to expand tokens inside
        ' substituted values. Secure's "True" comes out as lower-case "true".
        cfg.SetCfgItemValue("DSN", "Server=$$Host$$;Secure=$$Secure$$")
        cfg.SetCfgItemValue("Secure", "True")
        cfg.SetCfgItemValue("Pwd", "s3cret")
        ' Pwd is encrypted with the value of MasterKey, which obf.Pwd refers to as "=MasterKey",
        ' as the Decrypt check below shows.
        cfg.SetCfgItemValue("obf.Pwd", "=MasterKey")
        cfg.SetCfgItemValue("MasterKey", "a-long-master-key-value")

        Assert.Equal("conn: Server=db01;Secure=true", cfg.SubstituteCfgVals("conn: $$DSN$$"))
        Dim cipher As String = cfg.SubstituteCfgVals("$@Pwd@$")
        Assert.NotEqual("s3cret", cipher)
        Assert.Equal("s3cret", S.Decrypt(cipher, "a-long-master-key-value"))
        ' With a key, the $$ form is encrypted too.
        Assert.Equal("s3cret", S.Decrypt(cfg.SubstituteCfgVals(" $$Pwd$$").Trim(), "a-long-master-key-value"))
        ' A block that starts with the item's name still has its token replaced.
        Assert.Equal("Host=db01", cfg.SubstituteCfgVals("Host=$$Host$$"))
    End Sub

    <Fact>
    Public Sub CipherTokenWithoutKeyThrows()
        Dim cfg As New cfgSupport
        cfg.SetCfgItemValue("Pwd", "s3cret")
        ' Pwd has no key item, so a $@ token cannot be encrypted and the call throws
        ' ApplicationException instead of returning text.
        Assert.Throws(Of ApplicationException)(Function() cfg.SubstituteCfgVals("x $@Pwd@$"))
    End Sub

    <Fact>
    Public Sub SelfReferenceEndsInMarker()
        Dim cfg As New cfgSupport
        cfg.SetCfgItemValue("Loop", "again $$Loop$$")
        ' The value contains its own token and can never be fully expanded. The output carries the
        ' loop marker instead.
        Assert.Contains("!!EndlessSubstitutionLoop!!", cfg.SubstituteCfgVals("x $$Loop$$"))
    End Sub
End Class
