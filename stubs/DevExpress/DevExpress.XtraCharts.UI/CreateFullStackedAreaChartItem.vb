' Stand-in for DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateFullStackedAreaChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
