' Stand-in for DevExpress.XtraEditors.Repository.RepositoryItemProgressBar: progress bar editor settings (kept only).
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem
    End Class
End Namespace
