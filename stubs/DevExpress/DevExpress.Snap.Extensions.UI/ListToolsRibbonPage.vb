' Stand-in for DevExpress.Snap.Extensions.UI.ListToolsRibbonPage: a ribbon page.
Namespace DevExpress.Snap.Extensions.UI
    Public Class ListToolsRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class
End Namespace
