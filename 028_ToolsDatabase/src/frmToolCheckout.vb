' Lets the user pick an employee through a lookup, fills the name fields with the choice and keeps
' its id in txtName.Tag, then returns OK so the caller can read them.
Imports DevExpress.XtraEditors

Public Class frmToolCheckout

    Private Sub btnSelectEmployee_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectEmployee.Click
        Dim lu As New zalsaRex.clsLookups
        ' Fields change only when the lookup returns 1; any other result keeps the earlier
        ' selection.
        If lu.ShowEmployees(ToolsData.MainConnect(), True, True, "") = 1 Then
            txtName.Tag = lu.recUID      'employee id reference
            txtName.Text = lu.recName   'name of employeee
            txtReference.Text = lu.recRef  'id number of employee
        End If
    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        ' The form is hidden rather than closed, so its fields stay readable by the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub

End Class
