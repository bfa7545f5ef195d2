' Stand-in for DevExpress.Snap.Design.RepositoryItemEditorRowLimitEdit: row-limit editor settings.
Namespace DevExpress.Snap.Design
    Public Class RepositoryItemEditorRowLimitEdit
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
        Public Property Control As DevExpress.Snap.SnapControl
    End Class
End Namespace
