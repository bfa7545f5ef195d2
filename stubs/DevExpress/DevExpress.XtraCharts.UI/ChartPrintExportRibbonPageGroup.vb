' Stand-in for DevExpress.XtraCharts.UI.ChartPrintExportRibbonPageGroup: a ribbon page group.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartPrintExportRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
