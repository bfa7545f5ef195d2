' Stand-in for DevExpress.Snap.Extensions.UI.CommandBarSubItem: a ribbon command; a plain BarSubItem.
Namespace DevExpress.Snap.Extensions.UI
    Public Class CommandBarSubItem
        Inherits DevExpress.XtraBars.BarSubItem
        Public Property SnapCommand As SnapCommand
    End Class
End Namespace
