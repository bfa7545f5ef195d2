' Stand-in for DevExpress.XtraEditors.TileItemElement: a text/image line of a tile.
Namespace DevExpress.XtraEditors
    Public Class TileItemElement
        Public Property Text As String = ""
        Public Property Image As System.Drawing.Image
        Public Property ImageIndex As Integer = -1
        Public Property TextAlignment As TileItemContentAlignment
        Public Property ImageAlignment As TileItemContentAlignment
        Public Property TextLocation As System.Drawing.Point
        Public ReadOnly Property Appearance As New TileItemAppearances()
    End Class
End Namespace
