' Stands in for FarPoint.Win.Spread.GridLine (FarPoint Spread): whether grid lines are drawn.
Namespace FarPoint.Win.Spread
    Public Class GridLine
        Public Property Type As GridLineType

        Public Sub New(type As GridLineType)
            Me.Type = type
        End Sub
    End Class
End Namespace
