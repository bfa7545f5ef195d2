' Stand-in for DevExpress.XtraRichEdit.UI.SetSectionLineNumberingRestartNewSectionItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetSectionLineNumberingRestartNewSectionItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
