' Stand-in for DevExpress.XtraEditors.Repository.RepositoryItemDateEdit: date editor settings.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase
        Public Property MinValue As Date = Date.MinValue
        Public Property MaxValue As Date = Date.MaxValue
        Public Property ShowClear As Boolean = True
        Public Property ShowToday As Boolean = True
        Public Property ShowWeekNumbers As Boolean
        Public Property VistaDisplayMode As DevExpress.Utils.DefaultBoolean
        Public Property VistaEditTime As DevExpress.Utils.DefaultBoolean
        Public Property CalendarTimeEditing As DevExpress.Utils.DefaultBoolean
        Public Property FirstDayOfWeek As DayOfWeek = DayOfWeek.Sunday
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemButtonEdit()
        Public ReadOnly Property VistaTimeProperties As New RepositoryItemButtonEdit()
    End Class
End Namespace
