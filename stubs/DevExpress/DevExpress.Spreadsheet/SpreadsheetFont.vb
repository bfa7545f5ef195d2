' Stands in for the font of a DevExpress.Spreadsheet cell (Cell.Font).
Namespace DevExpress.Spreadsheet

    ''' <summary>
    ''' Holds no font Name, unlike the DevExpress font, which has one.
    ''' </summary>
    Public Class SpreadsheetFont
        Public Property Bold As Boolean
        Public Property Italic As Boolean
        Public Property FontStyle As SpreadsheetFontStyle
            Get
                Return If(Bold, SpreadsheetFontStyle.Bold, SpreadsheetFontStyle.Regular) Or If(Italic, SpreadsheetFontStyle.Italic, SpreadsheetFontStyle.Regular)
            End Get
            Set(value As SpreadsheetFontStyle)
                Bold = (value And SpreadsheetFontStyle.Bold) <> 0
                Italic = (value And SpreadsheetFontStyle.Italic) <> 0
            End Set
        End Property
        Public Property Size As Double = 11
        Public Property Color As Color = Color.Black
        Public Property UnderlineType As UnderlineType = UnderlineType.None
    End Class

End Namespace
