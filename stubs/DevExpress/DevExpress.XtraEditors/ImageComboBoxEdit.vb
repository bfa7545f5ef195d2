' Stand-in for DevExpress.XtraEditors.ImageComboBoxEdit: a combo whose EditValue is the chosen item's Value, showing its Description.
Namespace DevExpress.XtraEditors
    Public Class ImageComboBoxEdit
        Inherits ComboBoxEdit
        Public Sub New()
            MyBase.New()
            Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        End Sub
        Protected Overrides Function CreateRepositoryItem() As DevExpress.XtraEditors.Repository.RepositoryItem
            Return New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        End Function
        Public Shadows ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
            Get
                Return CType(MyBase.Properties, DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox)
            End Get
        End Property
        Public Shadows Property SelectedIndex As Integer
            Get
                Dim it = Properties.GetItem(EditValue)
                Return If(it Is Nothing, -1, Properties.Items.IndexOf(it))
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= Properties.Items.Count Then
                    EditValue = Nothing
                Else
                    EditValue = CType(Properties.Items(value), DevExpress.XtraEditors.Controls.ImageComboBoxItem).Value
                End If
            End Set
        End Property
        Public Shadows Property SelectedItem As Object
            Get
                Return Properties.GetItem(EditValue)
            End Get
            Set(value As Object)
                Dim it = TryCast(value, DevExpress.XtraEditors.Controls.ImageComboBoxItem)
                EditValue = If(it Is Nothing, value, it.Value)
            End Set
        End Property
        Protected Overrides Function FormatValue(value As Object) As String
            Dim it = Properties.GetItem(value)
            If it IsNot Nothing Then Return it.Description
            Return MyBase.FormatValue(value)
        End Function
        Protected Overrides Function TryParseText(text As String, ByRef value As Object) As Boolean
            For Each o In Properties.Items
                Dim it = TryCast(o, DevExpress.XtraEditors.Controls.ImageComboBoxItem)
                If it IsNot Nothing AndAlso it.Description = text Then
                    value = it.Value
                    Return True
                End If
            Next
            Return False
        End Function
        ''' <summary>
        ''' The drop-down lists descriptions as plain menu entries with no images, unlike the
        ''' DevExpress image combo popup.
        ''' </summary>
        Protected Overrides Function CreatePopup() As System.Windows.Forms.ToolStripDropDown
            Dim dd As New System.Windows.Forms.ContextMenuStrip()
            For Each o In Properties.Items
                Dim it = TryCast(o, DevExpress.XtraEditors.Controls.ImageComboBoxItem)
                If it Is Nothing Then Continue For
                Dim mi = dd.Items.Add(it.Description)
                AddHandler mi.Click, Sub() SetEditValueFromPick(it.Value)
            Next
            Return dd
        End Function
    End Class
End Namespace
