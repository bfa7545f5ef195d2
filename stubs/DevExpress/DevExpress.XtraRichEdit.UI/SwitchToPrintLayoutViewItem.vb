' Stand-in for DevExpress.XtraRichEdit.UI.SwitchToPrintLayoutViewItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SwitchToPrintLayoutViewItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
