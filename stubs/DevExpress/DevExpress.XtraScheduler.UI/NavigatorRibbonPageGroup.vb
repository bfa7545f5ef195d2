' Stand-in for DevExpress.XtraScheduler.UI.NavigatorRibbonPageGroup: a plain ribbon page group.
Namespace DevExpress.XtraScheduler.UI
    Public Class NavigatorRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
