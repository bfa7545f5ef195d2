' Stand-in for DevExpress.XtraRichEdit.UI.HeaderFooterToolsRibbonPageCategory: a rich-text contextual ribbon category; a plain RibbonPageCategory.
Namespace DevExpress.XtraRichEdit.UI
    Public Class HeaderFooterToolsRibbonPageCategory
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageCategory
        Public Property Control As DevExpress.XtraRichEdit.RichEditControl
    End Class
End Namespace
