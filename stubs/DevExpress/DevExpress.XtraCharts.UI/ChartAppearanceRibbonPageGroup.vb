' Stand-in for DevExpress.XtraCharts.UI.ChartAppearanceRibbonPageGroup: a ribbon page group.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartAppearanceRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
