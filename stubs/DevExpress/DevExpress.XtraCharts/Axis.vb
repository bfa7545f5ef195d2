' Stand-in for DevExpress.XtraCharts.Axis: an axis of a diagram; arranging properties only.
Namespace DevExpress.XtraCharts
    Public Class Axis
        Public Property VisibleInPanesSerializable As String = ""
    End Class
End Namespace
