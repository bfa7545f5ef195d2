' Stand-in for DevExpress.XtraRichEdit.UI.SetPortraitPageOrientationItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetPortraitPageOrientationItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
