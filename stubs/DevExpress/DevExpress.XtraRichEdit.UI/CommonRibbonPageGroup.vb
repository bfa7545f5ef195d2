' Stand-in for DevExpress.XtraRichEdit.UI.CommonRibbonPageGroup: a ribbon page group.
Namespace DevExpress.XtraRichEdit.UI
    Public Class CommonRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
