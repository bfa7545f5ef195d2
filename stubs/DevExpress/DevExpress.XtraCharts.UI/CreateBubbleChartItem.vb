' Stand-in for DevExpress.XtraCharts.UI.CreateBubbleChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateBubbleChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
