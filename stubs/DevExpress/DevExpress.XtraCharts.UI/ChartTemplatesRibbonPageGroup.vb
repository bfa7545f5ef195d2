' Stand-in for DevExpress.XtraCharts.UI.ChartTemplatesRibbonPageGroup: a ribbon page group.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartTemplatesRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
