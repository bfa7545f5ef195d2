' Stands in for C1.C1Preview.RenderRichText, a block of rich text.
Namespace C1.C1Preview
    Public Class RenderRichText
        Inherits RenderObject

        Public Property Rtf As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal rtf As String)
            Me.Rtf = rtf
        End Sub
    End Class
End Namespace
