' Stand-in for DevExpress.XtraScheduler.UI.TimeScaleRibbonPageGroup: a plain ribbon page group.
Namespace DevExpress.XtraScheduler.UI
    Public Class TimeScaleRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
