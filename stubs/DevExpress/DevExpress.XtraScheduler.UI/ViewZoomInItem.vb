' Stand-in for DevExpress.XtraScheduler.UI.ViewZoomInItem: a scheduler command shown as a plain bar button.
Namespace DevExpress.XtraScheduler.UI
    Public Class ViewZoomInItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
