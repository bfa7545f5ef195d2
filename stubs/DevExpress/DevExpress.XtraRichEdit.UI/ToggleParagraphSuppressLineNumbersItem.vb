' Stand-in for DevExpress.XtraRichEdit.UI.ToggleParagraphSuppressLineNumbersItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleParagraphSuppressLineNumbersItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
