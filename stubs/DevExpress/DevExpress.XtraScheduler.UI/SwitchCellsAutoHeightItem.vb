' Stand-in for DevExpress.XtraScheduler.UI.SwitchCellsAutoHeightItem: a scheduler option shown as a plain check item.
Namespace DevExpress.XtraScheduler.UI
    Public Class SwitchCellsAutoHeightItem
        Inherits DevExpress.XtraBars.BarCheckItem
    End Class
End Namespace
