' Stand-in for DevExpress.XtraRichEdit.UI.SetSectionLineNumberingRestartNewPageItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetSectionLineNumberingRestartNewPageItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
