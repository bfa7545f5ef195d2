' Stand-in for DevExpress.XtraCharts.UI.CreateCandleStickChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateCandleStickChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
