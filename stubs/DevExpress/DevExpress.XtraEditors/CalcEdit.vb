' Stand-in for DevExpress.XtraEditors.CalcEdit: a numeric editor (typed value); Value is a Decimal.
Namespace DevExpress.XtraEditors
    Public Class CalcEdit
        Inherits PopupBaseEdit
        Public Event ValueChanged As EventHandler
        Public Sub New()
            MyBase.New()
            EditValue = 0D
        End Sub
        Protected Overrides Function CreateRepositoryItem() As DevExpress.XtraEditors.Repository.RepositoryItem
            Return New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        End Function
        Public Shadows ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
            Get
                Return CType(MyBase.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit)
            End Get
        End Property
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
        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
