''' <summary>
''' The .NET Framework releases the tool asks for, by their release number, checked through
''' the configuration library's check.
''' </summary>
Public Class CheckDotNetVersions

    Public Enum NETFW
        FW45 = 378389
        v4_7_2 = 461808
    End Enum

    Public Shared Function HasDotNetVersion(ByVal version As NETFW) As Boolean
        Return cfgLogic.ConfigSupport.HasDotNetVersion(version)
    End Function

End Class
