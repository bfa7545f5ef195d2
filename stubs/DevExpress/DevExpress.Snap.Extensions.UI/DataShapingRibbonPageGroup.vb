' Stand-in for DevExpress.Snap.Extensions.UI.DataShapingRibbonPageGroup: a ribbon page group.
Namespace DevExpress.Snap.Extensions.UI
    Public Class DataShapingRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
