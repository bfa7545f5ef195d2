' Stand-in for DevExpress.Snap.Extensions.UI.MailMergeCurrentRecordRibbonPageGroup: a ribbon page group.
Namespace DevExpress.Snap.Extensions.UI
    Public Class MailMergeCurrentRecordRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
