' Stand-in for DevExpress.Snap.Extensions.UI.RepositoryItemMailMergeCurrentRecordEdit: record-number editor settings.
Namespace DevExpress.Snap.Extensions.UI
    Public Class RepositoryItemMailMergeCurrentRecordEdit
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    End Class
End Namespace
