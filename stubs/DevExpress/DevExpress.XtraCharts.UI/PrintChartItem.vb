' Stand-in for DevExpress.XtraCharts.UI.PrintChartItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraCharts.UI
    Public Class PrintChartItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
