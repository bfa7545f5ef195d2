' Stand-in for DevExpress.XtraRichEdit.UI.HeaderFooterToolsDesignCloseRibbonPageGroup: a rich-text ribbon group; a plain RibbonPageGroup.
Namespace DevExpress.XtraRichEdit.UI
    Public Class HeaderFooterToolsDesignCloseRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
