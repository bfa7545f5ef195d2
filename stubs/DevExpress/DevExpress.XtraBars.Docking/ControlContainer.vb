' Stand-in for DevExpress.XtraBars.Docking.ControlContainer: the client area of a dock panel.
Namespace DevExpress.XtraBars.Docking
    Public Class ControlContainer
        Inherits System.Windows.Forms.Panel
        Public Sub New()
            Dock = System.Windows.Forms.DockStyle.Fill
        End Sub
    End Class
End Namespace
