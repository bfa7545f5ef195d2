' Stand-in for DevExpress.Snap.Extensions.UI.FilterPopupButtonItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.Snap.Extensions.UI
    Public Class FilterPopupButtonItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
