' Stand-in for DevExpress.XtraScheduler.UI.SwitchToGanttViewItem: a scheduler command shown as a plain bar button.
Namespace DevExpress.XtraScheduler.UI
    Public Class SwitchToGanttViewItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
