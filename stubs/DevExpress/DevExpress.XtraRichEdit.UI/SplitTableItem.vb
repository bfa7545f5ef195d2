' Stand-in for DevExpress.XtraRichEdit.UI.SplitTableItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SplitTableItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
