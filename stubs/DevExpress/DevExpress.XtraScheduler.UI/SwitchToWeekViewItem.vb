' Stand-in for DevExpress.XtraScheduler.UI.SwitchToWeekViewItem: a scheduler command shown as a plain bar button.
Namespace DevExpress.XtraScheduler.UI
    Public Class SwitchToWeekViewItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
