' Stand-in for DevExpress.XtraRichEdit.UI.ChangeFloatingObjectFillColorItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeFloatingObjectFillColorItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
