' Lets the user pick a start and end date, both set to the current moment when the form loads. Any
' change to either date moves the end date up to the start date if it falls on an earlier day.
' Accept sets an OK result and hides the form.
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.DXErrorProvider.ErrorProviderEx

Public Class frmDateRange

    Private Sub dateStart_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dateStart.EditValueChanged
        ValidateDates()
    End Sub

    Private Sub ValidateDates()

        ' Any error is skipped, so a bad value leaves both dates as they were.
        On Error Resume Next

        ' Does End Date = Start Date

        If IsDate(Me.dateStart.EditValue) AndAlso IsDate(Me.dateEnd.EditValue) AndAlso DateValue(Me.dateStart.EditValue) > DateValue(Me.dateEnd.EditValue) Then

            ' DateValue compares days only, so differing times on the same day never trigger this.
            ' A start on the 10th and an end on the 8th make the end the 10th. This raises
            ' dateEnd_EditValueChanged again, which then finds nothing to change.
            Me.dateEnd.EditValue = dateStart.EditValue

        End If

    End Sub

    Private Sub dateEnd_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dateEnd.EditValueChanged
        ValidateDates()
    End Sub

    Private Sub frmDateRange_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        dateStart.EditValue = Now
        dateEnd.EditValue = Now

    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        ' Hidden, not closed, so the form object stays in existence.
        Me.Hide()
    End Sub
End Class
