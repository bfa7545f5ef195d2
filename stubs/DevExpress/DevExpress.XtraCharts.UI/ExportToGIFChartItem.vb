' Stand-in for DevExpress.XtraCharts.UI.ExportToGIFChartItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraCharts.UI
    Public Class ExportToGIFChartItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
