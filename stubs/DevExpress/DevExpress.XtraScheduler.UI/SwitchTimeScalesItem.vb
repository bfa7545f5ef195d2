' Stand-in for DevExpress.XtraScheduler.UI.SwitchTimeScalesItem: a scheduler command shown as a plain bar button.
Namespace DevExpress.XtraScheduler.UI
    Public Class SwitchTimeScalesItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
