' Stand-in for DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateCylinderManhattanBarChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
