' A dialog for entering an HR schedule entry. On load it fills the activity table and both time
' combos. The user picks an employee and comment text from lookups, and the end date is kept no
' earlier than the start date. OK and Cancel set DialogResult and hide the form rather than close
' it.
Option Strict Off
Imports BellaVel.modGeneralFunctions

Public Class frmHRSchedule

    Private Sub frmHRSchedule_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A failed fill or combo setup is skipped so the form still opens.
        On Error Resume Next
        taHRActivities.Fill(Me.MCMainDataSet.HRActivities)
        FillComboTimes(Me.cboStartTime, 30)
        FillComboTimes(Me.cboEndTime, 30)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub btnSelectComments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectComments.Click
        Dim lk As New zalsaRex.clsLookups
        ' Only a return of 1 copies qwkText into the comments; any other result leaves them
        ' unchanged.
        If lk.ShowQuick(MainConnect(), zalsaRex.clsLookups.Quick_Type.Employ_Schedule, "Activity", False, False) = 1 Then
            txtComments.Text = lk.qwkText
        End If
        lk = Nothing
    End Sub

    Private Sub btnSelectEmployee_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectEmployee.Click
        ' On anything but OK the current employee is kept.
        If frmEmployeeLookup.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.lblEmployGuid.Text = frmEmployeeLookup.Tag
            Me.txtEmployee.Text = frmEmployeeLookup.btnAccept.Tag
        End If
    End Sub
    Private Sub ValidateDates()
        ' If either date is empty or not a date, DateValue raises and the check is skipped.
        On Error GoTo SkipCheck
        ' Only date parts are compared, so a start of 5 March 14:00 and an end of 5 March 09:00
        ' count as equal and nothing moves.
        If DateValue(Me.dateStart.EditValue) > DateValue(Me.dateEnd.EditValue) Then
            ' This assignment raises dateEnd's EditValueChanged, which reruns the check, finds the
            ' dates equal and stops.
            Me.dateEnd.EditValue = Me.dateStart.EditValue
        End If
SkipCheck:
    End Sub

    Private Sub dateStart_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dateStart.EditValueChanged
        Call ValidateDates()
    End Sub

    Private Sub dateEnd_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dateEnd.EditValueChanged
        Call ValidateDates()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub

End Class
