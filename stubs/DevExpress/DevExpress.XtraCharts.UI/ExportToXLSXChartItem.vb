' Stand-in for DevExpress.XtraCharts.UI.ExportToXLSXChartItem: the chart command "Export to XLSX" (the chart data as text).
Namespace DevExpress.XtraCharts.UI
    Public Class ExportToXLSXChartItem
        Inherits ChartCommandItem
        Public Sub New()
            MyBase.New("Export to XLSX", Sub(c) Export("XLSX File (*.xlsx)|*.xlsx", AddressOf c.ExportToXlsx))
        End Sub
    End Class
End Namespace
