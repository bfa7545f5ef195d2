' Stand-in for DevExpress.XtraRichEdit.UI.FindItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class FindItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
