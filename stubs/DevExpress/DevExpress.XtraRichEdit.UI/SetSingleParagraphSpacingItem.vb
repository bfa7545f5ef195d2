' Stand-in for DevExpress.XtraRichEdit.UI.SetSingleParagraphSpacingItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetSingleParagraphSpacingItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
