' Stand-in for DevExpress.XtraCharts.UI.ExportToPNGChartItem: the chart command "PNG Image" (the chart drawn into an image file).
Namespace DevExpress.XtraCharts.UI
    Public Class ExportToPNGChartItem
        Inherits ChartCommandItem
        Public Sub New()
            MyBase.New("PNG Image", Sub(c) Export("PNG Image (*.png)|*.png", Sub(file) c.ExportToImage(file, System.Drawing.Imaging.ImageFormat.Png)))
        End Sub
    End Class
End Namespace
