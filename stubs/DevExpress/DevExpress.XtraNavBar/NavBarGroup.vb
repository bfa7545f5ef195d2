' Stand-in for DevExpress.XtraNavBar.NavBarGroup: a captioned group of item links in a navigation bar.
Namespace DevExpress.XtraNavBar
    Public Class NavBarGroup
        Inherits ComponentCollectionItem
        Public Sub New()
            ItemLinks = New NavBarItemLinkCollection(Me)
        End Sub
        Public Sub New(caption As String)
            Me.New()
            Me.Caption = caption
        End Sub
        Public Property Caption As String = ""
        ''' <summary>
        ''' Expanded is only stored: this stub's bar shows every visible group's links whatever its
        ''' value, whereas a collapsed DevExpress group hides them.
        ''' </summary>
        Public Property Expanded As Boolean
        Public Property Visible As Boolean = True
        Public Property Hint As String = ""
        Public Property LargeImageIndex As Integer = -1
        Public Property SmallImageIndex As Integer = -1
        Public Property LargeImage As System.Drawing.Image
        Public Property SmallImage As System.Drawing.Image
        Public Property GroupStyle As Integer
        Public Property GroupClientHeight As Integer
        Public Property ControlContainer As System.Windows.Forms.Control
        Public Property Tag As Object
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property ItemLinks As NavBarItemLinkCollection
        Public Property NavBar As NavBarControl
    End Class
    ''' <summary>The links of a navigation group.</summary>
    Public Class NavBarItemLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavBarItemLink)
        Private ReadOnly _group As NavBarGroup
        Public Sub New(group As NavBarGroup)
            _group = group
        End Sub
        Public Sub AddRange(links As NavBarItemLink())
            For Each l In links
                MyBase.Add(l)
            Next
        End Sub
        Public Shadows Function Add(item As NavBarItem) As NavBarItemLink
            Dim l As New NavBarItemLink(item)
            MyBase.Add(l)
            Return l
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As NavBarItemLink)
            item.Group = _group
            MyBase.InsertItem(index, item)
        End Sub
    End Class
End Namespace
