' Stand-in for DevExpress.XtraRichEdit.UI.SetModerateSectionPageMarginsItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetModerateSectionPageMarginsItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
