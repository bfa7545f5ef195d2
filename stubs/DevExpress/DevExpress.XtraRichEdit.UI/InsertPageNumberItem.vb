' Stand-in for DevExpress.XtraRichEdit.UI.InsertPageNumberItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertPageNumberItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
