' Stands in for FarPoint.Win.BevelBorder (FarPoint Spread): a bevelled border, drawn as a line of its highlight colour.
Namespace FarPoint.Win
    Public Class BevelBorder
        Inherits LineBorder
        Public Sub New(type As Integer, highlight As Color, shadow As Color, thickness As Integer, left As Boolean, top As Boolean, right As Boolean, bottom As Boolean)
            MyBase.New(highlight, thickness, left, top, right, bottom)
        End Sub
    End Class
End Namespace
