' Stand-in for DevExpress.XtraCharts.UI.ChartBarController: joins the chart ribbon items to their chart.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartBarController
        Inherits DevExpress.XtraBars.Commands.CommandBarController
        Public Property Control As DevExpress.XtraCharts.ChartControl
    End Class
End Namespace
