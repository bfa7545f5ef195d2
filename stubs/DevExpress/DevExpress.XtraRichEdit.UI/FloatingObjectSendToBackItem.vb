' Stand-in for DevExpress.XtraRichEdit.UI.FloatingObjectSendToBackItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class FloatingObjectSendToBackItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
