' Stand-in for DevExpress.XtraCharts.UI.CreatePieChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreatePieChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
