' Stand-in for DevExpress.XtraRichEdit.UI.ChangeFloatingObjectTextWrapTypeItem: a rich-text ribbon command; a plain BarSubItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeFloatingObjectTextWrapTypeItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
