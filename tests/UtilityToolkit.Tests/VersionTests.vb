''' <summary>File and version comparison.</summary>
Public Class VersionTests
    Private ReadOnly toolkit As String = GetType(Sys).Assembly.Location           ' file version 1.0.0.0
    Private ReadOnly xunitCore As String = GetType(FactAttribute).Assembly.Location ' file version 2.x

    <Fact>
    Public Sub ComparesVersionsOfRealFiles()
        Assert.Equal(Sys.CompareFileVersionResult.BaseIsOlder, Sys.CompareFileVersion(toolkit, xunitCore))
        Assert.Equal(Sys.CompareFileVersionResult.BaseIsNewer, Sys.CompareFileVersion(xunitCore, toolkit))
        Assert.Equal(Sys.CompareFileVersionResult.Same, Sys.CompareFileVersion(toolkit, toolkit))
    End Sub

    <Fact>
    Public Sub MissingAndUnversionedFiles()
        Dim folder As String = TempFolder()
        Dim older As String = System.IO.Path.Combine(folder, "a.txt"), newer As String = System.IO.Path.Combine(folder, "b.txt")
        System.IO.File.WriteAllText(older, "a")
        System.IO.File.WriteAllText(newer, "b")
        ' Plain text files have no version, so they compare by last write time; the backdated file
        ' is the older.
        System.IO.File.SetLastWriteTime(older, Now.AddDays(-1))
        Assert.Equal(Sys.CompareFileVersionResult.BaseIsOlder, Sys.CompareFileVersion(older, newer))
        ' When the other file is missing the result is Same, while a missing base counts as older.
        Assert.Equal(Sys.CompareFileVersionResult.Same, Sys.CompareFileVersion(toolkit, System.IO.Path.Combine(folder, "none.dll")))
        Assert.Equal(Sys.CompareFileVersionResult.BaseIsOlder, Sys.CompareFileVersion(System.IO.Path.Combine(folder, "none.dll"), toolkit))
    End Sub

    <Fact>
    Public Sub VersionStringsCompareNumerically()
        ' Parts compare as numbers, so 9 is below 10.
        Assert.Equal(Sys.CompareFileVersionResult.BaseIsOlder, Sys.CompareFileVersionStrings("1.9.0", "1.10.0"))
        ' The first part decides: 2021 is above 3, whatever follows.
        Assert.Equal(Sys.CompareFileVersionResult.BaseIsNewer, Sys.CompareFileVersionStrings("2021.1", "3.0.0.0"))
        ' A missing third part counts as older, yet a fourth part present on one side only leaves
        ' the result Same.
        Assert.Equal(Sys.CompareFileVersionResult.BaseIsOlder, Sys.CompareFileVersionStrings("2.0", "2.0.1"))
        Assert.Equal(Sys.CompareFileVersionResult.Same, Sys.CompareFileVersionStrings("2.0.1.5", "2.0.1"))
        ' The assembly version is returned as its full four-part string.
        Assert.Equal("1.0.0.0", Sys.GetAssemblyVersionString(GetType(Sys).Assembly))
    End Sub
End Class
