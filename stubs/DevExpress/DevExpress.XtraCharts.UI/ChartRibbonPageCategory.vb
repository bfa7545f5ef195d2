' Stand-in for DevExpress.XtraCharts.UI.ChartRibbonPageCategory: a ribbon page category.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartRibbonPageCategory
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageCategory
        Public Property Control As DevExpress.XtraCharts.ChartControl
    End Class
End Namespace
