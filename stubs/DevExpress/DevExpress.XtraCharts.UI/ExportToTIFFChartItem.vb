' Stand-in for DevExpress.XtraCharts.UI.ExportToTIFFChartItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraCharts.UI
    Public Class ExportToTIFFChartItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
