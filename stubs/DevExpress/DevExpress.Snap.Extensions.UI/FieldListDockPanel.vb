' Stand-in for DevExpress.Snap.Extensions.UI.FieldListDockPanel: the designer field-list panel.
Namespace DevExpress.Snap.Extensions.UI
    Public Class FieldListDockPanel
        Inherits DevExpress.XtraBars.Docking.DockPanel
        Public Property SnapControl As DevExpress.Snap.SnapControl
    End Class
End Namespace
