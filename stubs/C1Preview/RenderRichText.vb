' Stands in for C1.C1Preview.RenderRichText, a block of rich text; its plain text is what it shows.
Namespace C1.C1Preview
    Public Class RenderRichText
        Inherits RenderObject

        Public Property Rtf As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal rtf As String)
            Me.Rtf = rtf
        End Sub

        ''' <summary>The plain text of the rich text (text that is not RTF stays as it is).</summary>
        Friend Overrides Sub AddLines(ByVal lines As List(Of String))
            Dim text As String = If(Rtf, "")
            If text.StartsWith("{\rtf") Then
                Using box As New System.Windows.Forms.RichTextBox With {.Rtf = text}
                    text = box.Text
                End Using
            End If
            lines.AddRange(Split(Replace(text, vbCrLf, vbLf), vbLf))
            MyBase.AddLines(lines)
        End Sub
    End Class
End Namespace
