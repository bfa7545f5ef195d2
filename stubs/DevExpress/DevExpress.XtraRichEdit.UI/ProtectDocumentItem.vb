' Stand-in for DevExpress.XtraRichEdit.UI.ProtectDocumentItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ProtectDocumentItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
