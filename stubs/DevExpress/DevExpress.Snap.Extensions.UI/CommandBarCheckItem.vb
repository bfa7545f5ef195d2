' Stand-in for DevExpress.Snap.Extensions.UI.CommandBarCheckItem: a ribbon command; a plain BarCheckItem.
Namespace DevExpress.Snap.Extensions.UI
    Public Class CommandBarCheckItem
        Inherits DevExpress.XtraBars.BarCheckItem
        Public Property SnapCommand As SnapCommand
    End Class
End Namespace
