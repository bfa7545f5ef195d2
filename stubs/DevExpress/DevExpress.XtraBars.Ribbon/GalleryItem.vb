' Stand-in for DevExpress.XtraBars.Ribbon.GalleryItem: one entry of a gallery.
Namespace DevExpress.XtraBars.Ribbon
    Public Class GalleryItem
        Public Sub New()
        End Sub
        Public Property Caption As String = ""
        Public Property Description As String = ""
        Public Property Image As System.Drawing.Image
        Public Property Tag As Object
        Public Property Checked As Boolean
        Public Property Visible As Boolean = True
        Public Property Hint As String = ""
        Public Property ImageIndex As Integer = -1
    End Class
End Namespace
