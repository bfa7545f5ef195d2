' Stand-in for DevExpress.XtraRichEdit.UI.InsertFiguresCaptionItems: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertFiguresCaptionItems
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
