' Stands in for FarPoint.Win.Inset (FarPoint Spread): the padding of a cell.
Namespace FarPoint.Win
    Public Class Inset
        Public Property All As Integer
    End Class
End Namespace
