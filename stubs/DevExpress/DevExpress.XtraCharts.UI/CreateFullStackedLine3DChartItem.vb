' Stand-in for DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateFullStackedLine3DChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
