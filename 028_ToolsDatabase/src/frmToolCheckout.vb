Imports DevExpress.XtraEditors

Public Class frmToolCheckout

    Private Sub btnSelectEmployee_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectEmployee.Click
        If frmEmployLookup.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtName.Tag = frmEmployLookup.Tag      'employee id reference
            txtName.Text = frmEmployLookup.btnAccept.Tag   'name of employeee
            txtReference.Text = frmEmployLookup.btnCancel.Tag  'id number of employee
        End If
        ' Read the tags before this; the next Select then builds a fresh default lookup.
        frmEmployLookup.Dispose()
    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        ' The designer gives Accept no DialogResult, so the caller gets OK from here.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub

End Class
