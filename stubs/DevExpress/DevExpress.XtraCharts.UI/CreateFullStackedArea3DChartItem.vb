' Stand-in for DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateFullStackedArea3DChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
