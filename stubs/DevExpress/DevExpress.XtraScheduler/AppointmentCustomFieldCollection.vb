' Stand-in for DevExpress.XtraScheduler.AppointmentCustomFieldCollection: named values kept on an appointment.
Namespace DevExpress.XtraScheduler
    Public Class AppointmentCustomFieldCollection
        Private ReadOnly values As New Dictionary(Of String, Object)
        Default Public Property Item(name As String) As Object
            Get
                Dim v As Object = Nothing
                values.TryGetValue(name, v)
                Return v
            End Get
            Set(value As Object)
                values(name) = value
            End Set
        End Property
    End Class
End Namespace
