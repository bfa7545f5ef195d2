' Stand-in for DevExpress.Snap.Extensions.UI.CommandBarItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.Snap.Extensions.UI
    Public Class CommandBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
        Public Property SnapCommand As SnapCommand
    End Class
End Namespace
