''' <summary>
''' The label printing options window: sheet type (10 or 30 labels a sheet), the first label
''' position on the sheet, whether every label shows the current item, whether the whole sheet
''' is filled, and whether the selected items are cleared after printing; OK and Cancel.
''' </summary>
Public Class frmLabelOptions
    Inherits Form

    Friend WithEvents rb10per As New RadioButton With {.Text = "10 labels per sheet", .Checked = True, .AutoSize = True}
    Friend WithEvents rb30per As New RadioButton With {.Text = "30 labels per sheet", .AutoSize = True}
    Friend numFirst As New NumericUpDown With {.Minimum = 1, .Maximum = 30, .Value = 1}
    Friend ckAllSame As New CheckBox With {.Text = "All labels show the current item", .AutoSize = True}
    Friend ckAll As New CheckBox With {.Text = "Fill the whole sheet", .AutoSize = True}
    Friend ckClearSelected As New CheckBox With {.Text = "Clear the selected items after printing", .AutoSize = True}
    Friend picLabel As New PictureBox With {.Width = 200, .Height = 60, .SizeMode = PictureBoxSizeMode.Zoom, .BackColor = Color.White}
    Friend WithEvents btnOK As New Button With {.Text = "OK", .DialogResult = DialogResult.OK}
    Friend WithEvents btnCancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel}

    Public Sub New()
        Text = "Print Labels"
        Width = 360
        Height = 340
        StartPosition = FormStartPosition.CenterParent
        Dim panel As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown, .Padding = New Padding(8)}
        panel.Controls.Add(rb10per)
        panel.Controls.Add(rb30per)
        panel.Controls.Add(New Label With {.Text = "First label position", .AutoSize = True})
        panel.Controls.Add(numFirst)
        panel.Controls.Add(ckAllSame)
        panel.Controls.Add(ckAll)
        panel.Controls.Add(ckClearSelected)
        panel.Controls.Add(picLabel)
        Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36, .FlowDirection = FlowDirection.RightToLeft}
        buttons.Controls.Add(btnCancel)
        buttons.Controls.Add(btnOK)
        Controls.Add(panel)
        Controls.Add(buttons)
        AcceptButton = btnOK
        CancelButton = btnCancel
    End Sub

    Private Sub SheetChanged(sender As Object, e As EventArgs) Handles rb10per.CheckedChanged, rb30per.CheckedChanged
        numFirst.Maximum = If(rb30per.Checked, 30, 10)
    End Sub
End Class
