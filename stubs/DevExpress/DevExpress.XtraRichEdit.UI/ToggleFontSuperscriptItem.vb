' Stand-in for DevExpress.XtraRichEdit.UI.ToggleFontSuperscriptItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleFontSuperscriptItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
