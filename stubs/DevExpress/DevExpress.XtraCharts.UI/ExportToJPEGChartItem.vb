' Stand-in for DevExpress.XtraCharts.UI.ExportToJPEGChartItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraCharts.UI
    Public Class ExportToJPEGChartItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
