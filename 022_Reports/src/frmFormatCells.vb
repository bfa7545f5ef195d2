''' <summary>
''' Format Cells dialog of the spreadsheet report: borders (sides marked by Tag "True", outline,
''' thickness, line style, colour), text and fill colours, and cell locking. The caller reads the
''' controls after ShowDialog returns OK; a colour is the BackColor of its button.
''' </summary>
Public Class frmFormatCells

    Private Sub frmFormatCells_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cboThickness.SelectedIndex = 0
        cboLineStyles.SelectedIndex = 0
    End Sub

    Private Sub Side_Click(sender As Object, e As EventArgs) Handles brTop.Click, brBottom.Click, brLeft.Click, brRight.Click, pbOutside.Click
        Dim btn As Button = CType(sender, Button)
        btn.Tag = If(CStr(btn.Tag) = "True", "False", "True")
        btn.FlatStyle = If(CStr(btn.Tag) = "True", FlatStyle.Flat, FlatStyle.Standard)
        ckUseBorder.Checked = True
    End Sub

    Private Sub Colour_Click(sender As Object, e As EventArgs) Handles BoxColor.Click, TextColor.Click, FillColor.Click
        Dim btn As Button = CType(sender, Button)
        Using dlg As New ColorDialog With {.Color = btn.BackColor}
            If dlg.ShowDialog() = DialogResult.OK Then
                btn.BackColor = dlg.Color
                If btn Is BoxColor Then ckUseBorder.Checked = True Else ckUseColors.Checked = True
            End If
        End Using
    End Sub
End Class
