' Stands in for C1.C1Preview.RenderObject, the base of everything placed on a C1 print document.
' Keeps its children and gives its content as plain text lines.
Namespace C1.C1Preview
    Public Class RenderObject
        Public ReadOnly Property Style As New Style
        Public ReadOnly Property Children As New RenderObjectCollection
        Public Property BreakAfter As BreakEnum = BreakEnum.None

        Friend Overridable Sub AddLines(ByVal lines As List(Of String))
            For Each child As RenderObject In Children
                child.AddLines(lines)
            Next
        End Sub
    End Class
End Namespace
