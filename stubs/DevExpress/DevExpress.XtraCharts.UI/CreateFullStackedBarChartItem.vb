' Stand-in for DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateFullStackedBarChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
