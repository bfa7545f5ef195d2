Public Class frmNewDoc

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' Whitespace-only names count as empty.
        If Trim(txtDocName.Text) = "" Then
            MessageBox.Show("You must provide a name for your document", "New Document", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' btnSelect's DialogResult of OK would close the form; None keeps it open.
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub
End Class
