' Stand-in for DevExpress.XtraRichEdit.UI.DocumentProofingRibbonPageGroup: a rich-text ribbon group; a plain RibbonPageGroup.
Namespace DevExpress.XtraRichEdit.UI
    Public Class DocumentProofingRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
