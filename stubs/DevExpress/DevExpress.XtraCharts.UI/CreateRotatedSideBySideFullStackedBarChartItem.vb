' Stand-in for DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateRotatedSideBySideFullStackedBarChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
