' Stand-in for DevExpress.XtraRichEdit.UI.QuickPrintItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class QuickPrintItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
