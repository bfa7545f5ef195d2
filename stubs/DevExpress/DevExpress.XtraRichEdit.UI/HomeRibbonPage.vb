' Stand-in for DevExpress.XtraRichEdit.UI.HomeRibbonPage: the rich-text Home ribbon page; a plain RibbonPage.
Namespace DevExpress.XtraRichEdit.UI
    Public Class HomeRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class
End Namespace
