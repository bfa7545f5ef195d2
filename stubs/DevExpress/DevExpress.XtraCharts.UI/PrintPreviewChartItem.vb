' Stand-in for DevExpress.XtraCharts.UI.PrintPreviewChartItem: the chart command "Print Preview" (the chart on a page in a preview window).
Namespace DevExpress.XtraCharts.UI
    Public Class PrintPreviewChartItem
        Inherits ChartCommandItem
        Public Sub New()
            MyBase.New("Print Preview", Sub(c) c.ShowPrintPreview())
        End Sub
    End Class
End Namespace
