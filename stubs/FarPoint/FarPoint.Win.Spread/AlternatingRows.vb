' Stands in for FarPoint.Win.Spread.AlternatingRows (SheetView.AlternatingRows): the repeating row colours of a sheet.
Namespace FarPoint.Win.Spread
    ''' <summary>
    ''' Only kept here, while FarPoint Spread paints the sheet's rows with these colours in turn.
    ''' </summary>
    Public Class AlternatingRows
        Private ReadOnly mRows As New List(Of AlternatingRow)
        Public Property Count As Integer
            Get
                Return mRows.Count
            End Get
            Set(value As Integer)
                While mRows.Count < value
                    mRows.Add(New AlternatingRow)
                End While
                If mRows.Count > value Then mRows.RemoveRange(value, mRows.Count - value)
            End Set
        End Property
        Default Public ReadOnly Property Item(index As Integer) As AlternatingRow
            Get
                Return mRows(index)
            End Get
        End Property
    End Class
End Namespace
