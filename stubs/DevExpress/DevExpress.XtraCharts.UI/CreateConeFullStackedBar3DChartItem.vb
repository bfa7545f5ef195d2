' Stand-in for DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateConeFullStackedBar3DChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
