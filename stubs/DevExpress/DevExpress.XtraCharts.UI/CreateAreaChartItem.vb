' Stand-in for DevExpress.XtraCharts.UI.CreateAreaChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateAreaChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
