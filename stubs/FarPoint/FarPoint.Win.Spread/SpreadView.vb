' Stands in for FarPoint.Win.Spread.SpreadView (FarPoint Spread): the view of a workbook, as GetRootWorkbook returns it.
Namespace FarPoint.Win.Spread
    Public Class SpreadView
        Public ReadOnly Property Owner As FpSpread

        Public Sub New(owner As FpSpread)
            Me.Owner = owner
        End Sub

        Public Property AllowCellOverflow As Boolean
            Get
                Return Owner.AllowCellOverflow
            End Get
            Set(value As Boolean)
                Owner.AllowCellOverflow = value
            End Set
        End Property

        Public Sub SetMaximumCellOverflowWidth(width As Integer)
            Owner.MaximumCellOverflowWidth = width
        End Sub
    End Class
End Namespace
