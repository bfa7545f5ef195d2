' Stand-in for DevExpress.XtraRichEdit.UI.ToggleLinkToPreviousItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleLinkToPreviousItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
