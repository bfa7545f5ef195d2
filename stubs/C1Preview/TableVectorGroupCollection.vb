' Stands in for C1.C1Preview.TableVectorGroupCollection, the row groups of a RenderTable.
Namespace C1.C1Preview
    Public Class TableVectorGroupCollection
        Private ReadOnly groups As New Dictionary(Of Point, TableVectorGroup)

        Default Public ReadOnly Property Item(ByVal index As Integer, ByVal count As Integer) As TableVectorGroup
            Get
                Dim key As New Point(index, count)
                If Not groups.ContainsKey(key) Then groups(key) = New TableVectorGroup
                Return groups(key)
            End Get
        End Property
    End Class
End Namespace
