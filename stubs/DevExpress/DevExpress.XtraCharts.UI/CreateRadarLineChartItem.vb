' Stand-in for DevExpress.XtraCharts.UI.CreateRadarLineChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateRadarLineChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
