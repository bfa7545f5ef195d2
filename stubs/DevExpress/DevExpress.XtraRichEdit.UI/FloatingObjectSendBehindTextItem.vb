' Stand-in for DevExpress.XtraRichEdit.UI.FloatingObjectSendBehindTextItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class FloatingObjectSendBehindTextItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
