' Stand-in for DevExpress.XtraScheduler.UI.LayoutRibbonPageGroup: a plain ribbon page group.
Namespace DevExpress.XtraScheduler.UI
    Public Class LayoutRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
