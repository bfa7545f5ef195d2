' Stand-in for DevExpress.Snap.Extensions.UI.GalleryChangeTableCellStyleItem: a ribbon gallery item.
Namespace DevExpress.Snap.Extensions.UI
    Public Class GalleryChangeTableCellStyleItem
        Inherits DevExpress.XtraBars.RibbonGalleryBarItem
        Public Property CurrentCellStyle As Object
        Public Property CurrentItem As Object
        Public Property CurrentItemCellStyle As Object
        Public Property DeleteItemLink As Object
        Public Property ModifyItemLink As Object
        Public Property NewItemLink As Object
        Public Property PopupGallery As Object
    End Class
End Namespace
