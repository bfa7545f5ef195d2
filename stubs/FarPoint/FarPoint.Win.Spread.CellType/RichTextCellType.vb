' Stands in for FarPoint.Win.Spread.CellType.RichTextCellType (FarPoint Spread): a text cell type with line and wrap settings.
Namespace FarPoint.Win.Spread.CellType
    Public Class RichTextCellType
        Public Property Multiline As Boolean
        Public Property WordWrap As Boolean
    End Class
End Namespace
