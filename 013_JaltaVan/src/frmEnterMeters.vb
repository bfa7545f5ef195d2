''' <summary>
''' Fills the equipment table on open and, on accept, writes the edits back through the table
''' adapter before hiding the form.
''' </summary>
Public Class frmEnterMeters
    Private HasChanges As Boolean

    Private Sub frmEnterMeters_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        taEquipment.Fill(MCMainDataSet.Equipment)
    End Sub

    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        ' Caller sees OK only when saving succeeds.
        Try
            ' Commits the current row's pending edit into the dataset first, otherwise Update
            ' would not send it.
            bsAssets.EndEdit()
            taEquipment.Update(MCMainDataSet.Equipment)
            HasChanges = False
            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Keeps the form shown so the edits can be corrected and retried.
            Exit Sub
        End Try
        Me.Hide()
    End Sub

End Class
