' Stand-in for DevExpress.XtraCharts.UI.RunWizardChartItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraCharts.UI
    Public Class RunWizardChartItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
