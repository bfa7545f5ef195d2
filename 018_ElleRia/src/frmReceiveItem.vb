''' <summary>
''' Dialog whose accept and cancel buttons set DialogResult and hide the form, while a checkbox
''' switches whether the cost-update group can be edited.
''' </summary>
Public Class frmReceiveItem

    Private Sub ckUpdateCosts_CheckedChanged(sender As Object, e As EventArgs) Handles ckUpdateCosts.CheckedChanged
        GroupControl2.Enabled = ckUpdateCosts.Checked
    End Sub

    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        ' A caller of ShowDialog gets OK from this button and Cancel from the other.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub


End Class
