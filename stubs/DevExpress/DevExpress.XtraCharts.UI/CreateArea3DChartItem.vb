' Stand-in for DevExpress.XtraCharts.UI.CreateArea3DChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateArea3DChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
