' Stands in for FarPoint.Win.Spread.CellType.NumberCellType (FarPoint Spread): a numeric cell type.
Namespace FarPoint.Win.Spread.CellType
    Public Class NumberCellType
        Public Property DecimalPlaces As Integer = 2
    End Class
End Namespace
