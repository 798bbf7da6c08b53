''' <summary>
''' Defines nine workbook cell styles with fixed values 0 to 8, plus three cell value types.
''' </summary>
Public Enum XLWBStyles
    [Default] = 0
    BoldCenteredHeader = 1
    Currency = 2
    [Date] = 3
    Percent = 4
    GeneralNumeric = 5
    NumericText = 6
    GrayMatter = 7
    SummaryFooter = 8
End Enum

Public Enum XLWBCellTypes
    [DateTime]
    Number
    [String]
End Enum
