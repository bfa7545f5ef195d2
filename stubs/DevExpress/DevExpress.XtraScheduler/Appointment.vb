' Stand-in for DevExpress.XtraScheduler.Appointment: one calendar entry with the fields the callers set.
Namespace DevExpress.XtraScheduler
    Public Class Appointment
        Public Sub New(type As AppointmentType)
            Me.Type = type
        End Sub
        Public ReadOnly Property Type As AppointmentType
        ''' <summary>
        ''' Here Start and End are independent; DevExpress moves End to keep Duration.
        ''' </summary>
        Public Property Start As Date
        Public Property [End] As Date
        Public Property Subject As String = ""
        Public Property Description As String = ""
        Public Property Location As String = ""
        Public Property LabelId As Integer
        Public ReadOnly Property CustomFields As New AppointmentCustomFieldCollection()
    End Class
End Namespace
