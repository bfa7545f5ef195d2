' Stand-in for DevExpress.XtraRichEdit.UI.InsertTableOfEquationsItems: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertTableOfEquationsItems
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
