' Stand-in for DevExpress.XtraEditors.Controls.CheckedListBoxItemCollection: the items of a CheckedListBoxControl, kept in its WinForms list.
Namespace DevExpress.XtraEditors.Controls
    Public Class CheckedListBoxItemCollection
        Private ReadOnly owner As DevExpress.XtraEditors.CheckedListBoxControl
        Friend Sub New(list As DevExpress.XtraEditors.CheckedListBoxControl)
            owner = list
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return owner.BaseItems.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(index As Integer) As CheckedListBoxItem
            Get
                ' This stub builds a new wrapper on each read, whereas the library returns one
                ' stored item.
                Return New CheckedListBoxItem(owner, index)
            End Get
        End Property
        Public Function Add(value As Object) As Integer
            Return owner.BaseItems.Add(value)
        End Function
        Public Sub Clear()
            owner.BaseItems.Clear()
        End Sub
    End Class
End Namespace
