' Stands in for the font of a DevExpress.Spreadsheet cell (Cell.Font).
Namespace DevExpress.Spreadsheet

    Public Class SpreadsheetFont
        Public Property Bold As Boolean
        Public Property Size As Double = 11
        Public Property Color As Color = Color.Black
        Public Property UnderlineType As UnderlineType = UnderlineType.None
    End Class

End Namespace
