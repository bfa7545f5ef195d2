' Stands in for C1.Win.C1Preview.C1PrintPreviewControl: shows the text of its Document, read-only.
Namespace C1.Win.C1Preview
    Public Class C1PrintPreviewControl
        Inherits System.Windows.Forms.TextBox

        Private doc As C1.C1Preview.C1PrintDocument

        Public Sub New()
            Multiline = True
            [ReadOnly] = True
            ScrollBars = System.Windows.Forms.ScrollBars.Both
            WordWrap = False
            Font = New Font(FontFamily.GenericMonospace, 9)
        End Sub

        Public Property Document As Object
            Get
                Return doc
            End Get
            Set(value As Object)
                doc = TryCast(value, C1.C1Preview.C1PrintDocument)
                ' Shows the body text only, unlike C1, which previews whole pages with their
                ' headers and footers.
                Text = If(doc Is Nothing, "", doc.BodyText())
            End Set
        End Property
    End Class
End Namespace
