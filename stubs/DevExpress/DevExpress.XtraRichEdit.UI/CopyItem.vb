' Stand-in for DevExpress.XtraRichEdit.UI.CopyItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class CopyItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
