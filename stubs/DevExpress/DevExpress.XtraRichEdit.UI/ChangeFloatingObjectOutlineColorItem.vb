' Stand-in for DevExpress.XtraRichEdit.UI.ChangeFloatingObjectOutlineColorItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeFloatingObjectOutlineColorItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
