' Stands in for C1.C1Preview.RenderImage, a picture on the document (kept, not drawn as text).
Namespace C1.C1Preview
    Public Class RenderImage
        Inherits RenderObject

        Public Property Image As Image

        Public Sub New()
        End Sub

        Public Sub New(ByVal image As Image)
            Me.Image = image
        End Sub

        Public Sub New(ByVal image As Image, ByVal imageAlign As ImageAlign)
            Me.Image = image
        End Sub
    End Class
End Namespace
