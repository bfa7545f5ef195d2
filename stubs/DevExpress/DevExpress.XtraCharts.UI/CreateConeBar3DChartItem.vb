' Stand-in for DevExpress.XtraCharts.UI.CreateConeBar3DChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateConeBar3DChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
