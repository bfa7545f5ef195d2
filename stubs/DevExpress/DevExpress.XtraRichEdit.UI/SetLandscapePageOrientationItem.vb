' Stand-in for DevExpress.XtraRichEdit.UI.SetLandscapePageOrientationItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetLandscapePageOrientationItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
