' Stand-in for DevExpress.Snap.Extensions.UI.AppearanceRibbonPage: a ribbon page.
Namespace DevExpress.Snap.Extensions.UI
    Public Class AppearanceRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class
End Namespace
