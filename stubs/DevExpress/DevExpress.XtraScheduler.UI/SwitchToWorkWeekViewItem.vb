' Stand-in for DevExpress.XtraScheduler.UI.SwitchToWorkWeekViewItem: a scheduler command shown as a plain bar button.
Namespace DevExpress.XtraScheduler.UI
    Public Class SwitchToWorkWeekViewItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
