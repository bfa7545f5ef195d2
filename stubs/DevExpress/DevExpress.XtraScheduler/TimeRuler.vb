' Stand-in for DevExpress.XtraScheduler.TimeRuler: a settings holder of the day views.
Namespace DevExpress.XtraScheduler
    Public Class TimeRuler
        Public Property Caption As String = ""
    End Class
End Namespace
