' Stand-in for DevExpress.XtraRichEdit.UI.ClipboardRibbonPageGroup: a rich-text ribbon group; a plain RibbonPageGroup.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ClipboardRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
