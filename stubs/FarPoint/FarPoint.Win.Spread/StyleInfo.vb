' Stands in for FarPoint.Win.Spread.StyleInfo (FarPoint Spread): the look of a cell (colours, font, alignment).
Namespace FarPoint.Win.Spread
    Public Class StyleInfo
        Public Property BackColor As Color = Color.Empty
        Public Property ForeColor As Color = Color.Empty
        Public Property Font As Font
        Public Property HorizontalAlignment As CellHorizontalAlignment
        Public Property VerticalAlignment As CellVerticalAlignment
    End Class
End Namespace
