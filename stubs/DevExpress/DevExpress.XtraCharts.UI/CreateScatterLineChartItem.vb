' Stand-in for DevExpress.XtraCharts.UI.CreateScatterLineChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateScatterLineChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
