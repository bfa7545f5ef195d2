' Stand-in for DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateCylinderSideBySideFullStackedBar3DChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
