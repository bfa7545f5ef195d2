' Stand-in for DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit: check box settings (caption, checked/unchecked values).
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private _caption As String = "Check"
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                Changed()
            End Set
        End Property
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property ValueGrayed As Object
        Public Property AllowGrayed As Boolean
        Public Property CheckStyle As DevExpress.XtraEditors.Controls.CheckStyles
        Public Property GlyphAlignment As DevExpress.Utils.HorzAlignment
        Public Property RadioGroupIndex As Integer = -1
        Public Property NullStyle As Integer
        Public Property PictureChecked As System.Drawing.Image
        Public Property PictureUnchecked As System.Drawing.Image
        Public Property CheckedChangedRaisesEditValue As Boolean
        Public Event CheckedChanged As EventHandler
        Friend Sub RaiseCheckedChanged(sender As Object, e As EventArgs)
            RaiseEvent CheckedChanged(sender, e)
        End Sub
    End Class
End Namespace
