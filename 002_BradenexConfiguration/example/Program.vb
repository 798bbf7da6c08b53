' Example for Bradenex.Configuration: renders a DataTable into a SpreadsheetML workbook through a
' RenderXLWBBase subclass. Run: mono XLWBExample.exe [out.xml]
Imports Bradenex.Configuration

''' <summary>A workbook of one sheet holding one table, started from the library's ExcelWB.xml template.</summary>
Public Class TableWorkbook
    Inherits RenderXLWBBase

    Public Sub New(ByVal table As DataTable)
        LoadDefaultDoc(docXML)
        SetupNewDoc()
        Dim sheet As Xml.XmlElement = GetWorksheet("Sheet1")
        SetWorksheetName(sheet, table.TableName)
        TableIntoSheet(table, sheet, table.TableName, "", "Item")
    End Sub
End Class

Public Module Program
    Public Sub Main(ByVal args() As String)
        Dim orders As New DataTable("Orders")
        orders.Columns.Add("Item", GetType(String))
        orders.Columns.Add("Qty", GetType(Integer))
        orders.Columns.Add("Price", GetType(Decimal))
        orders.Columns.Add("Due", GetType(Date))
        orders.Rows.Add("Paper", 10, 4.5D, #1/15/2025#)
        orders.Rows.Add("Ink", 2, 31.99D, #2/1/2025#)

        Dim outFile As String = If(args.Length > 0, args(0), "Orders.xml")
        Using fs As New IO.FileStream(outFile, IO.FileMode.Create)
            Call New TableWorkbook(orders).Render(fs)
        End Using
        Console.WriteLine("Wrote " & IO.Path.GetFullPath(outFile))
    End Sub
End Module
