' Stand-in for DevExpress.XtraRichEdit.UI.SetFloatingObjectMiddleCenterAlignmentItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetFloatingObjectMiddleCenterAlignmentItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
