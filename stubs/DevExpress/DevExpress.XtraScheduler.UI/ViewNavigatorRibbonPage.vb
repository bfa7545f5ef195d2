' Stand-in for DevExpress.XtraScheduler.UI.ViewNavigatorRibbonPage: a plain ribbon page.
Namespace DevExpress.XtraScheduler.UI
    Public Class ViewNavigatorRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class
End Namespace
