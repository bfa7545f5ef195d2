' Stands in for C1.C1Preview.TableCellCollection: the cells of a RenderTable by row and column,
' created on first use as in the library.
Namespace C1.C1Preview
    Public Class TableCellCollection
        Friend ReadOnly Cells As New Dictionary(Of Point, TableCell)

        Default Public ReadOnly Property Item(ByVal row As Integer, ByVal col As Integer) As TableCell
            Get
                Dim key As New Point(col, row)
                If Not Cells.ContainsKey(key) Then Cells(key) = New TableCell
                Return Cells(key)
            End Get
        End Property
    End Class
End Namespace
