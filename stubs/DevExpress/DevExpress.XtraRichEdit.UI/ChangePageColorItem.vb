' Stand-in for DevExpress.XtraRichEdit.UI.ChangePageColorItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangePageColorItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
