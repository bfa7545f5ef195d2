' Stand-in for DevExpress.XtraRichEdit.UI.InsertRibbonPage: a rich-text ribbon page; a plain RibbonPage.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class
End Namespace
