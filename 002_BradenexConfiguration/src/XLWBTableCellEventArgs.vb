' Carries the XML element and source DataColumn of a generated table cell, with public fields that
' handlers can read or change.
Imports System.Xml

''' <summary>Arguments fired when an XLWB Table Cell is generated.</summary>
Public Class XLWBTableCellEventArgs : Inherits EventArgs
    Public CellNode As XmlElement
    Public DataColumn As DataColumn
    Public CellFormula As String
    Public DataColumnName As String
    Public SheetColumnID As Integer
    Public SheetRowID As Integer
    Public Cancel As Boolean
    Public GenerateDVColumn As Boolean

    Public Sub New(ByVal theCell As XmlElement, ByVal theCol As DataColumn)
        CellNode = theCell
        DataColumn = theCol
        CellFormula = String.Empty
        ' theCol must not be Nothing, since its ColumnName is read here.
        DataColumnName = theCol.ColumnName
        ' Sheet positions start at -1, and the formula starts empty.
        SheetColumnID = -1
        SheetRowID = -1
        GenerateDVColumn = False
        Cancel = False
    End Sub
End Class
