' Stands in for FarPoint.Win.Spread.Row (Cell.Row): the row of a cell, with its height.
Namespace FarPoint.Win.Spread
    Public Class Row
        Private ReadOnly mSheet As SheetView
        Private ReadOnly mIndex As Integer
        Friend Sub New(sheet As SheetView, index As Integer)
            mSheet = sheet : mIndex = index
        End Sub
        Public Property Height As Single
            Get
                Return mSheet.GetRowHeight(mIndex)
            End Get
            Set(value As Single)
                mSheet.SetRowHeight(mIndex, CInt(value))
            End Set
        End Property
    End Class
End Namespace
