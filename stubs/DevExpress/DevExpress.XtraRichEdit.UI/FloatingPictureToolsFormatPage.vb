' Stand-in for DevExpress.XtraRichEdit.UI.FloatingPictureToolsFormatPage: a rich-text ribbon page; a plain RibbonPage.
Namespace DevExpress.XtraRichEdit.UI
    Public Class FloatingPictureToolsFormatPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class
End Namespace
