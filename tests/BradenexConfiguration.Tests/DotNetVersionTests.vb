''' <summary>The framework check ICTool runs before it starts and before it publishes.</summary>
Public Class DotNetVersionTests
    <Fact>
    Public Sub RunningFrameworkOffersTheVersionsAskedFor()
        Assert.True(CheckDotNetVersions.HasDotNetVersion(CheckDotNetVersions.NETFW.FW45))
        Assert.True(CheckDotNetVersions.HasDotNetVersion(CheckDotNetVersions.NETFW.v4_7_2))
        Assert.False(CheckDotNetVersions.HasDotNetVersion(CType(999999, CheckDotNetVersions.NETFW)))
    End Sub
End Class
