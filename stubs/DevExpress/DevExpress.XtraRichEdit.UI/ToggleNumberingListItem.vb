' Stand-in for DevExpress.XtraRichEdit.UI.ToggleNumberingListItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleNumberingListItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
