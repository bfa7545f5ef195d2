' Stand-in for DevExpress.XtraScheduler.Drawing.SchedulerHitInfo: the result of a hit test.
Namespace DevExpress.XtraScheduler.Drawing
    Public Class SchedulerHitInfo
        Public Sub New(hitTest As DevExpress.XtraScheduler.SchedulerHitTest)
            Me.HitTest = hitTest
        End Sub
        Public ReadOnly Property HitTest As DevExpress.XtraScheduler.SchedulerHitTest
    End Class
End Namespace
