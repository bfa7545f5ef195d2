' Stand-in for DevExpress.XtraEditors.Repository.RepositoryItemColorEdit: colour editor settings.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemColorEdit
        Inherits RepositoryItemButtonEdit
        Public Property ColorText As DevExpress.XtraEditors.Controls.ColorText
        Public Property ColorAlignment As DevExpress.Utils.HorzAlignment
    End Class
End Namespace
