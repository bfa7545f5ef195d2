' Stand-in for DevExpress.XtraCharts.UI.ChartTypeRibbonPageGroup: a ribbon page group.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartTypeRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
