' Stand-in for DevExpress.XtraCharts.UI.RunWizardChartItem: the chart command "Run Wizard" (the chart wizard).
Namespace DevExpress.XtraCharts.UI
    Public Class RunWizardChartItem
        Inherits ChartCommandItem
        Public Sub New()
            MyBase.New("Run Wizard", Sub(c) Call New DevExpress.XtraCharts.Wizard.ChartWizard(c).ShowDialog())
        End Sub
    End Class
End Namespace
