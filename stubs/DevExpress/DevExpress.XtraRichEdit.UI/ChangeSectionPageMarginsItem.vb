' Stand-in for DevExpress.XtraRichEdit.UI.ChangeSectionPageMarginsItem: a rich-text ribbon command; a plain BarSubItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeSectionPageMarginsItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
