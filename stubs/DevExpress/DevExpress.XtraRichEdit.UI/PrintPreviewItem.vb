' Stand-in for DevExpress.XtraRichEdit.UI.PrintPreviewItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class PrintPreviewItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
