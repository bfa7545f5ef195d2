' Stand-in for DevExpress.XtraCharts.UI.PrintPreviewChartItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraCharts.UI
    Public Class PrintPreviewChartItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
