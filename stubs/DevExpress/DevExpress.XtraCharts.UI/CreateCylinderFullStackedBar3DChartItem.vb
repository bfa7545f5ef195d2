' Stand-in for DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateCylinderFullStackedBar3DChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
