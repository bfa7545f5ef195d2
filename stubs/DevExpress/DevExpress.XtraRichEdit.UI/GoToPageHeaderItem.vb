' Stand-in for DevExpress.XtraRichEdit.UI.GoToPageHeaderItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class GoToPageHeaderItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
