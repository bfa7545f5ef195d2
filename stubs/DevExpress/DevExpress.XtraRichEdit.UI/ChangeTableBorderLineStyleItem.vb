' Stand-in for DevExpress.XtraRichEdit.UI.ChangeTableBorderLineStyleItem: a rich-text ribbon command; a plain BarEditItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeTableBorderLineStyleItem
        Inherits DevExpress.XtraBars.BarEditItem
    End Class
End Namespace
