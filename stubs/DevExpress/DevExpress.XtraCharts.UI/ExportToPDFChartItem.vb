' Stand-in for DevExpress.XtraCharts.UI.ExportToPDFChartItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraCharts.UI
    Public Class ExportToPDFChartItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
