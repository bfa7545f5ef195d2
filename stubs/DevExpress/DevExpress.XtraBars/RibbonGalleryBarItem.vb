' Stand-in for DevExpress.XtraBars.RibbonGalleryBarItem: a ribbon item holding a gallery; shown as its caption.
Namespace DevExpress.XtraBars
    Public Class RibbonGalleryBarItem
        Inherits BarItem
        Public ReadOnly Property Gallery As New DevExpress.XtraBars.Ribbon.BaseGallery()
        Public Property GalleryDropDown As Object
    End Class
End Namespace
