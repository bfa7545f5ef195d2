' Stand-in for DevExpress.XtraCharts.UI.ExportToRTFChartItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraCharts.UI
    Public Class ExportToRTFChartItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
