' Stand-in for DevExpress.XtraCharts.UI.CreateRadarPointChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateRadarPointChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
