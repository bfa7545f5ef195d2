' Stand-in for DevExpress.XtraRichEdit.UI.SetFloatingObjectTopCenterAlignmentItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetFloatingObjectTopCenterAlignmentItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
