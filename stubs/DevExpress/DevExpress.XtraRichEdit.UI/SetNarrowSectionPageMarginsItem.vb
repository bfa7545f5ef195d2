' Stand-in for DevExpress.XtraRichEdit.UI.SetNarrowSectionPageMarginsItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetNarrowSectionPageMarginsItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
