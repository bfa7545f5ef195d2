' Stand-in for DevExpress.XtraRichEdit.UI.FloatingPictureToolsArrangePageGroup: a rich-text ribbon group; a plain RibbonPageGroup.
Namespace DevExpress.XtraRichEdit.UI
    Public Class FloatingPictureToolsArrangePageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
