' Stand-in for DevExpress.XtraRichEdit.UI.InsertTableOfFiguresItems: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertTableOfFiguresItems
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
