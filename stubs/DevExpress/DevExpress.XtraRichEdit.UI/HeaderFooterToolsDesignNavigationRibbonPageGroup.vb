' Stand-in for DevExpress.XtraRichEdit.UI.HeaderFooterToolsDesignNavigationRibbonPageGroup: a rich-text ribbon group; a plain RibbonPageGroup.
Namespace DevExpress.XtraRichEdit.UI
    Public Class HeaderFooterToolsDesignNavigationRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
