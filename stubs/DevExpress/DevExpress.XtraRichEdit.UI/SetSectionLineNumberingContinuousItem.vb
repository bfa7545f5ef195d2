' Stand-in for DevExpress.XtraRichEdit.UI.SetSectionLineNumberingContinuousItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetSectionLineNumberingContinuousItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
