' Stand-in for DevExpress.XtraCharts.UI.ChartBarController: joins the chart ribbon items to their chart.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartBarController
        Inherits DevExpress.XtraBars.Commands.CommandBarController
        Public Property Control As DevExpress.XtraCharts.ChartControl
        Protected Overrides Sub JoinItems()
            For Each item In BarItems.OfType(Of ChartCommandItem)()
                item.Chart = Control
            Next
        End Sub
    End Class
End Namespace
