Imports System.IO
Imports System.Xml
Imports Bradenex.Configuration.Example

''' <summary>SpreadsheetML workbook builder, through the library's example.</summary>
Public Class WorkbookTests
    Private Const SS As String = "urn:schemas-microsoft-com:office:spreadsheet"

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
        Assert.Equal(3, book.GetSheetColumnForRange("Orders_Orders_Price"))

        Dim doc As XmlDocument = Parse(book.RenderToArray())
        Dim ns As New XmlNamespaceManager(doc.NameTable)
        ns.AddNamespace("ss", SS)
        Dim rows As XmlNodeList = doc.SelectNodes("//ss:Worksheet[@ss:Name='Orders']/ss:Table/ss:Row", ns)
        Assert.Equal(2, rows.Count)
        Assert.Equal("sBoldCenteredHeader", DirectCast(rows(0), XmlElement).GetAttribute("StyleID", SS))
        Assert.Equal("Paper", rows(1).SelectSingleNode("ss:Cell[@ss:Index='2']/ss:Data", ns).InnerText)
        Assert.Equal("Number", DirectCast(rows(1).SelectSingleNode("ss:Cell[@ss:Index='3']/ss:Data", ns), XmlElement).GetAttribute("Type", SS))
    End Sub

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
        Assert.Equal(8, doc.SelectNodes("//ss:Styles/ss:Style", ns).Count)
        Assert.NotNull(doc.SelectSingleNode("//ss:Style[@ss:ID='sSummaryFooter']/ss:Borders", ns))
    End Sub

    <Fact>
    Public Sub WorkbookWithoutStylesIsRefused()
        Assert.Throws(Of ApplicationException)(Function() New BareWorkbook("<Workbook xmlns='" & SS & "'/>"))
    End Sub
End Class
