' Stand-in for DevExpress.XtraRichEdit.UI.FloatingObjectSendBackwardSubItem: a rich-text ribbon command; a plain BarSubItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class FloatingObjectSendBackwardSubItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
