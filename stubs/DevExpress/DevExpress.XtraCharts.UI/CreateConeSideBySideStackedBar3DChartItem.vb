' Stand-in for DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateConeSideBySideStackedBar3DChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
