' Stands in for C1.C1Preview.RenderParagraph, a paragraph made of text runs.
Namespace C1.C1Preview
    Public Class RenderParagraph
        Inherits RenderObject

        Public ReadOnly Property Content As New ParagraphObjectCollection

        Friend Overrides Sub AddLines(ByVal lines As List(Of String))
            lines.AddRange(Split(Replace(Content.Text.ToString, vbCrLf, vbLf), vbLf))
            MyBase.AddLines(lines)
        End Sub
    End Class
End Namespace
