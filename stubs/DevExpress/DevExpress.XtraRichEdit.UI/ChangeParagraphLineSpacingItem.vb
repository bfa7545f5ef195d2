' Stand-in for DevExpress.XtraRichEdit.UI.ChangeParagraphLineSpacingItem: a rich-text ribbon command; a plain BarSubItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeParagraphLineSpacingItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
