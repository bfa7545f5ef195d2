' Stand-in for DevExpress.XtraRichEdit.UI.ChangeParagraphBackColorItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeParagraphBackColorItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
