Public Class frmUserFields

    Sub LoadandConnect(ByVal RecNo As Integer)
        taSpecial.Fill(MCMainDataSet.Special)
        ' Fill loads the whole table; the filter narrows the binding to the RecNo row.
        bsSpecial.Filter = "UniqueID = " & RecNo.ToString
    End Sub

    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        DialogResult = System.Windows.Forms.DialogResult.OK
        ' Commit pending text-box edits to the row first, or Update misses them.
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
