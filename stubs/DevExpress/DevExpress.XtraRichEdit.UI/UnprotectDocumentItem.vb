' Stand-in for DevExpress.XtraRichEdit.UI.UnprotectDocumentItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class UnprotectDocumentItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
