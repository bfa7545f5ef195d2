' Stands in for C1.C1Preview.RenderObjectCollection, the children of a render object.
Namespace C1.C1Preview
    Public Class RenderObjectCollection
        Inherits System.Collections.ObjectModel.Collection(Of RenderObject)
    End Class
End Namespace
