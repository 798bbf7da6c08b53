Imports System.IO
Imports System.Xml
Imports Bradenex.Configuration.Example

''' <summary>SpreadsheetML workbook builder, through the library's example.</summary>
Public Class WorkbookTests
    ''' <summary>
    ''' Elements and attributes in the rendered workbook are qualified with this namespace. The
    ''' XPath prefix ss and the GetAttribute calls both need it.
    ''' </summary>
    Private Const SS As String = "urn:schemas-microsoft-com:office:spreadsheet"

    ''' <summary>
    ''' Loads the rendered bytes into a DOM so the tests can query them with XPath.
    ''' </summary>
    Private Shared Function Parse(ByVal bytes() As Byte) As XmlDocument
        Dim doc As New XmlDocument
        doc.Load(New MemoryStream(bytes))
        Return doc
    End Function

    <Fact>
    Public Sub RendersATableIntoAWorkbook()
        Dim t As New DataTable("Orders")
        t.Columns.Add("Item", GetType(String))
        t.Columns.Add("Price", GetType(Decimal))
        t.Rows.Add("Paper", 4.5D)
        Dim book As New TableWorkbook(t)
        ' The named range for Price resolves to sheet column 3, matching the Cell Index 3 checked
        ' below. Item sits in column 2.
        Assert.Equal(3, book.GetSheetColumnForRange("Orders_Orders_Price"))

        Dim doc As XmlDocument = Parse(book.RenderToArray())
        Dim ns As New XmlNamespaceManager(doc.NameTable)
        ns.AddNamespace("ss", SS)
        Dim rows As XmlNodeList = doc.SelectNodes("//ss:Worksheet[@ss:Name='Orders']/ss:Table/ss:Row", ns)
        ' The sheet holds two rows: the header row with style sBoldCenteredHeader and one data
        ' row. In the data row the Decimal price is typed Number.
        Assert.Equal(2, rows.Count)
        Assert.Equal("sBoldCenteredHeader", DirectCast(rows(0), XmlElement).GetAttribute("StyleID", SS))
        Assert.Equal("Paper", rows(1).SelectSingleNode("ss:Cell[@ss:Index='2']/ss:Data", ns).InnerText)
        Assert.Equal("Number", DirectCast(rows(1).SelectSingleNode("ss:Cell[@ss:Index='3']/ss:Data", ns), XmlElement).GetAttribute("Type", SS))
    End Sub

    <Fact>
    Public Sub HidingASheetTwiceKeepsOneMarkerAndUnhidingRemovesIt()
        Dim t As New DataTable("T")
        t.Columns.Add("Item")
        Dim book As New TableWorkbook(t)
        Dim sheet As XmlElement = book.GetWorksheet("T")
        ' Setting hidden twice must not add a second Visible element in the excel namespace.
        ' Setting it False afterwards clears the flag.
        book.SheetHidden(sheet) = True
        book.SheetHidden(sheet) = True
        Assert.True(book.SheetHidden(sheet))
        Assert.Equal(1, sheet.GetElementsByTagName("Visible", "urn:schemas-microsoft-com:office:excel").Count)
        book.SheetHidden(sheet) = False
        Assert.False(book.SheetHidden(sheet))
    End Sub

    <Fact>
    Public Sub DecimalsUseAPointUnderACommaCultureAndSpacedPrefixesResolve()
        Dim saved As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Try
            ' de-DE formats decimals with a comma, so this checks that rendered numbers still use
            ' a point.
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
            Dim t As New DataTable("Open Orders")
            t.Columns.Add("Item", GetType(String))
            t.Columns.Add("Price", GetType(Decimal))
            t.Rows.Add("Paper", 4.5D)
            Dim book As New TableWorkbook(t)
            ' Setting a cell directly adds a second Number value, so both a table value and a
            ' SetCell value are checked under the comma culture.
            book.SetCell(book.GetWorksheet("Open Orders"), 3, 3, 1.25D)
            ' Column ranges placed under a prefix with a space are found again.
            Assert.Equal("=Open Orders!RC3", book.DataColumnAbsoluteSheetFormula(t, "Open Orders", "Price"))
            Dim doc As XmlDocument = Parse(book.RenderToArray())
            Dim ns As New XmlNamespaceManager(doc.NameTable)
            ns.AddNamespace("ss", SS)
            Dim values = doc.SelectNodes("//ss:Data[@ss:Type='Number']", ns).Cast(Of XmlNode)().Select(Function(n) n.InnerText)
            ' The Number values appear in document order: the table's 4.5 in row 2, then the 1.25
            ' set at row 3.
            Assert.Equal({"4.5", "1.25"}, values.ToArray())
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = saved
        End Try
    End Sub

    ''' <summary>
    ''' Loads hand-written XML into docXML and then calls SetupNewDoc, so the base class's setup can
    ''' be tried on a minimal workbook.
    ''' </summary>
    Private Class BareWorkbook
        Inherits RenderXLWBBase
        Public Sub New(ByVal xml As String)
            docXML.LoadXml(xml)
            SetupNewDoc()
        End Sub
    End Class

    <Fact>
    Public Sub MissingStylesComeFromTheTemplate()
        Dim book As New BareWorkbook("<Workbook xmlns='" & SS & "' xmlns:ss='" & SS & "'><Styles><Style ss:ID='sDate'/></Styles></Workbook>")
        Dim doc As XmlDocument = Parse(book.RenderToArray())
        Dim ns As New XmlNamespaceManager(doc.NameTable)
        ns.AddNamespace("ss", SS)
        ' The given XML defines only sDate, yet the rendered workbook has eight styles, and
        ' sSummaryFooter carries a Borders element.
        Assert.Equal(8, doc.SelectNodes("//ss:Styles/ss:Style", ns).Count)
        Assert.NotNull(doc.SelectSingleNode("//ss:Style[@ss:ID='sSummaryFooter']/ss:Borders", ns))
    End Sub

    <Fact>
    Public Sub WorkbookWithoutStylesIsRefused()
        ' A workbook with no Styles element makes setup throw ApplicationException from the
        ' constructor.
        Assert.Throws(Of ApplicationException)(Function() New BareWorkbook("<Workbook xmlns='" & SS & "'/>"))
    End Sub
End Class
