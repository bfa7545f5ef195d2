' Stand-in for DevExpress.XtraCharts.UI.CreateLineChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateLineChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
