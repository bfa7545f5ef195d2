' Stand-in for DevExpress.XtraScheduler.UI.PrintPreviewItem: a scheduler command shown as a plain bar button.
Namespace DevExpress.XtraScheduler.UI
    Public Class PrintPreviewItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
