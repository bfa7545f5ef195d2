' Stand-in for DevExpress.XtraEditors.CheckedListBoxControl: a WinForms CheckedListBox with the designer's ISupportInitialize.
Namespace DevExpress.XtraEditors
    Public Class CheckedListBoxControl
        Inherits System.Windows.Forms.CheckedListBox
        Implements System.ComponentModel.ISupportInitialize
        Public Sub New()
            CheckOnClick = True
            Items = New DevExpress.XtraEditors.Controls.CheckedListBoxItemCollection(Me)
        End Sub
        ' The items as the DevExpress list gives them: each with its Value and CheckState.
        Public Shadows ReadOnly Property Items As DevExpress.XtraEditors.Controls.CheckedListBoxItemCollection
        Friend ReadOnly Property BaseItems As System.Windows.Forms.CheckedListBox.ObjectCollection
            Get
                Return MyBase.Items
            End Get
        End Property
        Public ReadOnly Property ItemCount As Integer
            Get
                Return Items.Count
            End Get
        End Property
        Public Property SortOrder As System.Windows.Forms.SortOrder
            Get
                Return If(Sorted, System.Windows.Forms.SortOrder.Ascending, System.Windows.Forms.SortOrder.None)
            End Get
            Set(value As System.Windows.Forms.SortOrder)
                ' Descending sorts ascending in this stub, since Sorted has no direction, and then
                ' reads back as Ascending, unlike DevExpress, which sorts the items in descending
                ' order.
                Sorted = value <> System.Windows.Forms.SortOrder.None
            End Set
        End Property
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
