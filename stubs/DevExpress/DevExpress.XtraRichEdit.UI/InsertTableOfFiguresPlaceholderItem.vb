' Stand-in for DevExpress.XtraRichEdit.UI.InsertTableOfFiguresPlaceholderItem: a rich-text ribbon command; a plain BarSubItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertTableOfFiguresPlaceholderItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
