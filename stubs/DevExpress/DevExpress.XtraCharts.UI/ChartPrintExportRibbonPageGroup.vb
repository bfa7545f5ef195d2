' Stand-in for DevExpress.XtraCharts.UI.ChartPrintExportRibbonPageGroup: the ribbon page group "Print and Export".
Namespace DevExpress.XtraCharts.UI
    Public Class ChartPrintExportRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Public Sub New()
            MyBase.New("Print and Export")
        End Sub
    End Class
End Namespace
