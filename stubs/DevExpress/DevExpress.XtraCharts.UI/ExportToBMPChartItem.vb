' Stand-in for DevExpress.XtraCharts.UI.ExportToBMPChartItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraCharts.UI
    Public Class ExportToBMPChartItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
