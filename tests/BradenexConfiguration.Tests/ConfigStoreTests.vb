Imports System.IO

''' <summary>Key/value store bound to form controls, kept as XML.</summary>
Public Class ConfigStoreTests

    ''' <summary>
    ''' The values go through a file with WriteXml and ReadXml, so the test checks what survives on
    ''' disk and not just the in-memory table. The server text " db01 " is expected to come back
    ''' trimmed as "db01".
    ''' </summary>
    <Fact>
    Public Sub ControlsSaveIntoStoreAndLoadBackFromXml()
        Dim server As New TextBox With {.Tag = "Server", .Text = " db01 "}
        Dim ssl As New CheckBox With {.Tag = "UseSSL", .Checked = True}
        Dim mode As New ComboBox With {.Tag = "Mode", .Text = "Fast"}
        ' The ComboBox is placed inside a GroupBox, so ProcessControls has to look into child
        ' control collections to find it.
        Dim group As New GroupBox
        group.Controls.Add(mode)
        Dim host As New Panel
        host.Controls.AddRange(New Control() {server, ssl, group})

        Dim cfg As New cfgSupport
        ' False copies the control values into the store. The later call with True copies stored
        ' values back onto the controls.
        cfg.ProcessControls(host.Controls, False)
        Dim fn As String = Path.Combine(NewFolder(), "site.xml")
        cfg.dsConfig.WriteXml(fn)

        ' The controls are blanked before loading, so the assertions can only pass if the values
        ' come from the file.
        server.Text = "" : ssl.Checked = False : mode.Text = ""
        Dim loaded As New cfgSupport
        loaded.dsConfig.ReadXml(fn)
        loaded.ProcessControls(host.Controls, True)
        Assert.Equal("db01", server.Text)
        Assert.True(ssl.Checked)
        Assert.Equal("Fast", mode.Text)
        ' The check box's stored value reads back as a Boolean through the overload whose fallback
        ' is False.
        Assert.True(loaded.GetCfgItemValue("UseSSL", False))
    End Sub

    <Fact>
    Public Sub BlockedAndUnsetItemsLeaveControlsAlone()
        ' A container tagged "block" keeps its children from being loaded even though "Hidden" has
        ' a stored value. A tagged control with no stored item keeps its text instead of being
        ' cleared.
        Dim hidden As New TextBox With {.Tag = "Hidden", .Text = "keep"}
        Dim blocked As New Panel With {.Tag = "block"}
        blocked.Controls.Add(hidden)
        Dim unset As New TextBox With {.Tag = "NeverSaved", .Text = "as is"}
        Dim host As New Panel
        host.Controls.AddRange(New Control() {blocked, unset})

        Dim cfg As New cfgSupport
        cfg.SetCfgItemValue("Hidden", "changed")
        cfg.ProcessControls(host.Controls, True)
        Assert.Equal("keep", hidden.Text)
        Assert.Equal("as is", unset.Text)
    End Sub

    <Fact>
    Public Sub ReadsTheConvertedLegacyFileShape()
        ' The shape ICTool writes after turning a legacy <config> file into <ConfigStore>.
        Dim fn As String = Put(NewFolder(), "old.xml",
            "<?xml version=""1.0"" standalone=""yes""?>" &
            "<ConfigStore xmlns=""http://tempuri.org/configstore.xsd"">" &
            "<cfgValue><ItemName>SQLDBN</ItemName><Value>sfData</Value></cfgValue>" &
            "<cfgValue><ItemName>Empty</ItemName></cfgValue></ConfigStore>")
        Dim cfg As New cfgSupport
        cfg.dsConfig.ReadXml(fn)
        ' The lookup uses a lower-case name, so item names match regardless of case. An item whose
        ' Value element is absent still exists, yet the read returns the supplied fallback.
        Assert.Equal("sfData", cfg.GetCfgItemValue("sqldbn"))
        Assert.True(cfg.CfgItemExists("Empty"))
        Assert.Equal("fallback", cfg.GetCfgItemValue("Empty", "fallback"))
    End Sub

    <Fact>
    Public Sub UnsetItemIsResolvedThroughTheEvent()
        Dim cfg As New cfgSupport
        ' The handler supplies a missing item by setting it on the same store during the read, and
        ' GetCfgItemValue returns what it set.
        AddHandler cfg.ResolveItem, Sub(sender, name) cfg.SetCfgItemValue(name, "resolved " & name)
        Assert.Equal("resolved Host", cfg.GetCfgItemValue("Host"))
    End Sub

    <Fact>
    Public Sub TypedReadsFallBackOnBadValues()
        Dim cfg As New cfgSupport
        cfg.SetCfgItemValue("Port", "abc")
        cfg.SetDefaultCfgItemValue("Port", "25")
        ' "abc" cannot become an Integer, so the read returns the caller's 587 and not the default
        ' "25". Retries has only a default, and that default is parsed to 3.
        Assert.Equal(587, cfg.GetCfgItemValue("Port", 587))
        cfg.SetDefaultCfgItemValue("Retries", "3")
        Assert.Equal(3, cfg.GetCfgItemValue("Retries", 0))
    End Sub
End Class
