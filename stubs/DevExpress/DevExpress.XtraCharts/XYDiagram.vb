' Stand-in for DevExpress.XtraCharts.XYDiagram: the diagram of a bar chart, with its axes.
Namespace DevExpress.XtraCharts
    Public Class XYDiagram
        Implements System.ComponentModel.ISupportInitialize
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Public ReadOnly Property AxisX As New Axis()
        Public ReadOnly Property AxisY As New Axis()
    End Class
End Namespace
