' Stand-in for DevExpress.Snap.Extensions.UI.GroupToolsRibbonPage: a ribbon page.
Namespace DevExpress.Snap.Extensions.UI
    Public Class GroupToolsRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class
End Namespace
