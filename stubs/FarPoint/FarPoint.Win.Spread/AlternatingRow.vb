' Stands in for FarPoint.Win.Spread.AlternatingRow: the colours of one of a sheet's repeating rows.
Namespace FarPoint.Win.Spread
    Public Class AlternatingRow
        Public Property BackColor As Color = Color.Empty
        Public Property ForeColor As Color = Color.Empty
    End Class
End Namespace
