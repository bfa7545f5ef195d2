' Stand-in for DevExpress.XtraRichEdit.UI.FileSaveAsItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class FileSaveAsItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
