' Stand-in for DevExpress.XtraRichEdit.UI.SetWideSectionPageMarginsItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetWideSectionPageMarginsItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
