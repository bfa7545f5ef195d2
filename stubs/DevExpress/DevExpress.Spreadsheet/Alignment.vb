' Stands in for the alignment of a DevExpress.Spreadsheet cell (Cell.Alignment).
Namespace DevExpress.Spreadsheet

    Public Class Alignment
        Public Property Horizontal As SpreadsheetHorizontalAlignment = SpreadsheetHorizontalAlignment.General
        Public Property Vertical As SpreadsheetVerticalAlignment = SpreadsheetVerticalAlignment.Bottom
        Public Property WrapText As Boolean
    End Class

End Namespace
