' Stand-in for DevExpress.XtraCharts.UI.ExportToPNGChartItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraCharts.UI
    Public Class ExportToPNGChartItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
