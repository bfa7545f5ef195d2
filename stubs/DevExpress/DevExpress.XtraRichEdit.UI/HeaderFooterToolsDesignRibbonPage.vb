' Stand-in for DevExpress.XtraRichEdit.UI.HeaderFooterToolsDesignRibbonPage: a rich-text ribbon page; a plain RibbonPage.
Namespace DevExpress.XtraRichEdit.UI
    Public Class HeaderFooterToolsDesignRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class
End Namespace
