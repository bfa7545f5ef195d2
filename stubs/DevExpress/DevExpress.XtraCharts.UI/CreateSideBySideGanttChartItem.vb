' Stand-in for DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateSideBySideGanttChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
