' Stand-in for DevExpress.XtraRichEdit.UI.SetDoubleParagraphSpacingItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetDoubleParagraphSpacingItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
