' Stand-in for DevExpress.XtraBars.Ribbon.GalleryItemGroup: a captioned set of gallery items.
Namespace DevExpress.XtraBars.Ribbon
    Public Class GalleryItemGroup
        Public Property Caption As String = ""
        Public Property Visible As Boolean = True
        Public ReadOnly Property Items As New GalleryItemCollection()
    End Class
    ''' <summary>The items of a gallery group.</summary>
    Public Class GalleryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of GalleryItem)
        Public Sub AddRange(items As GalleryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class
End Namespace
