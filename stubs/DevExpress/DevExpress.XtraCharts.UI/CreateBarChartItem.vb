' Stand-in for DevExpress.XtraCharts.UI.CreateBarChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateBarChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
