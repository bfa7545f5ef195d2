' Stand-in for DevExpress.XtraRichEdit.UI.SetSectionTwoColumnsItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetSectionTwoColumnsItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
