' Stand-in for DevExpress.XtraRichEdit.UI.FloatingPictureToolsShapeStylesPageGroup: a rich-text ribbon group; a plain RibbonPageGroup.
Namespace DevExpress.XtraRichEdit.UI
    Public Class FloatingPictureToolsShapeStylesPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
