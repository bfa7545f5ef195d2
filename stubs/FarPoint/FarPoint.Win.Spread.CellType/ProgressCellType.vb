' Stands in for FarPoint.Win.Spread.CellType.ProgressCellType (FarPoint Spread): the cell's number drawn as a filled bar.
Namespace FarPoint.Win.Spread.CellType
    Public Class ProgressCellType
        Public Property FillColor As Color
        Public Property FillColor2 As Color
        Public Property GradientMode As Drawing2D.LinearGradientMode
        Public Property Style As FarPoint.Win.ProgressStyle
    End Class
End Namespace
