' Stands in for FarPoint.Win.DoubleLineBorder (FarPoint Spread): a double line border.
Namespace FarPoint.Win
    Public Class DoubleLineBorder
        Inherits LineBorder
        Public Sub New(color As Color, left As Boolean, top As Boolean, right As Boolean, bottom As Boolean)
            MyBase.New(color, 3, left, top, right, bottom)
        End Sub
    End Class
End Namespace
