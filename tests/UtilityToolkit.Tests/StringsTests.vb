Imports System.Data.SqlClient

''' <summary>String helpers, data access predicates.</summary>
Public Class StringsTests
    <Fact>
    Public Sub EncryptRoundTripsAndDependsOnTheKey()
        ' A five-character key is accepted.
        Dim cipher As String = Strings.Encrypt("pa55 word", "short")
        Assert.NotEqual("pa55 word", cipher)
        Assert.Equal("pa55 word", Strings.Decrypt(cipher, "short"))
        ' Any exception type passes, since a wrong key may fail in more than one way.
        Assert.ThrowsAny(Of Exception)(Function() Strings.Decrypt(cipher, "another key"))
    End Sub

    <Fact>
    Public Sub PathAndTokenHelpers()
        ' AddBS appends a backslash, while JustPath returns the folder without one.
        Assert.Equal("C:\data\", Strings.AddBS("C:\data"))
        Assert.Equal("C:\data", Strings.JustPath("C:\data\report.txt"))
        Dim source As String = "a; b;c"
        ' GetToken returns the text before the first separator and removes it, with the separator,
        ' from the ByRef source, leaving the leading space.
        Assert.Equal("a", Strings.GetToken(source, ";"))
        Assert.Equal(" b;c", source)
        Assert.Equal("two", Strings.GetValueItem("x=1; y=two;", "y"))
        ' An absent key gives back the default in its own type.
        Assert.Equal(5, Strings.GetValueItem("x=1; y=two;", "z", 5))
        Assert.Equal("3", Strings.GetValueItem(Strings.SetValueItem("x=1; y=two;", "x", "3"), "x"))
        ' Tags are removed and the text between them is kept.
        Assert.Equal("Hi there", Strings.StripHTML("<b>Hi</b> there", 0))
        Assert.True(Strings.ContainsHTML("a <br> b"))
    End Sub

    <Fact>
    Public Sub ValueItemsMatchWholeKeys()
        ' A longer key ending in the requested name is not taken for it.
        Assert.Equal("2", Strings.GetValueItem("xy=1; y=2;", "y"))
        ' Only the exact key y is replaced; xy keeps its value.
        Assert.Equal("xy=1; y=3;", Strings.SetValueItem("xy=1; y=2;", "y", "3"))
        ' An absent key gives the supplied boolean default.
        Assert.True(Strings.GetValueItem("x=1;", "z", True))
    End Sub

    <Fact>
    Public Sub TextAndFileHelpers()
        ' An empty new extension removes the dot as well.
        Assert.Equal("a", Strings.ChangeExt("a.txt", ""))
        ' With True, each CRLF gets "<br />" in front of it and the CRLF is kept.
        Assert.Equal("a<br />" & vbCrLf & "b", Strings.PlainTextToolTipBreaks("a" & vbCrLf & "b", True))
        ' Backslashes and every quote, even one already preceded by a backslash, are escaped.
        Assert.Equal("\\\""c\""", Strings.ToSafeJavaScriptLiteral("\""c"""))
        Dim fn As String = System.IO.Path.Combine(TempFolder(), "out.txt")
        System.IO.File.WriteAllText(fn, "old text")
        ' False overwrites the file instead of appending.
        Strings.StrToFile("new", fn, False)
        Assert.Equal("new", System.IO.File.ReadAllText(fn))
    End Sub

    <Fact>
    Public Sub DateRangePredicates()
        ' The command has no WHERE yet; the first predicate adds one and sets the ByRef isFirst to
        ' False.
        Dim cmd As New SqlCommand("SELECT * FROM Jobs")
        Dim isFirst As Boolean = True
        Dim day As New DateTime(2024, 3, 5)
        ' An empty range adds nothing, returns False and leaves isFirst True.
        Assert.False(DataAccessLayerBase.AddPredicateToCommandText(cmd, isFirst, "j", "RunDate", New DateRange()))
        Assert.True(DataAccessLayerBase.AddPredicateToCommandText(cmd, isFirst, "j", "RunDate", New DateRange(day, day.AddDays(2))))
        Assert.Contains("WHERE", cmd.CommandText)
        Assert.Contains("BETWEEN", cmd.CommandText)
        ' The parameter is named @dt_ plus the column, and its upper bound moves to 23:59:59.997
        ' on the end day, so for 5 to 7 March all of 7 March falls inside BETWEEN.
        Assert.Equal(New DateTime(2024, 3, 7, 23, 59, 59, 997), cmd.Parameters("@dt_RunDate").Value)
        ' A one-day range uses DATEDIFF(d, ...) and, since isFirst is now False, joins with AND.
        Assert.True(DataAccessLayerBase.AddPredicateToCommandText(cmd, isFirst, "j", "DoneDate", New DateRange(day, day)))
        Assert.Contains("AND  DATEDIFF(d,", cmd.CommandText)
    End Sub

    <Fact>
    Public Sub LikeFilterLiteralCutsAtAnInnerWildcard()
        ' The literal is cut at an inner "*" and quoted, so "ab*cd" becomes 'ab'.
        Assert.Equal("'ab'", DataAccessLayerBase.LikeFilterLiteral("ab*cd"))
        Assert.Equal("'a'", DataAccessLayerBase.LikeFilterLiteral("a*cd"))
        Dim t As New DataTable
        t.Columns.Add("Name", GetType(String))
        t.Rows.Add("a")
        ' The cut literal works in a DataTable LIKE filter, matching the row "a".
        Assert.Single(t.Select("Name LIKE " & DataAccessLayerBase.LikeFilterLiteral("a*cd")))
    End Sub

    <Fact>
    Public Sub CopyMatchingColumnsLeavesTheSourceRowAlone()
        Dim source As New DataTable
        source.Columns.Add("Name", GetType(String))
        ' The trailing spaces show that the copy does not trim the value.
        Dim sourceRow As DataRow = source.Rows.Add("Smith  ")
        source.AcceptChanges()
        Dim target As New DataTable
        target.Columns.Add("Name", GetType(String))
        Dim targetRow As DataRow = target.Rows.Add("Jones")
        DataAccessLayerBase.CopyMatchingColumns(sourceRow, targetRow)
        Assert.Equal("Smith  ", sourceRow("Name"))
        ' Source row state stays Unchanged after AcceptChanges, so the copy writes nothing back to
        ' the source.
        Assert.Equal(DataRowState.Unchanged, sourceRow.RowState)
        Assert.Equal("Smith  ", targetRow("Name"))
    End Sub
End Class
