' Stand-in for DevExpress.Snap.Extensions.SnapDockManager: the dock manager of the designer.
Namespace DevExpress.Snap.Extensions
    Public Class SnapDockManager
        Inherits DevExpress.XtraBars.Docking.DockManager
        Public Property SnapControl As DevExpress.Snap.SnapControl
        Public Sub New()
        End Sub
        Public Sub New(container As System.ComponentModel.IContainer)
        End Sub
    End Class
End Namespace
