' Stand-in for DevExpress.XtraRichEdit.UI.FloatingObjectSendBackwardItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class FloatingObjectSendBackwardItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
