' Stand-in for DevExpress.Snap.Extensions.UI.GroupingRibbonPageGroup: a ribbon page group.
Namespace DevExpress.Snap.Extensions.UI
    Public Class GroupingRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
