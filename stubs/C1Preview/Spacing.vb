' Stands in for C1.C1Preview.Spacing, the spacing of a style.
Namespace C1.C1Preview
    Public Class Spacing
        Public Property Top As Unit
        Public Property Bottom As Unit
        Public Property Left As Unit
        Public Property Right As Unit
    End Class
End Namespace
