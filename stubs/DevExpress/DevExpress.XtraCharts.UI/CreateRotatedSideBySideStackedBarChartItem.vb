' Stand-in for DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateRotatedSideBySideStackedBarChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
