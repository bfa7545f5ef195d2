''' <summary>
''' Asks for a link's description and path (a file, folder or address); OK returns both in the text
''' boxes, Browse picks a file into the path.
''' </summary>
Public Class frmAttachments

    Private Sub btnBrowse_Click(sender As System.Object, e As System.EventArgs) Handles btnBrowse.Click
        Using dlg As New OpenFileDialog
            dlg.FileName = txtAttachPath.Text
            dlg.Filter = "All Files|*.*"
            If dlg.ShowDialog() = DialogResult.OK Then txtAttachPath.Text = dlg.FileName
        End Using
    End Sub

    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub

End Class
