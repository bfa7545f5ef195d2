' Stand-in for DevExpress.XtraRichEdit.UI.ToggleBandedColumnsItem: a rich-text ribbon command; a plain BarCheckItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleBandedColumnsItem
        Inherits DevExpress.XtraBars.BarCheckItem
    End Class
End Namespace
