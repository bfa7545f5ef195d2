' Stand-in for DevExpress.XtraRichEdit.UI.FloatingObjectBringForwardSubItem: a rich-text ribbon command; a plain BarSubItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class FloatingObjectBringForwardSubItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
