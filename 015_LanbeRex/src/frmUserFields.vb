''' <summary>
''' A dialog for editing one record's Special rows: LoadandConnect loads and filters them, OK saves
''' the changes, Cancel discards the pending edit, and both buttons hide the form rather than close
''' it.
''' </summary>
Public Class frmUserFields
    Public Sub LoadandConnect(ByVal RecNo As Integer)

        Me.taSpecial.Fill(Me.MCMainDataSet.Special)

        ' The whole table is loaded first and this narrows only the bound view, so RecNo 42 gives
        ' the filter UniqueID = '42'.
        bsSpecial.Filter = "UniqueID = '" & RecNo.ToString & "'"


    End Sub

    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ' Commits the pending edit to the table first, so Update writes it to the database.
        Me.bsSpecial.EndEdit()
        Me.taSpecial.Update(Me.MCMainDataSet.Special)
        Me.Hide()
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.bsSpecial.CancelEdit()
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Hide()

    End Sub
End Class
