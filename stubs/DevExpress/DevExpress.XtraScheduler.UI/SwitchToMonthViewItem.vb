' Stand-in for DevExpress.XtraScheduler.UI.SwitchToMonthViewItem: a scheduler command shown as a plain bar button.
Namespace DevExpress.XtraScheduler.UI
    Public Class SwitchToMonthViewItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
