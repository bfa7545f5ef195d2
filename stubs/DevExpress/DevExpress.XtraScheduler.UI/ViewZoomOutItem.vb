' Stand-in for DevExpress.XtraScheduler.UI.ViewZoomOutItem: a scheduler command shown as a plain bar button.
Namespace DevExpress.XtraScheduler.UI
    Public Class ViewZoomOutItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
