' Stand-in for DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateConeSideBySideFullStackedBar3DChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
