' Stand-in for DevExpress.XtraScheduler.UI.NavigateViewBackwardItem: a scheduler command shown as a plain bar button.
Namespace DevExpress.XtraScheduler.UI
    Public Class NavigateViewBackwardItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
