' Stand-in for DevExpress.XtraRichEdit.UI.PageLayoutRibbonPage: a rich-text ribbon page; a plain RibbonPage.
Namespace DevExpress.XtraRichEdit.UI
    Public Class PageLayoutRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class
End Namespace
