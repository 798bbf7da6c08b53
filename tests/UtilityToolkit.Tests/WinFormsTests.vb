''' <summary>WinForms helpers, command statistics.</summary>
Public Class WinFormsTests
    <Fact>
    Public Sub ToolBar2MenuClicksTheItemOnThePath()
        ' The menu has a top-level "&File" with Open beneath it, plus a second top-level "Open"
        ' that has no children. Paths are split on "|" and each step is matched with its ampersand
        ' as written.
        Dim clicked As Integer = 0
        Dim openItem As New MenuItem("Open", Sub(s, e) clicked += 1)
        Dim menu As New MainMenu({New MenuItem("&File", {openItem}), New MenuItem("Open")})
        ' Walking "&File|Open" reaches openItem and clicks it, so clicked becomes 1. A path whose
        ' last step matches nothing gives False.
        Assert.True(Sys.ToolBar2Menu(menu.MenuItems, "&File|Open"))
        Assert.Equal(1, clicked)
        Assert.False(Sys.ToolBar2Menu(menu.MenuItems, "&File|Close"))
        ' The childless top-level "Open" matches the first step, but there is nothing below it to
        ' search for "Deeper", so Nothing comes back.
        Assert.Null(Sys.FindMenuItem(menu.MenuItems, "Open|Deeper"))
    End Sub

    <Fact>
    Public Sub TypeAndFlagTests()
        Assert.True(Sys.IsOfType(New Button(), GetType(Control)))
        ' Button implements IDisposable through Component, so this expects IsOfType to follow base
        ' classes and not interfaces.
        Assert.False(Sys.IsOfType(New Button(), GetType(IDisposable)))
        ' 11 is binary 1011. Mask 3 (0011) lies wholly inside it, while mask 6 (0110) needs the
        ' bit of value 4, which 11 lacks.
        Assert.True(Sys.BitsSet(11, 3))
        Assert.False(Sys.BitsSet(11, 6))
        Assert.Equal("application/pdf", Sys.GetContentTypeForExt("PDF"))
    End Sub

    <Fact>
    Public Sub CommandStatisticsAddUp()
        Dim stats As New Dictionary(Of Integer, Sys.AnyCommandStats)()
        Sys.UpdateCommandStatistics(stats, "SELECT * FROM Jobs", TimeSpan.FromMilliseconds(10))
        Sys.UpdateCommandStatistics(stats, "SELECT * FROM Jobs", 3, TimeSpan.FromMilliseconds(30))
        Sys.UpdateCommandStatistics(stats, "UPDATE Jobs SET x=1", TimeSpan.FromMilliseconds(60))
        ' The second call adds a use count of 3 to the first call's 1, giving 4. The summary's
        ' ExecCount of 5 also counts the UPDATE's single run.
        Assert.Equal(4, Sys.GetCommandStats(stats, "SELECT * FROM Jobs").UseCount)
        Assert.Equal(5, Sys.GETCommandStatisticSummary(stats)("ExecCount"))
        Assert.Contains("UPDATE Jobs", Sys.GetCommandDataMatching(stats, "*upd*"))
        ' The pattern is a wildcard match: "*upd*" finds the UPDATE despite its upper case, while
        ' plain "up" matches no command and gives an empty string.
        Assert.Equal("", Sys.GetCommandDataMatching(stats, "up"))
        ' The execution report shows the command text as text, one line per line.
        DataAccessLayerBase.UpdateSQLCommandStatistics(New SqlClient.SqlCommand("SELECT * FROM Jobs WHERE Dept = 'R&D'" & vbCr & "AND Qty < 5"), TimeSpan.FromSeconds(61.25))
        Dim report As String = DataAccessLayerBase.SQLExecutionDetails()
        ' Quotes become &#39;, the ampersand &amp;, "<" &lt; and the carriage return <br />, so
        ' command text cannot break the report's markup.
        Assert.Contains("Dept = &#39;R&amp;D&#39;<br />AND Qty &lt; 5", report)
        TimeoutRecorder.Record("SELECT * FROM Jobs WHERE Qty < 5")
        ' Each timeout hit is listed as "command text = count".
        Assert.Contains("<li>SELECT * FROM Jobs WHERE Qty &lt; 5 = 1 </li>", DataAccessLayerBase.SQLExecutionDetails())
    End Sub

    ''' <summary>
    ''' Derives from the base so CommandTimeoutHits can be written directly, as a derived class
    ''' would write it.
    ''' </summary>
    Private Class TimeoutRecorder
        Inherits DataAccessLayerBase
        Friend Shared Sub Record(cmdText As String)
            CommandTimeoutHits(cmdText) = 1
        End Sub
    End Class
End Class
