' Stand-in for DevExpress.XtraCharts.UI.ExportToTIFFChartItem: the chart command "TIFF Image" (the chart drawn into an image file).
Namespace DevExpress.XtraCharts.UI
    Public Class ExportToTIFFChartItem
        Inherits ChartCommandItem
        Public Sub New()
            MyBase.New("TIFF Image", Sub(c) Export("TIFF Image (*.tiff)|*.tiff", Sub(file) c.ExportToImage(file, System.Drawing.Imaging.ImageFormat.Tiff)))
        End Sub
    End Class
End Namespace
