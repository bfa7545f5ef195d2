' Stand-in for DevExpress.XtraRichEdit.UI.InsertTableOfTablesItems: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertTableOfTablesItems
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
