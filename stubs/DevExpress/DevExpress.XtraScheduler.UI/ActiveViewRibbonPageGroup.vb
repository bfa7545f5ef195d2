' Stand-in for DevExpress.XtraScheduler.UI.ActiveViewRibbonPageGroup: a plain ribbon page group.
Namespace DevExpress.XtraScheduler.UI
    Public Class ActiveViewRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
