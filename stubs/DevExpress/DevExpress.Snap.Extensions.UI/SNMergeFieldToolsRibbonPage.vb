' Stand-in for DevExpress.Snap.Extensions.UI.SNMergeFieldToolsRibbonPage: a ribbon page.
Namespace DevExpress.Snap.Extensions.UI
    Public Class SNMergeFieldToolsRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class
End Namespace
