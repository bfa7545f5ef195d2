' Stand-in for DevExpress.XtraRichEdit.UI.SetSectionLineNumberingNoneItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetSectionLineNumberingNoneItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
