' Stand-in for DevExpress.Snap.Extensions.UI.ListHeaderAndFooterRibbonPageGroup: a ribbon page group.
Namespace DevExpress.Snap.Extensions.UI
    Public Class ListHeaderAndFooterRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
