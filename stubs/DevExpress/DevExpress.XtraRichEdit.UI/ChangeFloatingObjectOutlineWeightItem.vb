' Stand-in for DevExpress.XtraRichEdit.UI.ChangeFloatingObjectOutlineWeightItem: a rich-text ribbon command; a plain BarEditItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeFloatingObjectOutlineWeightItem
        Inherits DevExpress.XtraBars.BarEditItem
    End Class
End Namespace
