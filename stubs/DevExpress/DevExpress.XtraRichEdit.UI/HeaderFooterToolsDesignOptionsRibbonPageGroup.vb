' Stand-in for DevExpress.XtraRichEdit.UI.HeaderFooterToolsDesignOptionsRibbonPageGroup: a rich-text ribbon group; a plain RibbonPageGroup.
Namespace DevExpress.XtraRichEdit.UI
    Public Class HeaderFooterToolsDesignOptionsRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
