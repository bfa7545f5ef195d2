' Stand-in for DevExpress.XtraEditors.SpinEdit: a numeric editor with up/down buttons; Value is a Decimal.
Namespace DevExpress.XtraEditors
    ''' <summary>
    ''' Text typed in is parsed as a Decimal, and IsFloatValue is read nowhere here, so a fraction
    ''' such as 2.5 is kept in this stub, unlike DevExpress, where IsFloatValue set to False limits
    ''' the editor to whole numbers.
    ''' </summary>
    Public Class SpinEdit
        Inherits ButtonEdit
        Public Event ValueChanged As EventHandler
        Public Sub New()
            MyBase.New()
            EditValue = 0D
        End Sub
        Protected Overrides Function CreateRepositoryItem() As DevExpress.XtraEditors.Repository.RepositoryItem
            Return New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        End Function
        Public Shadows ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
            Get
                Return CType(MyBase.Properties, DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit)
            End Get
        End Property
        Protected Overrides Function DefaultButtons() As DevExpress.XtraEditors.Controls.EditorButton()
            Return {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.SpinUp), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.SpinDown)}
        End Function
        Public Property Value As Decimal
            Get
                Dim v = EditValue
                If v Is Nothing OrElse IsDBNull(v) OrElse Not IsNumeric(v) Then Return 0D
                Return CDec(v)
            End Get
            Set(value As Decimal)
                EditValue = value
            End Set
        End Property
        Protected Overrides Function TryParseText(text As String, ByRef value As Object) As Boolean
            If Trim(text) = "" Then
                value = 0D
                Return True
            End If
            If IsNumeric(text) Then
                value = CDec(text)
                Return True
            End If
            Return False
        End Function
        Protected Overrides Sub OnClickButton(e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
            Dim p = Properties
            Dim v = Value
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.SpinUp OrElse e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Up Then v += p.Increment
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.SpinDown OrElse e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Down Then v -= p.Increment
            If p.MaxValue <> 0D OrElse p.MinValue <> 0D Then v = Math.Min(Math.Max(v, p.MinValue), p.MaxValue)
            Value = v
        End Sub
        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
