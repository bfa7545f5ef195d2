' Stand-in for DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateConeManhattanBarChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
