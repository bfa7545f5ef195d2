' Stand-in for DevExpress.Snap.Extensions.UI.MailMergeRibbonPage: a ribbon page.
Namespace DevExpress.Snap.Extensions.UI
    Public Class MailMergeRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class
End Namespace
