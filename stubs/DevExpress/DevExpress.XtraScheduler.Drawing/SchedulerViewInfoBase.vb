' Stand-in for DevExpress.XtraScheduler.Drawing.SchedulerViewInfoBase: tells what lies under a point of the scheduler.
Namespace DevExpress.XtraScheduler.Drawing
    Public Class SchedulerViewInfoBase
        Private ReadOnly control As DevExpress.XtraScheduler.SchedulerControl
        Friend Sub New(control As DevExpress.XtraScheduler.SchedulerControl)
            Me.control = control
        End Sub
        ''' <summary>
        ''' layoutOnly is ignored and the result is only ever AppointmentContent or Cell, never
        ''' None; DevExpress reports many more parts of the view.
        ''' </summary>
        Public Function CalcHitInfo(pt As System.Drawing.Point, layoutOnly As Boolean) As SchedulerHitInfo
            If control.AppointmentAt(pt) IsNot Nothing Then Return New SchedulerHitInfo(DevExpress.XtraScheduler.SchedulerHitTest.AppointmentContent)
            Return New SchedulerHitInfo(DevExpress.XtraScheduler.SchedulerHitTest.Cell)
        End Function
    End Class
End Namespace
