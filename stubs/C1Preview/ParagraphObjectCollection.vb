' Stands in for C1.C1Preview.ParagraphObjectCollection, the content of a RenderParagraph: text runs
' (their fonts and colours only style them, so the text is what is kept).
Namespace C1.C1Preview
    Public Class ParagraphObjectCollection
        Friend ReadOnly Text As New System.Text.StringBuilder

        Public Sub AddText(ByVal text As String)
            Me.Text.Append(text)
        End Sub

        Public Sub AddText(ByVal text As String, ByVal font As Font)
            Me.Text.Append(text)
        End Sub

        Public Sub AddText(ByVal text As String, ByVal font As Font, ByVal textColor As Color)
            Me.Text.Append(text)
        End Sub
    End Class
End Namespace
