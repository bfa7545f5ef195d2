' Stand-in for DevExpress.XtraCharts.UI.ExportToXLSChartItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraCharts.UI
    Public Class ExportToXLSChartItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
