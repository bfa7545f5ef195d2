' Stand-in for DevExpress.XtraCharts.UI.ExportToXLSXChartItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraCharts.UI
    Public Class ExportToXLSXChartItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
