' Stand-in for DevExpress.XtraBars.Commands.CommandBarGalleryDropDown: a command gallery drop-down; keeps its settings.
Namespace DevExpress.XtraBars.Commands
    Public Class CommandBarGalleryDropDown
        Inherits DevExpress.XtraBars.Ribbon.GalleryDropDown
        Public Sub New()
        End Sub
        Public Sub New(container As System.ComponentModel.IContainer)
        End Sub
    End Class
End Namespace
