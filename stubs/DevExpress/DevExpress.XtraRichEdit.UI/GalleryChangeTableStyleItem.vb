' Stand-in for DevExpress.XtraRichEdit.UI.GalleryChangeTableStyleItem: a rich-text ribbon command; a plain RibbonGalleryBarItem.
Namespace DevExpress.XtraRichEdit.UI
    ''' <summary>
    ''' Holds seven auto-properties typed Object that only store whatever is assigned to them.
    ''' </summary>
    Public Class GalleryChangeTableStyleItem
        Inherits DevExpress.XtraBars.RibbonGalleryBarItem
        Public Property CurrentItem As Object
        Public Property CurrentItemStyle As Object
        Public Property CurrentStyle As Object
        Public Property DeleteItemLink As Object
        Public Property ModifyItemLink As Object
        Public Property NewItemLink As Object
        Public Property PopupGallery As Object
    End Class
End Namespace
