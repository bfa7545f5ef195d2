' Stand-in for DevExpress.XtraScheduler.SchedulerViewBase: one view of the scheduler (day, week, ...)
' with its time rulers and the hit-testing view info of its control.
Namespace DevExpress.XtraScheduler
    Public Class SchedulerViewBase
        Friend Sub New(control As SchedulerControl)
            ViewInfo = New DevExpress.XtraScheduler.Drawing.SchedulerViewInfoBase(control)
        End Sub
        Public Property Enabled As Boolean = True
        Public ReadOnly Property TimeRulers As New List(Of TimeRuler)
        Public ReadOnly Property ViewInfo As DevExpress.XtraScheduler.Drawing.SchedulerViewInfoBase
    End Class
End Namespace
