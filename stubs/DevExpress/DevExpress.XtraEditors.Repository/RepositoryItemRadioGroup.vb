' Stand-in for DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup: a RadioGroup's settings (its Items).
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Public Sub New()
            AddHandler Items.CollectionChanged, Sub() Changed()
        End Sub
        Public ReadOnly Property Items As New DevExpress.XtraEditors.Controls.RadioGroupItemCollection()
    End Class
End Namespace
