' Stand-in for DevExpress.Snap.Extensions.UI.ToggleFieldHighlightingItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.Snap.Extensions.UI
    Public Class ToggleFieldHighlightingItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
