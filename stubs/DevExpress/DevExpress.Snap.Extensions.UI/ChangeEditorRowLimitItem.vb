' Stand-in for DevExpress.Snap.Extensions.UI.ChangeEditorRowLimitItem: a ribbon command; a plain BarEditItem.
Namespace DevExpress.Snap.Extensions.UI
    Public Class ChangeEditorRowLimitItem
        Inherits DevExpress.XtraBars.BarEditItem
    End Class
End Namespace
