' Stand-in for DevExpress.XtraScheduler.UI.SwitchTimeScalesCaptionItem: a scheduler command shown as a plain bar button.
Namespace DevExpress.XtraScheduler.UI
    Public Class SwitchTimeScalesCaptionItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
