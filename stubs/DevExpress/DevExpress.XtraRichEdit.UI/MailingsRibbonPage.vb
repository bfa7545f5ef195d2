' Stand-in for DevExpress.XtraRichEdit.UI.MailingsRibbonPage: a rich-text ribbon page; a plain RibbonPage.
Namespace DevExpress.XtraRichEdit.UI
    Public Class MailingsRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class
End Namespace
