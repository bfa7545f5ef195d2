' Stand-in for DevExpress.Snap.Extensions.UI.FinishAndMergeRibbonPageGroup: a ribbon page group.
Namespace DevExpress.Snap.Extensions.UI
    Public Class FinishAndMergeRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
