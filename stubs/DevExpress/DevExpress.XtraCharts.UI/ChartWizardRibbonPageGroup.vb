' Stand-in for DevExpress.XtraCharts.UI.ChartWizardRibbonPageGroup: a ribbon page group.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartWizardRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
