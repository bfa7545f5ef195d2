' Stand-in for DevExpress.XtraRichEdit.UI.UndoItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class UndoItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
