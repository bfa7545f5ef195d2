' Stand-in for DevExpress.XtraScheduler.UI.ViewRibbonPage: a plain ribbon page.
Namespace DevExpress.XtraScheduler.UI
    Public Class ViewRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class
End Namespace
