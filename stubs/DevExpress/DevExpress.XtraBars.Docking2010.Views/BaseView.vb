' Stand-in for DevExpress.XtraBars.Docking2010.Views.BaseView: a document-manager view; keeps its settings.
Namespace DevExpress.XtraBars.Docking2010.Views
    Public Class BaseView
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize
        Public Sub New()
        End Sub
        ''' <summary>
        ''' The container is ignored here; the library adds the view to it.
        ''' </summary>
        Public Sub New(container As System.ComponentModel.IContainer)
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
