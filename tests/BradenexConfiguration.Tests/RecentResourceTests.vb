''' <summary>Recently used resources list.</summary>
Public Class RecentResourceTests

    <Fact>
    Public Sub ReuseRefreshesAndTheOldestFallsOffPastTheCap()
        ' RecentListSizeCap is shared, so the old value is saved here and restored in Finally.
        Dim saved As Integer = cfgSupport.RecentListSizeCap
        cfgSupport.RecentListSizeCap = 2
        Try
            Dim cfg As New cfgSupport
            Dim recent As ConfigStore.RecentResourceDataTable = cfg.dsConfig.RecentResource
            cfg.SetRecentResourceUsed("Site", "a")
            ' Back-dating OpenedWhen gives each entry a known age, so the test can tell which one
            ' is oldest.
            recent.FindByResourceIDkeyvalue("Site", "a").OpenedWhen = Now.AddMinutes(-10)
            cfg.SetRecentResourceUsed("Site", "b")
            recent.FindByResourceIDkeyvalue("Site", "b").OpenedWhen = Now.AddMinutes(-5)
            ' Using b again updates its existing entry instead of adding a row. The count stays at
            ' 2 and b's time moves to now.
            cfg.SetRecentResourceUsed("Site", "b")
            Assert.Equal(2, recent.Count)
            Assert.True(recent.FindByResourceIDkeyvalue("Site", "b").OpenedWhen > Now.AddMinutes(-1))

            ' A third resource pushes past the cap of 2, which removes a, the entry with the
            ' oldest time.
            cfg.SetRecentResourceUsed("Site", "c")
            Assert.Equal(2, recent.Count)
            Assert.Null(recent.FindByResourceIDkeyvalue("Site", "a"))
        Finally
            cfgSupport.RecentListSizeCap = saved
        End Try
    End Sub

    <Fact>
    Public Sub TheCapDropsTheOldestEntryOfTheSameResource()
        Dim saved As Integer = cfgSupport.RecentListSizeCap
        cfgSupport.RecentListSizeCap = 1
        Try
            Dim cfg As New cfgSupport
            Dim recent As ConfigStore.RecentResourceDataTable = cfg.dsConfig.RecentResource
            cfg.SetRecentResourceUsed("Site", "a")
            recent.FindByResourceIDkeyvalue("Site", "a").OpenedWhen = Now.AddMinutes(-10)
            cfg.SetRecentResourceUsed("Doc", "x")
            recent.FindByResourceIDkeyvalue("Doc", "x").OpenedWhen = Now.AddMinutes(-5)
            ' With a cap of 1, adding b under Site removes Site's older entry a while Doc's x
            ' stays. Here the cap counts entries per resource ID, not across the whole table.
            cfg.SetRecentResourceUsed("Site", "b")
            Assert.Null(recent.FindByResourceIDkeyvalue("Site", "a"))
            Assert.NotNull(recent.FindByResourceIDkeyvalue("Doc", "x"))
        Finally
            cfgSupport.RecentListSizeCap = saved
        End Try
    End Sub
End Class
