' Stand-in for DevExpress.XtraCharts.UI.ExportToXLSChartItem: the chart command "Export to XLS" (the chart data as text).
Namespace DevExpress.XtraCharts.UI
    Public Class ExportToXLSChartItem
        Inherits ChartCommandItem
        Public Sub New()
            MyBase.New("Export to XLS", Sub(c) Export("XLS File (*.xls)|*.xls", AddressOf c.ExportToXls))
        End Sub
    End Class
End Namespace
