' Stand-in for DevExpress.XtraRichEdit.UI.ToggleFontBoldItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleFontBoldItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
