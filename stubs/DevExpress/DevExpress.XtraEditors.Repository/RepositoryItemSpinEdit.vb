' Stand-in for DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit: numeric spin settings.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
        Public Property EditValueChangedFiringMode As DevExpress.XtraEditors.Controls.EditValueChangedFiringMode
        Public Property MinValue As Decimal
        Public Property MaxValue As Decimal
        Public Property Increment As Decimal = 1D
        Public Property IsFloatValue As Boolean = True
        Public Property AllowNullInput2 As Boolean
        Public Property SpinStyle As Integer
    End Class
End Namespace
