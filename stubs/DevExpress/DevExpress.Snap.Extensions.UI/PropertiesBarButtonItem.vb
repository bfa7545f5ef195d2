' Stand-in for DevExpress.Snap.Extensions.UI.PropertiesBarButtonItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.Snap.Extensions.UI
    Public Class PropertiesBarButtonItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
