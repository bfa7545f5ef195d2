' Stand-in for DevExpress.XtraRichEdit.UI.InsertMergeFieldItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertMergeFieldItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
