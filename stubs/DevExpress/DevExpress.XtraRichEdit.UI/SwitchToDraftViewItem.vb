' Stand-in for DevExpress.XtraRichEdit.UI.SwitchToDraftViewItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SwitchToDraftViewItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
