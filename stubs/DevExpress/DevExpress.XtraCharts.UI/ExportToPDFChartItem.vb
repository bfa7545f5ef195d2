' Stand-in for DevExpress.XtraCharts.UI.ExportToPDFChartItem: the chart command "Export to PDF" (the chart data as text).
Namespace DevExpress.XtraCharts.UI
    Public Class ExportToPDFChartItem
        Inherits ChartCommandItem
        Public Sub New()
            MyBase.New("Export to PDF", Sub(c) Export("PDF File (*.pdf)|*.pdf", AddressOf c.ExportToPdf))
        End Sub
    End Class
End Namespace
