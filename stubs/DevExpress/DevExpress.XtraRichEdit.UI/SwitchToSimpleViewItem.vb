' Stand-in for DevExpress.XtraRichEdit.UI.SwitchToSimpleViewItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SwitchToSimpleViewItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
