' Stand-in for DevExpress.XtraScheduler.SchedulerStorage: holds the appointments and makes new ones.
Namespace DevExpress.XtraScheduler
    Public Class SchedulerStorage
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize
        Public ReadOnly Property Appointments As New AppointmentCollection()
        Public Function CreateAppointment(type As AppointmentType) As Appointment
            Return New Appointment(type)
        End Function
        ''' <summary>
        ''' Empty in this stub; the library starts initialization here.
        ''' </summary>
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
