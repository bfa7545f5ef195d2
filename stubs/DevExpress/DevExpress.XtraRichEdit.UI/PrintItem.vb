' Stand-in for DevExpress.XtraRichEdit.UI.PrintItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class PrintItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
