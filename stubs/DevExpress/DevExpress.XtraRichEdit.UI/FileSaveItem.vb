' Stand-in for DevExpress.XtraRichEdit.UI.FileSaveItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class FileSaveItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
