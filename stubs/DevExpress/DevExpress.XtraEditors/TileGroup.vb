' Stand-in for DevExpress.XtraEditors.TileGroup: a group of tiles in a TileControl.
Namespace DevExpress.XtraEditors
    Public Class TileGroup
        Public Sub New()
            Items = New TileItemCollection(Me)
        End Sub
        Public Property Text As String = ""
        Public Property Name As String = ""
        Public Property Visible As Boolean = True
        Public ReadOnly Property Items As TileItemCollection
        Public Property Control As TileControl
    End Class
    ''' <summary>The tiles of a group; changes rebuild the control.</summary>
    Public Class TileItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of TileItem)
        Private ReadOnly _group As TileGroup
        Public Sub New(group As TileGroup)
            _group = group
        End Sub
        Public Sub AddRange(items As TileItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As TileItem)
            item.Group = _group
            MyBase.InsertItem(index, item)
            If _group.Control IsNot Nothing Then _group.Control.Rebuild()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            If _group.Control IsNot Nothing Then _group.Control.Rebuild()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If _group.Control IsNot Nothing Then _group.Control.Rebuild()
        End Sub
    End Class
End Namespace
