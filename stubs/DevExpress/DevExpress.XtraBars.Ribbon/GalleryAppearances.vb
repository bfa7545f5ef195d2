' Stand-in for DevExpress.XtraBars.Ribbon.GalleryAppearances (BaseGallery.Appearance): the looks of gallery item captions and descriptions; kept only.
Namespace DevExpress.XtraBars.Ribbon
    Public Class GalleryAppearances
        Public ReadOnly Property ItemCaptionAppearance As New StateAppearances()
        Public ReadOnly Property ItemDescriptionAppearance As New StateAppearances()
    End Class
End Namespace
