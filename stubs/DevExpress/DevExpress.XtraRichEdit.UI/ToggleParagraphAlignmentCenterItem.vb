' Stand-in for DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentCenterItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleParagraphAlignmentCenterItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
