' Stand-in for DevExpress.XtraScheduler.UI.SwitchShowWorkTimeOnlyItem: a scheduler option shown as a plain check item.
Namespace DevExpress.XtraScheduler.UI
    Public Class SwitchShowWorkTimeOnlyItem
        Inherits DevExpress.XtraBars.BarCheckItem
    End Class
End Namespace
