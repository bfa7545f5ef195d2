' Stands in for FarPoint.Win.Spread.DefaultSpreadSkins (FarPoint Spread): the named built-in sheet skins.
Namespace FarPoint.Win.Spread
    ''' <summary>
    ''' Each is built from one color, unlike the library's fully styled skins.
    ''' </summary>
    Public Class DefaultSpreadSkins
        Public Shared ReadOnly Property [Default] As New SpreadSkin(Color.White)
        Public Shared ReadOnly Property Newspaper As New SpreadSkin(Color.FromArgb(250, 248, 240))
        Public Shared ReadOnly Property ArcticSea As New SpreadSkin(Color.FromArgb(235, 245, 250))
        Public Shared ReadOnly Property Metallic As New SpreadSkin(Color.FromArgb(235, 235, 240))
        Public Shared ReadOnly Property Grayscale As New SpreadSkin(Color.FromArgb(240, 240, 240))
        Public Shared ReadOnly Property Rose As New SpreadSkin(Color.FromArgb(252, 238, 242))
        Public Shared ReadOnly Property Shamrock As New SpreadSkin(Color.FromArgb(236, 248, 236))
    End Class
End Namespace
