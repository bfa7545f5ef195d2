' Stand-in for DevExpress.XtraScheduler.UI.SwitchToDayViewItem: a scheduler command shown as a plain bar button.
Namespace DevExpress.XtraScheduler.UI
    Public Class SwitchToDayViewItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
