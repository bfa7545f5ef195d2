' Stand-in for DevExpress.XtraRichEdit.UI.InsertTableColumnToRightItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertTableColumnToRightItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
