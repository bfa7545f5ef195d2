' Stand-in for DevExpress.XtraRichEdit.UI.InsertTableRowBelowItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertTableRowBelowItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
