' Stands in for C1.C1Preview.RenderArea, a container of render objects.
Namespace C1.C1Preview
    Public Class RenderArea
        Inherits RenderObject
    End Class
End Namespace
