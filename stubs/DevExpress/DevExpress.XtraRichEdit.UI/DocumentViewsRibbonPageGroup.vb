' Stand-in for DevExpress.XtraRichEdit.UI.DocumentViewsRibbonPageGroup: a rich-text ribbon group; a plain RibbonPageGroup.
Namespace DevExpress.XtraRichEdit.UI
    Public Class DocumentViewsRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
