' Stand-in for DevExpress.XtraCharts.UI.CreateGanttChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateGanttChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
