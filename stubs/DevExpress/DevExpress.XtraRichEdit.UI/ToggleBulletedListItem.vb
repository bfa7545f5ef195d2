' Stand-in for DevExpress.XtraRichEdit.UI.ToggleBulletedListItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleBulletedListItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
