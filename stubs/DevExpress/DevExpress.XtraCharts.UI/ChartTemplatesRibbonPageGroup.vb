' Stand-in for DevExpress.XtraCharts.UI.ChartTemplatesRibbonPageGroup: the ribbon page group "Templates".
Namespace DevExpress.XtraCharts.UI
    Public Class ChartTemplatesRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Public Sub New()
            MyBase.New("Templates")
        End Sub
    End Class
End Namespace
