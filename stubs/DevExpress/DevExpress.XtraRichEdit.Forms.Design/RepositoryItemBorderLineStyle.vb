' Stand-in for DevExpress.XtraRichEdit.Forms.Design.RepositoryItemBorderLineStyle: settings of a border/outline picker of a rich-text ribbon.
Namespace DevExpress.XtraRichEdit.Forms.Design
    Public Class RepositoryItemBorderLineStyle
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Public Property Control As DevExpress.XtraRichEdit.RichEditControl
    End Class
End Namespace
