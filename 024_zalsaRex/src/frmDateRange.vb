' Lets the user pick a start and end date, pulls the end up to the start whenever either editor
' makes the range backwards, and reports OK or Cancel through DialogResult.
Imports DevExpress.XtraEditors.Controls
Public Class frmDateRange

    Private Sub ValidateDates()
        ' verify start date less than end date
        If IsDate(dateStart.EditValue) And IsDate(dateEnd.EditValue) Then
            ' Only the date parts are compared; a later start moves the end to match, and the
            ' change event this raises re-runs the check, which then finds the dates equal.
            If DateValue(dateStart.EditValue) > DateValue(dateEnd.EditValue) Then
                dateEnd.EditValue = dateStart.EditValue
            End If
        End If
    End Sub

    Private Sub frmDateRange_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub dateStart_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles dateStart.EditValueChanged
        ValidateDates()
    End Sub

    Private Sub dateEnd_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles dateEnd.EditValueChanged
        ValidateDates()
    End Sub

    Private Sub btnAccept_Click(sender As System.Object, e As System.EventArgs) Handles btnAccept.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub
    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub
End Class
