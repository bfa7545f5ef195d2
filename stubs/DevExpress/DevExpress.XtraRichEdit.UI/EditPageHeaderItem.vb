' Stand-in for DevExpress.XtraRichEdit.UI.EditPageHeaderItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class EditPageHeaderItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
