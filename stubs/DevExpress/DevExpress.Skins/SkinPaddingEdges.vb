' Stand-in for DevExpress.Skins.SkinPaddingEdges: padding of a skin element; plain values.
Namespace DevExpress.Skins
    Public Class SkinPaddingEdges
        Inherits Object
        Public Property All As Integer
        Public Property Left As Integer
        Public Property Top As Integer
        Public Property Right As Integer
        Public Property Bottom As Integer
    End Class
End Namespace
