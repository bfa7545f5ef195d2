' Stand-in for DevExpress.Snap.Extensions.UI.DataRibbonPageGroup: a ribbon page group.
Namespace DevExpress.Snap.Extensions.UI
    Public Class DataRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
