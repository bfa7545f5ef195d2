' Stand-in for DevExpress.XtraEditors.Controls.CheckedListBoxItem: one item of a CheckedListBoxControl, its value and check state.
Namespace DevExpress.XtraEditors.Controls
    Public Class CheckedListBoxItem
        Private ReadOnly owner As DevExpress.XtraEditors.CheckedListBoxControl
        Private ReadOnly index As Integer
        Friend Sub New(list As DevExpress.XtraEditors.CheckedListBoxControl, itemIndex As Integer)
            owner = list
            index = itemIndex
        End Sub
        ''' <summary>
        ''' This stub reads the value live from the owner's list at a fixed index, whereas the
        ''' library's item holds its own value.
        ''' </summary>
        Public ReadOnly Property Value As Object
            Get
                Return owner.BaseItems(index)
            End Get
        End Property
        Public Property CheckState As System.Windows.Forms.CheckState
            Get
                Return owner.GetItemCheckState(index)
            End Get
            Set(value As System.Windows.Forms.CheckState)
                owner.SetItemCheckState(index, value)
            End Set
        End Property
        Public Overrides Function ToString() As String
            Return CStr(Value)
        End Function
    End Class
End Namespace
