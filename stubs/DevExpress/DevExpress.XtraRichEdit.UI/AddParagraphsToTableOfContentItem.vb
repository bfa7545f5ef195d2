' Stand-in for DevExpress.XtraRichEdit.UI.AddParagraphsToTableOfContentItem: a rich-text ribbon command; a plain BarSubItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class AddParagraphsToTableOfContentItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
