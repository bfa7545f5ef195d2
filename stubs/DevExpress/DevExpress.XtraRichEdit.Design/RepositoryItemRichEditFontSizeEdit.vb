' Stand-in for DevExpress.XtraRichEdit.Design.RepositoryItemRichEditFontSizeEdit: settings of the font-size picker of a rich-text ribbon.
Namespace DevExpress.XtraRichEdit.Design
    Public Class RepositoryItemRichEditFontSizeEdit
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Public Property Control As DevExpress.XtraRichEdit.RichEditControl
    End Class
End Namespace
