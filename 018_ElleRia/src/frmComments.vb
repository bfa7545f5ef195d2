' Accepting sets the dialog result to OK and hides the form rather than disposing it, so the
' caller can still read the form afterwards.
Imports DevExpress.XtraEditors

Public Class frmComments

    Private Sub btnAccept_Click(sender As System.Object, e As System.EventArgs) Handles btnAccept.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub

End Class
