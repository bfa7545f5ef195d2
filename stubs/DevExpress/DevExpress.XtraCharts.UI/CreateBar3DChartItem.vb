' Stand-in for DevExpress.XtraCharts.UI.CreateBar3DChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateBar3DChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
