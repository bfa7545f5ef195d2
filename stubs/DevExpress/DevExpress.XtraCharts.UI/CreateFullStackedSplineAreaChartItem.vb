' Stand-in for DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateFullStackedSplineAreaChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
