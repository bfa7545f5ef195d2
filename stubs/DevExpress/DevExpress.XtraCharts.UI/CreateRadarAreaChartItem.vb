' Stand-in for DevExpress.XtraCharts.UI.CreateRadarAreaChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateRadarAreaChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
