' Stand-in for DevExpress.XtraRichEdit.UI.SetParagraphHeadingLevelItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetParagraphHeadingLevelItem
        Inherits DevExpress.XtraBars.BarButtonItem
        Public Property OutlineLevel As Integer
    End Class
End Namespace
