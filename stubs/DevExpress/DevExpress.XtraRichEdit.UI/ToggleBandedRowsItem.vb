' Stand-in for DevExpress.XtraRichEdit.UI.ToggleBandedRowsItem: a rich-text ribbon command; a plain BarCheckItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleBandedRowsItem
        Inherits DevExpress.XtraBars.BarCheckItem
    End Class
End Namespace
