' Stand-in for DevExpress.XtraCharts.UI.CreateChartRibbonPage: a ribbon page.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateChartRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class
End Namespace
