' Stand-in for DevExpress.XtraBars.BarOptions: layout options of a bar (kept only).
Namespace DevExpress.XtraBars
    Public Class BarOptions
        Public Property MultiLine As Boolean
        Public Property UseWholeRow As Boolean
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DrawDragBorder As Boolean = True
        Public Property DrawSizeGrip As Boolean
        Public Property AllowRename As Boolean
        Public Property DisableClose As Boolean
        Public Property DisableCustomization As Boolean
        Public Property RotateWhenVertical As Boolean = True
        Public Property AllowCollapse As Boolean
        Public Property DrawBorder As Boolean = True
        Public Property Hidden As Boolean
    End Class
End Namespace
