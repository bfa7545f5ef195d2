' Stand-in for DevExpress.XtraBars.Ribbon.GalleryDropDown: a gallery drop-down; keeps its gallery and settings.
Namespace DevExpress.XtraBars.Ribbon
    Public Class GalleryDropDown
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize
        Public Sub New()
        End Sub
        ''' <summary>
        ''' The container is ignored here; the library adds the drop-down to it.
        ''' </summary>
        Public Sub New(container As System.ComponentModel.IContainer)
        End Sub
        Public ReadOnly Property Gallery As New BaseGallery()
        Public Property Ribbon As RibbonControl
        Public Property Name As String = ""
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
