' Stand-in for DevExpress.XtraBars.BarDockControl: a form edge area that hosts the strips of the bars docked there.
Namespace DevExpress.XtraBars
    Public Class BarDockControl
        Inherits System.Windows.Forms.Panel
        Public Sub New()
        End Sub
        Public Property Manager As BarManager
        Public Property DockStyle As BarDockStyle
    End Class
End Namespace
