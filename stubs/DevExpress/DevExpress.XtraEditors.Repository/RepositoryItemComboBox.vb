' Stand-in for DevExpress.XtraEditors.Repository.RepositoryItemComboBox: combo box settings (Items, rows, sorting).
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase
        Public Sub New()
            AddHandler Items.CollectionChanged, Sub() Changed()
        End Sub
        Public ReadOnly Property Items As New DevExpress.XtraEditors.Controls.ComboBoxItemCollection()
        Public Property DropDownRows As Integer = 7
        Public Property Sorted As Boolean
        Public Property CaseSensitiveSearch As Boolean
        Public Property ImmediatePopup As Boolean
        Public Property EditValueChangedFiringMode As DevExpress.XtraEditors.Controls.EditValueChangedFiringMode
        Public Property HighlightedItemStyle As Integer
        Public Property UseCtrlScroll As Boolean
        Public Property CycleOnDblClick As Boolean = True
        Public Property AllowDropDownWhenReadOnly As DevExpress.Utils.DefaultBoolean
        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler
        Friend Sub RaiseSelectedIndexChanged(sender As Object, e As EventArgs)
            RaiseEvent SelectedIndexChanged(sender, e)
            RaiseEvent SelectedValueChanged(sender, e)
        End Sub
    End Class
End Namespace
