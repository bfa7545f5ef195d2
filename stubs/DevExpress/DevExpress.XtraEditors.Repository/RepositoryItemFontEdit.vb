' Stand-in for DevExpress.XtraEditors.Repository.RepositoryItemFontEdit: settings of a font-name picker; a combo box item list.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemFontEdit
        Inherits RepositoryItemComboBox
    End Class
End Namespace
