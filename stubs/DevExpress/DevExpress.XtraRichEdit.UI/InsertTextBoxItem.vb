' Stand-in for DevExpress.XtraRichEdit.UI.InsertTextBoxItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertTextBoxItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
