' Stand-in for DevExpress.XtraEditors.Controls.ComboBoxItemCollection: the items of a ComboBoxEdit.
Namespace DevExpress.XtraEditors.Controls
    Public Class ComboBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of Object)
        Public Event CollectionChanged As EventHandler
        Public Shadows Function Add(item As Object) As Integer
            MyBase.Add(item)
            Return Count - 1
        End Function
        Public Sub AddRange(items As Object())
            For Each i In items
                MyBase.Add(i)
            Next
        End Sub
        Public Sub AddRange(items As ICollection)
            For Each i In items
                MyBase.Add(i)
            Next
        End Sub
        ''' <summary>
        ''' BeginUpdate and EndUpdate are empty here, so each Add still raises CollectionChanged at
        ''' once, whereas the library holds the event until EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
