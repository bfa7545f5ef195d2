' Stand-in for DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateSideBySideRangeBarChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
