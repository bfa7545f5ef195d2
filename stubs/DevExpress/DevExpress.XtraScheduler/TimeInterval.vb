' Stand-in for DevExpress.XtraScheduler.TimeInterval: a start and an end.
Namespace DevExpress.XtraScheduler
    Public Class TimeInterval
        Public Sub New(start As Date, [end] As Date)
            Me.Start = start
            Me.End = [end]
        End Sub
        Public Property Start As Date
        Public Property [End] As Date
    End Class
End Namespace
