' Stand-in for DevExpress.XtraRichEdit.UI.InsertTablesCaptionItems: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertTablesCaptionItems
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
