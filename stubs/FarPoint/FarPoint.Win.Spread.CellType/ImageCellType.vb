' Stands in for FarPoint.Win.Spread.CellType.ImageCellType (FarPoint Spread): the cell's Value drawn as an image.
Namespace FarPoint.Win.Spread.CellType
    Public Class ImageCellType
        Public Property Style As FarPoint.Win.RenderStyle
        Public Property TransparencyColor As Color
        Public Property TransparencyTolerance As Integer
    End Class
End Namespace
