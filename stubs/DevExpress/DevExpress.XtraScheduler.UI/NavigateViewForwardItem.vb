' Stand-in for DevExpress.XtraScheduler.UI.NavigateViewForwardItem: a scheduler command shown as a plain bar button.
Namespace DevExpress.XtraScheduler.UI
    Public Class NavigateViewForwardItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
