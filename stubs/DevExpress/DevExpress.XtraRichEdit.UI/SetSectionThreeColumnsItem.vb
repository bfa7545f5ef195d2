' Stand-in for DevExpress.XtraRichEdit.UI.SetSectionThreeColumnsItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetSectionThreeColumnsItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
