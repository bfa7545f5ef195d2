' Stand-in for DevExpress.XtraRichEdit.UI.RedoItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class RedoItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
