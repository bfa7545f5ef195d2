' Stand-in for DevExpress.XtraCharts.UI.CreatePointChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreatePointChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
