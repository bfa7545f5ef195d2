' Stand-in for DevExpress.XtraEditors.ColorEdit: a button editor whose EditValue is a Color, chosen through a ColorDialog.
Namespace DevExpress.XtraEditors
    Public Class ColorEdit
        Inherits ButtonEdit
        Public Shadows ReadOnly Property Properties As New DevExpress.XtraEditors.Repository.RepositoryItemColorEdit()
        Public Property Color As System.Drawing.Color
            Get
                If TypeOf EditValue Is System.Drawing.Color Then Return CType(EditValue, System.Drawing.Color)
                Return System.Drawing.Color.Empty
            End Get
            Set(value As System.Drawing.Color)
                EditValue = value
            End Set
        End Property
        ''' <summary>
        ''' Any click opens a ColorDialog here; DevExpress ColorEdit opens its own color drop-down.
        ''' </summary>
        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Using d As New System.Windows.Forms.ColorDialog With {.Color = Color}
                If d.ShowDialog() = System.Windows.Forms.DialogResult.OK Then Color = d.Color
            End Using
        End Sub
    End Class
End Namespace
