' Stand-in for DevExpress.XtraRichEdit.UI.CaptionsRibbonPageGroup: a rich-text ribbon group; a plain RibbonPageGroup.
Namespace DevExpress.XtraRichEdit.UI
    Public Class CaptionsRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
