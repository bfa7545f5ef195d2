' Stands in for FarPoint.Win.Spread.Cells (FarPoint Spread): the indexer giving a cell or a range of cells.
Namespace FarPoint.Win.Spread
    Public Class Cells
        Private ReadOnly mSheet As SheetView
        Private ReadOnly mHeader As Boolean

        Public Sub New(sheet As SheetView, header As Boolean)
            mSheet = sheet : mHeader = header
        End Sub

        Default Public ReadOnly Property Item(row As Integer, column As Integer) As Cell
            Get
                Return New Cell(mSheet, mHeader, row, column, row, column)
            End Get
        End Property

        Default Public ReadOnly Property Item(row As Integer, column As Integer, row2 As Integer, column2 As Integer) As Cell
            Get
                Return New Cell(mSheet, mHeader, row, column, row2, column2)
            End Get
        End Property
    End Class
End Namespace
