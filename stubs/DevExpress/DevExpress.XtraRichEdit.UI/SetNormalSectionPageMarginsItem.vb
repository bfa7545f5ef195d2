' Stand-in for DevExpress.XtraRichEdit.UI.SetNormalSectionPageMarginsItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetNormalSectionPageMarginsItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
