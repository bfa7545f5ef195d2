' Stand-in for DevExpress.XtraEditors.PictureEdit: shows an image (hosting a PictureBox); EditValue is an Image or image bytes.
Namespace DevExpress.XtraEditors
    Public Class PictureEdit
        Inherits BaseEdit
        Protected Box As System.Windows.Forms.PictureBox
        Public Sub New()
            MyBase.New()
            Box = New System.Windows.Forms.PictureBox() With {.Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.Zoom}
            AddHandler Box.Click, Sub(s, e) OnClick(e)
            AddHandler Box.DoubleClick, Sub(s, e) OnDoubleClick(e)
            Controls.Add(Box)
        End Sub
        Protected Overrides Function CreateRepositoryItem() As DevExpress.XtraEditors.Repository.RepositoryItem
            Return New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        End Function
        Public Shadows ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
            Get
                Return CType(MyBase.Properties, DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit)
            End Get
        End Property
        Public Overrides Sub OnPropertiesChanged()
            If Box Is Nothing Then Return
            Select Case Properties.SizeMode
                Case DevExpress.XtraEditors.Controls.PictureSizeMode.Clip : Box.SizeMode = PictureBoxSizeMode.Normal
                ' StretchHorizontal and StretchVertical stretch both ways here, and every mode but
                ' Clip and the stretches zooms, unlike DevExpress PictureEdit.
                Case DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch, DevExpress.XtraEditors.Controls.PictureSizeMode.StretchHorizontal, DevExpress.XtraEditors.Controls.PictureSizeMode.StretchVertical : Box.SizeMode = PictureBoxSizeMode.StretchImage
                Case Else : Box.SizeMode = PictureBoxSizeMode.Zoom
            End Select
        End Sub
        ''' <summary>The image shown; a bound Image may also be handed image bytes or DBNull from a data column.</summary>
        Public Property Image As Object
            Get
                Return Box.Image
            End Get
            Set(value As Object)
                EditValue = value
            End Set
        End Property
        Protected Overrides Sub UpdateDisplay()
            Dim v = EditValue
            If v Is Nothing OrElse IsDBNull(v) Then
                Box.Image = Nothing
            ElseIf TypeOf v Is System.Drawing.Image Then
                Box.Image = CType(v, System.Drawing.Image)
            ElseIf TypeOf v Is Byte() Then
                Try
                    Box.Image = System.Drawing.Image.FromStream(New IO.MemoryStream(CType(v, Byte())))
                Catch
                    Box.Image = Nothing
                End Try
            End If
        End Sub
        Public Sub LoadImage()
            Using d As New OpenFileDialog() With {.Filter = "Images|*.bmp;*.jpg;*.jpeg;*.png;*.gif|All Files|*.*"}
                If d.ShowDialog() = DialogResult.OK Then
                    ' The user's pick is shown and goes to the bound column, as a user's edit does.
                    EditValue = System.Drawing.Image.FromFile(d.FileName)
                    SetEditValueFromUser(EditValue)
                End If
            End Using
        End Sub
        Public Sub Clear()
            EditValue = Nothing
        End Sub
    End Class
End Namespace
