''' <summary>
''' The barcode designer window: the barcode text (editable), the item's description and the drawn
''' Code 39 image, with OK and Cancel.
''' </summary>
Public Class frmBarcodeDesigner
    Inherits Form

    Friend WithEvents txtBarText As New TextBox With {.Dock = DockStyle.Top}
    Friend lblDescription As New Label With {.Dock = DockStyle.Top, .Height = 24, .TextAlign = ContentAlignment.MiddleCenter}
    Friend picBarcode As New PictureBox With {.Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.CenterImage, .BackColor = Color.White}
    ''' <summary>
    ''' Because the button's DialogResult is set, a click closes ShowDialog with that result; no
    ''' click handler is needed.
    ''' </summary>
    Friend WithEvents btnOK As New Button With {.Text = "OK", .DialogResult = DialogResult.OK}
    Friend WithEvents btnCancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel}

    Public Sub New()
        Text = "Barcode Designer"
        Width = 420
        Height = 260
        StartPosition = FormStartPosition.CenterParent
        Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36, .FlowDirection = FlowDirection.RightToLeft}
        buttons.Controls.Add(btnCancel)
        buttons.Controls.Add(btnOK)
        ' The Fill control is added first, so it is docked last. The buttons take the bottom, the
        ' text box and the description take the top, and the picture gets only the space that is
        ' left.
        Controls.Add(picBarcode)
        Controls.Add(lblDescription)
        Controls.Add(txtBarText)
        Controls.Add(buttons)
        AcceptButton = btnOK
        CancelButton = btnCancel
    End Sub

    Public Sub LoadBarcode(ByVal BarcodeText As String, ByVal Description As String)
        lblDescription.Text = Description
        txtBarText.Text = BarcodeText
        DrawBarcode()
    End Sub

    Private Sub DrawBarcode()
        picBarcode.Image = clsBarcodes.DrawCode39(txtBarText.Text)
        ' OK is enabled only when the text can be drawn as Code 39. So an OK result gives
        ' ShowDesigner an image to return.
        btnOK.Enabled = picBarcode.Image IsNot Nothing
    End Sub

    ''' <summary>
    ''' Each edit redraws the barcode, so the picture and the OK button always match the current
    ''' text.
    ''' </summary>
    Private Sub txtBarText_TextChanged(sender As Object, e As EventArgs) Handles txtBarText.TextChanged
        DrawBarcode()
    End Sub
End Class
