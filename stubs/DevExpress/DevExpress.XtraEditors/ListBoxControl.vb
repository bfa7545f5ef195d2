' Stand-in for DevExpress.XtraEditors.ListBoxControl (DevExpress is not served): a WinForms ListBox,
' with the ISupportInitialize the designers call.
Namespace DevExpress.XtraEditors
    Public Class ListBoxControl
        Inherits System.Windows.Forms.ListBox
        Implements System.ComponentModel.ISupportInitialize

        ' Without a data source the selected value is the selected item, as the DevExpress list gives it.
        Public Shadows Property SelectedValue As Object
            Get
                If DataSource Is Nothing Then Return SelectedItem
                Return MyBase.SelectedValue
            End Get
            Set(value As Object)
                If DataSource Is Nothing Then SelectedItem = value Else MyBase.SelectedValue = value
            End Set
        End Property

        Public ReadOnly Property ItemCount As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
