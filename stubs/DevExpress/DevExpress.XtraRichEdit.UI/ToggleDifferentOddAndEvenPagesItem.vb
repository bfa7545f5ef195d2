' Stand-in for DevExpress.XtraRichEdit.UI.ToggleDifferentOddAndEvenPagesItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleDifferentOddAndEvenPagesItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
