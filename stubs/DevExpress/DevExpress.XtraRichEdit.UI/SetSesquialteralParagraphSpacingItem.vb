' Stand-in for DevExpress.XtraRichEdit.UI.SetSesquialteralParagraphSpacingItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetSesquialteralParagraphSpacingItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
