' Stands in for FarPoint.Win.LineBorder (FarPoint Spread): a cell border kept with the cell and drawn as a plain line.
Namespace FarPoint.Win
    Public Class LineBorder
        Public Property Color As Color
        Public Property Thickness As Integer
        Public Property Left As Boolean
        Public Property Top As Boolean
        Public Property Right As Boolean
        Public Property Bottom As Boolean

        Public Sub New(color As Color)
            Me.New(color, 1, True, True, True, True)
        End Sub
        Public Sub New(color As Color, thickness As Integer, left As Boolean, top As Boolean, right As Boolean, bottom As Boolean)
            Me.Color = color : Me.Thickness = thickness
            Me.Left = left : Me.Top = top : Me.Right = right : Me.Bottom = bottom
        End Sub
    End Class
End Namespace
