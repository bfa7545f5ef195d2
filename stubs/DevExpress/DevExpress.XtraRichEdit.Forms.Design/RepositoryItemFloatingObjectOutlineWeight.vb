' Stand-in for DevExpress.XtraRichEdit.Forms.Design.RepositoryItemFloatingObjectOutlineWeight: settings of a border/outline picker of a rich-text ribbon.
Namespace DevExpress.XtraRichEdit.Forms.Design
    Public Class RepositoryItemFloatingObjectOutlineWeight
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Public Property Control As DevExpress.XtraRichEdit.RichEditControl
    End Class
End Namespace
