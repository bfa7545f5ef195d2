' Stand-in for DevExpress.XtraScheduler.UI.ChangeSnapToCellsUIItem: a scheduler option shown as a plain check item.
Namespace DevExpress.XtraScheduler.UI
    Public Class ChangeSnapToCellsUIItem
        Inherits DevExpress.XtraBars.BarCheckItem
    End Class
End Namespace
