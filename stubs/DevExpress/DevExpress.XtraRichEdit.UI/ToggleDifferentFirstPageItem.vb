' Stand-in for DevExpress.XtraRichEdit.UI.ToggleDifferentFirstPageItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleDifferentFirstPageItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
