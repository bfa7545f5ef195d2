' Stand-in for DevExpress.XtraScheduler.UI.RepositoryItemDuration: a combo repository item (settings only).
Namespace DevExpress.XtraScheduler.UI
    Public Class RepositoryItemDuration
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Public Property ShowEmptyItem As Boolean
    End Class
End Namespace
