' Stand-in for DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit: calculator editor settings.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemCalcEdit
        Inherits RepositoryItemPopupBase
        Public Property Precision As Integer = 6
        Public Property ShowCloseButton As Boolean
    End Class
End Namespace
