' Stand-in for DevExpress.XtraScheduler.UI.ArrangeRibbonPageGroup: a plain ribbon page group.
Namespace DevExpress.XtraScheduler.UI
    Public Class ArrangeRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
