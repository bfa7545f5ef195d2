' Stand-in for DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreatePyramidManhattanBarChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
