' Stand-in for DevExpress.XtraRichEdit.UI.ChangeFontColorItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeFontColorItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
