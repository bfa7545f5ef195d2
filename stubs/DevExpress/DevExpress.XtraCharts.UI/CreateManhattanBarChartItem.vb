' Stand-in for DevExpress.XtraCharts.UI.CreateManhattanBarChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateManhattanBarChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
