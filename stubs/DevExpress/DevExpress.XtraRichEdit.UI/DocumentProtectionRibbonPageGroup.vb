' Stand-in for DevExpress.XtraRichEdit.UI.DocumentProtectionRibbonPageGroup: a rich-text ribbon group; a plain RibbonPageGroup.
Namespace DevExpress.XtraRichEdit.UI
    Public Class DocumentProtectionRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
