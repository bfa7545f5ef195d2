' Stands in for C1.C1Preview.RenderText, a block of plain text.
Namespace C1.C1Preview
    Public Class RenderText
        Inherits RenderObject

        Public Property Text As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal text As String)
            Me.Text = text
        End Sub

        Friend Overrides Sub AddLines(ByVal lines As List(Of String))
            lines.AddRange(Split(Replace(If(Text, ""), vbCrLf, vbLf), vbLf))
            MyBase.AddLines(lines)
        End Sub
    End Class
End Namespace
