' Stand-in for DevExpress.XtraScheduler.UI.SwitchToTimelineViewItem: a scheduler command shown as a plain bar button.
Namespace DevExpress.XtraScheduler.UI
    Public Class SwitchToTimelineViewItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
