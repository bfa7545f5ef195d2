' Stand-in for DevExpress.XtraCharts.SideBySideBarSeriesLabel: the point labels of a bar series; styling only.
Namespace DevExpress.XtraCharts
    Public Class SideBySideBarSeriesLabel
        Implements System.ComponentModel.ISupportInitialize
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
