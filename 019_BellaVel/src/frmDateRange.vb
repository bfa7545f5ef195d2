' Dialog that picks a start and end date, pulls the end up to the start whenever either editor
' leaves it on an earlier day, and reports OK or Cancel through DialogResult.
Imports DevExpress.XtraEditors

Public Class frmDateRange


    Private Sub frmDateRange_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dateStart.EditValue = Today
        ' Start defaults to midnight today and end to the current time.
        dateEnd.EditValue = Now

    End Sub

    Private Sub ValidateDates()
        If IsDate(dateStart.EditValue) And IsDate(dateEnd.EditValue) Then
            ' DateValue compares only the day, so a start of 14:00 and an end of 09:00 on the same
            ' day are left alone.
            If DateValue(CStr(dateStart.EditValue)) > DateValue(CStr(dateEnd.EditValue)) Then
                ' This assignment raises dateEnd's EditValueChanged, which runs ValidateDates
                ' again; the dates are now equal, so the check stops there.
                dateEnd.EditValue = dateStart.EditValue
            End If
        End If
    End Sub


    Private Sub dateStart_EditValueChanged(sender As Object, e As EventArgs) Handles dateStart.EditValueChanged
        ValidateDates()
    End Sub

    Private Sub dateEnd_EditValueChanged(sender As Object, e As EventArgs) Handles dateEnd.EditValueChanged
        ValidateDates()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub
End Class
