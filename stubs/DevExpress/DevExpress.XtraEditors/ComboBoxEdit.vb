' Stand-in for DevExpress.XtraEditors.ComboBoxEdit: a text editor with a drop-down list of Properties.Items.
Namespace DevExpress.XtraEditors
    Public Class ComboBoxEdit
        Inherits PopupBaseEdit
        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler
        Private _lastIndex As Integer = -1
        Public Sub New()
            ' An empty column bound to SelectedIndex shows no choice (-1) instead of failing the binding.
            AddHandler DataBindings.CollectionChanged, Sub(s, e)
                                                           Dim b = TryCast(e.Element, System.Windows.Forms.Binding)
                                                           If b IsNot Nothing AndAlso b.PropertyName = "SelectedIndex" AndAlso b.NullValue Is Nothing Then b.NullValue = -1
                                                       End Sub
        End Sub
        Protected Overrides Function CreateRepositoryItem() As DevExpress.XtraEditors.Repository.RepositoryItem
            Return New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        End Function
        Public Shadows ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
            Get
                Return CType(MyBase.Properties, DevExpress.XtraEditors.Repository.RepositoryItemComboBox)
            End Get
        End Property
        Public Property SelectedIndex As Integer
            Get
                Dim v = EditValue
                If v Is Nothing OrElse IsDBNull(v) Then Return -1
                Dim i = Properties.Items.IndexOf(v)
                If i >= 0 Then Return i
                For j = 0 To Properties.Items.Count - 1
                    If Properties.Items(j) IsNot Nothing AndAlso String.Equals(Properties.Items(j).ToString(), v.ToString(), If(Properties.CaseSensitiveSearch, StringComparison.Ordinal, StringComparison.OrdinalIgnoreCase)) Then Return j
                Next
                Return -1
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= Properties.Items.Count Then
                    EditValue = Nothing
                Else
                    EditValue = Properties.Items(value)
                End If
            End Set
        End Property
        Public Property SelectedItem As Object
            Get
                Dim i = SelectedIndex
                If i < 0 Then Return Nothing
                Return Properties.Items(i)
            End Get
            Set(value As Object)
                EditValue = value
            End Set
        End Property
        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            Dim i = SelectedIndex
            If i <> _lastIndex Then
                _lastIndex = i
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                RaiseEvent SelectedValueChanged(Me, EventArgs.Empty)
                Properties.RaiseSelectedIndexChanged(Me, EventArgs.Empty)
            End If
        End Sub
        ''' <summary>
        ''' The drop-down here is a plain ContextMenuStrip of item texts, not the DevExpress popup
        ''' list, and it takes none of the popup settings in Properties.
        ''' </summary>
        Protected Overrides Function CreatePopup() As System.Windows.Forms.ToolStripDropDown
            Dim dd As New System.Windows.Forms.ContextMenuStrip()
            For i = 0 To Properties.Items.Count - 1
                Dim idx = i
                Dim it = dd.Items.Add(If(Properties.Items(i) Is Nothing, "", Properties.Items(i).ToString()))
                AddHandler it.Click, Sub() SetEditValueFromPick(Properties.Items(idx))
            Next
            Return dd
        End Function
    End Class
End Namespace
