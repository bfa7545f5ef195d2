' Stand-in for DevExpress.XtraBars.Ribbon.BaseGallery: the groups and layout settings of a gallery.
Namespace DevExpress.XtraBars.Ribbon
    Public Class BaseGallery
        Public ReadOnly Property Groups As New GalleryItemGroupCollection()
        Public Property ShowScrollBar As DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar
        Public Property AllowFilter As Boolean = True
        Public Property ImageSize As System.Drawing.Size
        Public Property ColumnCount As Integer
        Public Property RowCount As Integer
        Public Property ShowItemText As Boolean
        Public Property ItemCheckMode As Integer
        Public Property Images As Object
        Public Property ShowGroupCaption As Boolean = True
        Public Property ItemImageLocation As DevExpress.Utils.Locations
        Public Property ItemImageLayout As DevExpress.Utils.Drawing.ImageLayoutMode
        Public Property ItemImagePadding As DevExpress.Skins.SkinPaddingEdges
        Public Property ItemTextPadding As DevExpress.Skins.SkinPaddingEdges
        Public Property DrawImageBackground As Boolean
        Public Property FixedImageSize As Boolean
        Public Property ImageSrcSize As Integer
        Public ReadOnly Property Appearance As New GalleryAppearances()
        ''' <summary>
        ''' Nothing raises ItemClick in this stub; in DevExpress a click on a gallery item raises it
        ''' with GalleryItemClickEventArgs.
        ''' </summary>
        Public Event ItemClick As EventHandler
    End Class
    ''' <summary>The groups of a gallery.</summary>
    Public Class GalleryItemGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of GalleryItemGroup)
        Public Sub AddRange(groups As GalleryItemGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
    End Class
End Namespace
