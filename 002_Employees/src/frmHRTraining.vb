''' <summary>
''' Records one training entry for an employee. The employee comes from a lookup dialog, and the
''' course, certificate and institution come from quick lookups on the main connection. OK hides the
''' form with an OK result, so the caller can read its fields. The schedule button fills a
''' scheduling dialog from this form's values. If that dialog is confirmed, a row is added to the HR
''' activities binding source and written to the database through the table adapter filled at load.
''' </summary>
Public Class frmHRTraining

    Private Sub btnSelectEmployee_Click(sender As System.Object, e As System.EventArgs) Handles btnSelectEmployee.Click
        If frmEmployeeLookup.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The lookup form's Tag holds the employee key and btnAccept.Tag holds the display
            ' name. The key is kept in the label so btnSchedule can write it as EmployID.
            lblEmployGuid.Text = frmEmployeeLookup.Tag
            txtEmployee.Text = frmEmployeeLookup.btnAccept.Tag
        End If


    End Sub

    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click

        Me.DialogResult = Windows.Forms.DialogResult.OK
        ' The form is hidden rather than closed, so its controls stay readable after ShowDialog
        ' returns to the caller.
        Me.Hide()
    End Sub

    Private Sub btnDescription_Click(sender As System.Object, e As System.EventArgs) Handles btnDescription.Click
        Dim myLook As New zalsaRex.clsLookups
        ' The chosen text is copied only when ShowQuick returns 1; any other result leaves the
        ' field unchanged.
        If myLook.ShowQuick(HRData.MainConnect(), zalsaRex.clsLookups.Quick_Type.Train_Desc, "Training Courses", False, False) = 1 Then
            txtDescription.Text = myLook.qwkText
        End If
        myLook = Nothing
    End Sub

    Private Sub btnCertificate_Click(sender As System.Object, e As System.EventArgs) Handles btnCertificate.Click
        Dim myLook As New zalsaRex.clsLookups
        If myLook.ShowQuick(HRData.MainConnect(), zalsaRex.clsLookups.Quick_Type.Train_Cert, "Certificates", False, False) = 1 Then
            txtCertificate.Text = myLook.qwkText
        End If
        myLook = Nothing
    End Sub

    Private Sub btnInsititution_Click(sender As System.Object, e As System.EventArgs) Handles btnInsititution.Click
        Dim myLook As New zalsaRex.clsLookups
        If myLook.ShowQuick(HRData.MainConnect(), zalsaRex.clsLookups.Quick_Type.Train_Loc, "Training Location", False, False) = 1 Then
            txtInsititution.Text = myLook.qwkText
        End If
        myLook = Nothing
    End Sub

    Private Sub frmHRTraining_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The table must be filled here because btnSchedule adds its new row to it and writes it
        ' back with Update.
        Me.taHRActivities.Fill(MCMainDataSet.HRActivities)
    End Sub

    Private Sub btnSchedule_Click(sender As System.Object, e As System.EventArgs) Handles btnSchedule.Click
        With frmHRSchedule
            .txtEmployee.Text = txtEmployee.Text
            ' Employee selection is hidden because this form already fixes the employee.
            .btnSelectEmployee.Visible = False
            ' Both dates are prefilled only from a valid renewal date.
            If IsDate(dateRenewal.EditValue) Then
                .dateStart.EditValue = dateRenewal.EditValue
                .dateEnd.EditValue = dateRenewal.EditValue
            End If
            .txtComments.Text = txtDescription.Text
            .cboActivityType.SelectedIndex = 0
        End With

        If frmHRSchedule.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' IndexOf on the row returned by AddNew moves Position, so Current is the new row.
            bsHRActivities.Position = bsHRActivities.IndexOf(bsHRActivities.AddNew())
            With CType(bsHRActivities.Current, System.Data.DataRowView)
                .Item("EmployID") = lblEmployGuid.Text
                ' An invalid date leaves that column unset.
                If IsDate(frmHRSchedule.dateStart.EditValue) Then .Item("StartDate") = frmHRSchedule.dateStart.EditValue
                If IsDate(frmHRSchedule.dateEnd.EditValue) Then .Item("EndDate") = frmHRSchedule.dateEnd.EditValue
                .Item("StartTime") = frmHRSchedule.cboStartTime.Text
                .Item("EndTime") = frmHRSchedule.cboEndTime.Text
                .Item("AppType") = frmHRSchedule.cboActivityType.Text
                .Item("Comments") = frmHRSchedule.txtComments.Text
                bsHRActivities.EndEdit()  'ends the current row edit
                taHRActivities.Update(MCMainDataSet.HRActivities)  'write the change to the database
            End With
        End If
        ' The schedule form is disposed whatever the result, so the next use gets a fresh
        ' instance.
        frmHRSchedule.Dispose()
    End Sub
End Class
