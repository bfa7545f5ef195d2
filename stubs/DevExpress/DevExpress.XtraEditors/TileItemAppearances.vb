' Stand-in for DevExpress.XtraEditors.TileItemAppearances: the normal/hovered/selected appearances of a tile.
Namespace DevExpress.XtraEditors
    Public Class TileItemAppearances
        Public ReadOnly Property Normal As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property Hovered As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property Selected As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property Pressed As New DevExpress.Utils.AppearanceObject()
    End Class
End Namespace
