' Stands in for FarPoint.Win.RoundedLineBorder (FarPoint Spread): a line border with rounded corners.
Namespace FarPoint.Win
    Public Class RoundedLineBorder
        Inherits LineBorder
        Public Sub New(color As Color, thickness As Integer, left As Boolean, top As Boolean, right As Boolean, bottom As Boolean)
            MyBase.New(color, thickness, left, top, right, bottom)
        End Sub
    End Class
End Namespace
