' Stand-in for DevExpress.XtraRichEdit.UI.InsertTableItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertTableItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
