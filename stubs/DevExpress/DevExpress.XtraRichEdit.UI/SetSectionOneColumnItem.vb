' Stand-in for DevExpress.XtraRichEdit.UI.SetSectionOneColumnItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetSectionOneColumnItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
