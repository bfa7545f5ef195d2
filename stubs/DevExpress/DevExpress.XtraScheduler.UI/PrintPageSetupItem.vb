' Stand-in for DevExpress.XtraScheduler.UI.PrintPageSetupItem: a scheduler command shown as a plain bar button.
Namespace DevExpress.XtraScheduler.UI
    Public Class PrintPageSetupItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
