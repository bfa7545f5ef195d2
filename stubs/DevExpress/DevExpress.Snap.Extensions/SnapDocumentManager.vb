' Stand-in for DevExpress.Snap.Extensions.SnapDocumentManager: a document manager; keeps its settings.
Namespace DevExpress.Snap.Extensions
    Public Class SnapDocumentManager
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize
        Public Property ClientControl As System.Windows.Forms.Control
        Public Property View As DevExpress.XtraBars.Docking2010.Views.BaseView
        Public ReadOnly Property ViewCollection As New DevExpress.XtraBars.Docking2010.Views.BaseViewCollection()
        Public Property ShowThumbnailsInTaskBar As DevExpress.Utils.DefaultBoolean
        Public Property MdiParent As System.Windows.Forms.Form
        Public Property ContainerControl As System.Windows.Forms.ContainerControl
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Public Sub New()
        End Sub
        ''' <summary>
        ''' The container is ignored, so the manager is never added to it, while the DevExpress
        ''' constructor adds the component to the container.
        ''' </summary>
        Public Sub New(container As System.ComponentModel.IContainer)
        End Sub
    End Class
End Namespace
