' Stand-in for DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateRotatedFullStackedBarChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
