' Stand-in for DevExpress.XtraCharts.UI.ExportToGIFChartItem: the chart command "GIF Image" (the chart drawn into an image file).
Namespace DevExpress.XtraCharts.UI
    Public Class ExportToGIFChartItem
        Inherits ChartCommandItem
        Public Sub New()
            MyBase.New("GIF Image", Sub(c) Export("GIF Image (*.gif)|*.gif", Sub(file) c.ExportToImage(file, System.Drawing.Imaging.ImageFormat.Gif)))
        End Sub
    End Class
End Namespace
