' Stand-in for DevExpress.XtraScheduler.UI.SwitchCompressWeekendItem: a scheduler option shown as a plain check item.
Namespace DevExpress.XtraScheduler.UI
    Public Class SwitchCompressWeekendItem
        Inherits DevExpress.XtraBars.BarCheckItem
    End Class
End Namespace
