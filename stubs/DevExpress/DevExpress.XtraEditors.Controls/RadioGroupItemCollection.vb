' Stand-in for DevExpress.XtraEditors.Controls.RadioGroupItemCollection: the choices of a RadioGroup.
Namespace DevExpress.XtraEditors.Controls
    Public Class RadioGroupItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RadioGroupItem)
        Public Event CollectionChanged As EventHandler
        Public Sub AddRange(items As RadioGroupItem())
            For Each i In items
                MyBase.Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As RadioGroupItem)
            MyBase.InsertItem(index, item)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        ''' <summary>
        ''' Here Remove raises no CollectionChanged, whereas the library's Remove does.
        ''' </summary>
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
