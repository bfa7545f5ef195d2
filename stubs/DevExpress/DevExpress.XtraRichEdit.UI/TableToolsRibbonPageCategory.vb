' Stand-in for DevExpress.XtraRichEdit.UI.TableToolsRibbonPageCategory: a rich-text contextual ribbon category; a plain RibbonPageCategory.
Namespace DevExpress.XtraRichEdit.UI
    Public Class TableToolsRibbonPageCategory
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageCategory
        Public Property Control As DevExpress.XtraRichEdit.RichEditControl
    End Class
End Namespace
