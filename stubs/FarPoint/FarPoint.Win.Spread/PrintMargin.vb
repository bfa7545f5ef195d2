' Stands in for FarPoint.Win.Spread.PrintMargin (FarPoint Spread): page margins of a PrintInfo.
Namespace FarPoint.Win.Spread
    Public Class PrintMargin
        Public Property Top As Integer
        Public Property Bottom As Integer
        Public Property Left As Integer
        Public Property Right As Integer
    End Class
End Namespace
