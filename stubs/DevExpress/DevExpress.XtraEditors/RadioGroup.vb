' Stand-in for DevExpress.XtraEditors.RadioGroup: a column of WinForms radio buttons, one per Properties.Items entry;
' SelectedIndex is the checked one (or, before any choice, the first item whose Value equals EditValue).
Namespace DevExpress.XtraEditors
    Public Class RadioGroup
        Inherits BaseEdit
        Private _selectedIndex As Integer = -1
        Private ReadOnly _buttons As New List(Of System.Windows.Forms.RadioButton)
        Public Event SelectedIndexChanged As EventHandler
        Protected Overrides Function CreateRepositoryItem() As DevExpress.XtraEditors.Repository.RepositoryItem
            Return New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup()
        End Function
        Public Shadows ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
            Get
                Return CType(MyBase.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup)
            End Get
        End Property
        Public Overrides Sub OnPropertiesChanged()
            For Each b In _buttons
                Controls.Remove(b)
                b.Dispose()
            Next
            _buttons.Clear()
            Dim n As Integer = Properties.Items.Count
            For i As Integer = 0 To n - 1
                Dim idx As Integer = i
                Dim item = Properties.Items(i)
                Dim b As New System.Windows.Forms.RadioButton() With {.Text = item.Description, .Enabled = item.Enabled, .AutoSize = False}
                b.SetBounds(4, 4 + i * 24, Math.Max(Width - 8, 100), 22)
                AddHandler b.CheckedChanged, Sub(s, e)
                                                 If CType(s, System.Windows.Forms.RadioButton).Checked Then SelectedIndex = idx
                                             End Sub
                _buttons.Add(b)
                Controls.Add(b)
            Next
            If _selectedIndex >= 0 AndAlso _selectedIndex < _buttons.Count Then _buttons(_selectedIndex).Checked = True
        End Sub
        Public Property SelectedIndex As Integer
            Get
                ' Once an index has been chosen, the getter keeps returning it even if EditValue
                ' is later set to another item's value, unlike DevExpress RadioGroup, where
                ' SelectedIndex follows EditValue.
                If _selectedIndex >= 0 Then Return _selectedIndex
                For i As Integer = 0 To Properties.Items.Count - 1
                    If Object.Equals(Properties.Items(i).Value, EditValue) Then Return i
                Next
                Return -1
            End Get
            Set(value As Integer)
                If value = _selectedIndex Then Return
                _selectedIndex = value
                If value >= 0 AndAlso value < _buttons.Count Then _buttons(value).Checked = True
                If value >= 0 AndAlso value < Properties.Items.Count Then SetEditValueFromUser(Properties.Items(value).Value)
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            End Set
        End Property
    End Class
End Namespace
