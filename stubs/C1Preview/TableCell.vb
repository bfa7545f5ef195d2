' Stands in for C1.C1Preview.TableCell, one cell of a RenderTable.
Namespace C1.C1Preview
    Public Class TableCell
        Public Property Text As String = ""
        Public Property Image As Image
        Public Property SpanCols As Integer = 1
        Public Property SpanRows As Integer = 1
        Public ReadOnly Property Style As New Style
        Public ReadOnly Property CellStyle As New Style
    End Class
End Namespace
