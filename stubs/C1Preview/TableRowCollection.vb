' Stands in for C1.C1Preview.TableRowCollection, the rows of a RenderTable.
Namespace C1.C1Preview
    Public Class TableRowCollection
        Private ReadOnly owner As TableCellCollection

        Friend Sub New(ByVal cells As TableCellCollection)
            owner = cells
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return If(owner.Cells.Count = 0, 0, owner.Cells.Keys.Max(Function(k) k.Y) + 1)
            End Get
        End Property

        ''' <summary>Inserts count empty rows at index, moving the cells below down.</summary>
        Public Sub Insert(ByVal index As Integer, ByVal count As Integer)
            Dim moved = owner.Cells.Where(Function(kv) kv.Key.Y >= index).ToList()
            For Each kv In moved
                owner.Cells.Remove(kv.Key)
            Next
            For Each kv In moved
                owner.Cells(New Point(kv.Key.X, kv.Key.Y + count)) = kv.Value
            Next
        End Sub
    End Class
End Namespace
