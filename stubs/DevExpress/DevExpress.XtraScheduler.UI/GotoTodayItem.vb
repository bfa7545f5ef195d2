' Stand-in for DevExpress.XtraScheduler.UI.GotoTodayItem: a scheduler command shown as a plain bar button.
Namespace DevExpress.XtraScheduler.UI
    Public Class GotoTodayItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
