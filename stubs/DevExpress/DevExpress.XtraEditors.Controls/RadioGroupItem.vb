' Stand-in for DevExpress.XtraEditors.Controls.RadioGroupItem: one choice of a RadioGroup (value, caption, enabled).
Namespace DevExpress.XtraEditors.Controls
    Public Class RadioGroupItem
        Public Sub New(value As Object, description As String, Optional enabled As Boolean = True)
            Me.Value = value
            Me.Description = description
            Me.Enabled = enabled
        End Sub
        Public Property Value As Object
        Public Property Description As String
        Public Property Enabled As Boolean
    End Class
End Namespace
