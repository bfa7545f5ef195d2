' Stand-in for DevExpress.XtraScheduler.UI.PrintItem: a scheduler command shown as a plain bar button.
Namespace DevExpress.XtraScheduler.UI
    Public Class PrintItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
