' Stand-in for DevExpress.Snap.Extensions.UI.ReportExplorerDockPanel: the designer report-explorer panel.
Namespace DevExpress.Snap.Extensions.UI
    Public Class ReportExplorerDockPanel
        Inherits DevExpress.XtraBars.Docking.DockPanel
        Public Property SnapControl As DevExpress.Snap.SnapControl
    End Class
End Namespace
