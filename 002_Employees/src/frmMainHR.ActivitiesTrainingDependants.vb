' Handles the HR tabs of the main employee form: quick-pick lookups for clearance, level and plan
' fields, dialog-driven editing of the current employee's activities, training and dependants, the
' notes and document viewers, and the employee list filter. Each edit path checks Rt_Edit first.
' It loads a shared dialog form from the current row of a binding source, shows it modally, and on
' OK copies the dialog's values back into that row, adding a new row first when IsNew is set.
' Activity and dependant changes stay in MCMainDataSet until the navigator's EndEdit button pushes
' them through their table adapter, while training changes are written at once by SaveTraining.
' The filter buttons set FilterBy and then call UpdateFilter, which turns that number into a
' pressed button and a row filter on bsEmployees.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports zalsaRex.clsLookups

Partial Public Class frmMainHR
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' The lookup handlers below share one pattern: refuse without edit rights, open a quick list
    ''' of the given Quick_Type, and copy the picked text into the field only when ShowQuick returns
    ''' 1; any other result leaves the field as it was.
    ''' </summary>
    Private Sub btnSercuityClearance_Click(sender As System.Object, e As System.EventArgs) Handles btnSercuityClearance.Click
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        Dim LU As New zalsaRex.clsLookups
        If LU.ShowQuick(MainConnect, Quick_Type.Employ_Clearance, "Secuirty Clearance", False, False) = 1 Then
            cboSecuirtyClearance.Text = LU.qwkText
        End If
        LU = Nothing
    End Sub

    Private Sub btnSecurityLevel_Click(sender As System.Object, e As System.EventArgs) Handles btnSecurityLevel.Click
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        Dim LU As New zalsaRex.clsLookups
        If LU.ShowQuick(MainConnect, Quick_Type.Employ_Level, "Secuirty Level", False, False) = 1 Then
            cboSecuirityLevel.Text = LU.qwkText
        End If
        LU = Nothing
    End Sub

    ''' <summary>
    ''' Same quick-pick pattern as the security buttons, but raised by the editor's own embedded
    ''' button; the picked text replaces whatever was typed in the box.
    ''' </summary>
    Private Sub txt401Plan_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt401Plan.ButtonClick
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        Dim LU As New zalsaRex.clsLookups
        If LU.ShowQuick(MainConnect, Quick_Type.Employ_FourK, "401K Plans", False, False) = 1 Then
            txt401Plan.Text = LU.qwkText
        End If
        LU = Nothing
    End Sub

    Private Sub txtCreditPlan_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtCreditPlan.ButtonClick
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        Dim LU As New zalsaRex.clsLookups
        If LU.ShowQuick(MainConnect, Quick_Type.Employ_Credit, "Credit Plans", False, False) = 1 Then
            txtCreditPlan.Text = LU.qwkText
        End If
        LU = Nothing
    End Sub

    Private Sub txtOtherPlan_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtOtherPlan.ButtonClick
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        Dim LU As New zalsaRex.clsLookups
        If LU.ShowQuick(MainConnect, Quick_Type.Employ_Other, "Other Plans", False, False) = 1 Then
            txtOtherPlan.Text = LU.qwkText
        End If
        LU = Nothing
    End Sub

    Private Sub txtLifePlan_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtLifePlan.ButtonClick
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        Dim LU As New zalsaRex.clsLookups
        If LU.ShowQuick(MainConnect, Quick_Type.Employ_Life, "Life Insurance", False, False) = 1 Then
            txtLifePlan.Text = LU.qwkText
        End If
        LU = Nothing
    End Sub

    Private Sub txtMedSelfPlan_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtMedSelfPlan.ButtonClick
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        Dim LU As New zalsaRex.clsLookups
        If LU.ShowQuick(MainConnect, Quick_Type.Employ_Medical, "Medical Plans - Self", False, False) = 1 Then
            txtMedSelfPlan.Text = LU.qwkText
        End If
        LU = Nothing
    End Sub

    Private Sub txtMedDepPlan_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtMedDepPlan.ButtonClick
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        Dim LU As New zalsaRex.clsLookups
        If LU.ShowQuick(MainConnect, Quick_Type.Employ_MedDep, "Medical Plans - Dependents", False, False) = 1 Then
            txtMedDepPlan.Text = LU.qwkText
        End If
        LU = Nothing
    End Sub

    Private Sub txtOtherInsPlan_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtOtherInsPlan.ButtonClick
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        Dim LU As New zalsaRex.clsLookups
        If LU.ShowQuick(MainConnect, Quick_Type.Employ_InsOther, "Other Insurance", False, False) = 1 Then
            txtOtherInsPlan.Text = LU.qwkText
        End If
        LU = Nothing
    End Sub

    ''' <summary>
    ''' Fills frmHRSchedule from the selected activity, or from defaults when IsNew is set, and
    ''' writes the dialog's values back to bsHRActivities only when the user confirms with OK.
    ''' </summary>
    Private Sub EditActivity(Optional IsNew As Boolean = False)
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        Dim cRow As DataRowView
        Dim aRow As DataRowView
        ' The name shown in the dialog comes from the current employee row, while the activity
        ' itself comes from bsHRActivities.Current, so the dialog only matches when both binding
        ' sources point at the same employee.
        cRow = bsEmployees.Current
        With frmHRSchedule
            .txtEmployee.Text = cRow("Name")
            .btnSelectEmployee.Visible = False
            If IsNew = False Then
                aRow = bsHRActivities.Current
                ' Each column is copied only when it is not DBNull, so a null column leaves that
                ' control at its initial value.
                If IsDBNull(aRow("StartDate")) = False Then
                    .dateStart.EditValue = aRow("StartDate")
                    .dateStart.Refresh()
                End If
                If IsDBNull(aRow("EndDate")) = False Then
                    .dateEnd.EditValue = aRow("EndDate")
                    .dateEnd.Refresh()
                End If
                If IsDBNull(aRow("StartTime")) = False Then
                    .cboStartTime.Text = aRow("StartTime")
                End If
                If IsDBNull(aRow("EndTime")) = False Then
                    .cboEndTime.Text = aRow("EndTime")
                End If
                If IsDBNull(aRow("AppType")) = False Then
                    .cboActivityType.Text = aRow("AppType")
                End If
                If IsDBNull(aRow("Comments")) = False Then
                    .txtComments.Text = aRow("Comments")
                End If
            Else
                ' A new activity defaults to the current date at both ends and an 8:00 AM to 4:00
                ' PM slot.
                .dateStart.EditValue = Now()
                .dateEnd.EditValue = Now()
                .cboStartTime.Text = "8:00 AM"
                .cboEndTime.Text = "4:00 PM"
            End If
        End With
        If frmHRSchedule.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' AddNew returns the new row view; setting Position to its index makes it Current, so
            ' the next line edits the new row rather than the one that was selected before.
            If IsNew Then bsHRActivities.Position = bsHRActivities.IndexOf(bsHRActivities.AddNew())
            aRow = bsHRActivities.Current
            ' Only new rows receive the owning employee's key; an edited row keeps the EmployID it
            ' already had.
            If IsNew Then aRow("EmployID") = EmployUid
            ' Dates are written only when the editor holds a date, so clearing a date keeps the
            ' old value; the text fields are always overwritten, so an emptied box stores an empty
            ' string.
            If IsDate(frmHRSchedule.dateStart.EditValue) = True Then aRow("StartDate") = frmHRSchedule.dateStart.EditValue
            If IsDate(frmHRSchedule.dateEnd.EditValue) = True Then aRow("EndDate") = frmHRSchedule.dateEnd.EditValue
            aRow("StartTime") = frmHRSchedule.cboStartTime.Text
            aRow("EndTime") = frmHRSchedule.cboEndTime.Text
            aRow("AppType") = frmHRSchedule.cboActivityType.Text
            aRow("Comments") = frmHRSchedule.txtComments.Text
        End If
        ' Disposing the default form instance means the next use of frmHRSchedule creates a fresh
        ' form, so values from this edit do not carry over into the next one.
        frmHRSchedule.Dispose()
    End Sub

    Private Sub dataActivities_ButtonClick1(sender As Object, e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataActivities.ButtonClick
        If bsEmployees.Count <= 0 Then Exit Sub
        Dim msg As String
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            ' Setting Handled stops the navigator's built-in delete, so the row is removed only
            ' after the confirmation, which defaults to No.
            e.Handled = True
            msg = "Do you really want to delete the selected activity?"
            If MessageBox.Show(msg, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' This only marks the row deleted in MCMainDataSet; the deletion is sent to the
                ' database by the adapter update in the EndEdit branch below, not here.
                bsHRActivities.RemoveCurrent()
            End If
        Else                                                                                            ' Handle Adding NEW Activity
            If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Append Then
                e.Handled = True
                Call EditActivity(True)
            Else                                                                                        ' Handle SAVE record
                If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
                    Try
                        ' EndEdit commits any pending edit on the current row first, otherwise the
                        ' update would not see it; the adapter then sends every added, changed and
                        ' deleted HRActivities row.
                        bsHRActivities.EndEdit()
                        taHRActivities.Update(MCMainDataSet.HRActivities)
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "Save Activity Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' EditActivity does the edit-rights check itself, so only an empty activity list is screened
    ''' here.
    ''' </summary>
    Private Sub gridActivities_DoubleClick(sender As Object, e As EventArgs) Handles gridActivities.DoubleClick
        If bsHRActivities.Count <= 0 Then Exit Sub
        Call EditActivity()
    End Sub

    Private Sub btnEditSchedule_Click(sender As System.Object, e As System.EventArgs) Handles btnEditSchedule.Click
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        If bsHRActivities.Count > 0 Then
            Call EditActivity()
        End If
    End Sub

    ''' <summary>
    ''' Same flow as EditActivity, but over bsTraining and frmHRTraining; it also passes the
    ''' employee key to the dialog as text and saves as soon as the row has been changed.
    ''' </summary>
    Private Sub EditTraining(Optional IsNew As Boolean = False)
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        Dim cRow As DataRowView
        Dim aRow As DataRowView
        cRow = bsEmployees.Current
        With frmHRTraining
            .txtEmployee.Text = cRow("Name")
            .lblEmployGuid.Text = EmployUid.ToString
            .btnSelectEmployee.Visible = False              ' Hide the employee sleect button.
            If IsNew = False Then
                aRow = bsTraining.Current
                .dateDate.EditValue = aRow("Date")
                If IsDBNull(aRow("RenewDate")) = False Then .dateRenewal.EditValue = aRow("RenewDate")
                If IsDBNull(aRow("Description")) = False Then .txtDescription.Text = aRow("Description")
                If IsDBNull(aRow("Institution")) = False Then .txtInsititution.Text = aRow("Institution")
                If IsDBNull(aRow("Certificate")) = False Then .txtCertificate.Text = aRow("Certificate")
            End If
        End With
        If frmHRTraining.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' As in EditActivity, the new row is made Current before its columns are written.
            If IsNew Then bsTraining.Position = bsTraining.IndexOf(bsTraining.AddNew())
            aRow = bsTraining.Current
            If IsNew Then aRow("EmployID") = EmployUid
            If IsDate(frmHRTraining.dateDate.EditValue) = True Then aRow("Date") = frmHRTraining.dateDate.EditValue
            If IsDate(frmHRTraining.dateRenewal.EditValue) Then aRow("RenewDate") = frmHRTraining.dateRenewal.EditValue
            ' Text fields are trimmed before storage, so a box holding only spaces stores an empty
            ' string.
            aRow("Description") = Trim(frmHRTraining.txtDescription.Text)
            aRow("Institution") = Trim(frmHRTraining.txtInsititution.Text)
            aRow("Certificate") = Trim(frmHRTraining.txtCertificate.Text)
            ' Experimental code, for whatever reason the data was not getting to the DB despite excutig the following code.
            Call SaveTraining()

        End If
        frmHRTraining.Dispose()
    End Sub

    ''' <summary>
    ''' Unlike the activity and dependant navigators, a confirmed delete here is sent to the
    ''' database at once through SaveTraining.
    ''' </summary>
    Private Sub dataTraining_ButtonClick1(sender As Object, e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataTraining.ButtonClick
        If bsEmployees.Count <= 0 Then Exit Sub
        Dim msg As String

        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then                  ' Delete Training
            e.Handled = True
            msg = "Do you really want to delete the selected training record?"
            If MessageBox.Show(msg, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                bsTraining.RemoveCurrent()
                Call SaveTraining()
            End If
        Else
            If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Append Then             ' New Training
                e.Handled = True
                Call EditTraining(True)
            Else                                                                                        ' Handle SAVE record
                If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then        ' Save Training
                    Call SaveTraining()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Commits any pending edit on bsTraining and sends the whole Training table through its
    ''' adapter; every training add, edit and delete in this file ends here.
    ''' </summary>
    Private Sub SaveTraining()
        Try
            ' With ContinueUpdateOnError set, a row that fails to update gets a row error and the
            ' adapter goes on with the remaining rows instead of stopping at the first failure.
            taTraining.Adapter.ContinueUpdateOnError = True
            bsTraining.EndEdit()
            taTraining.Update(MCMainDataSet.Training)
        Catch ex As Exception
            Dim msg As String
            msg = ex.Message
            ' InStr returns 0 when the text is absent, so an error is shown unless its message
            ' contains DeleteCommand; those errors are passed over without a message.
            If InStr(msg, "DeleteCommand") < 1 Then MessageBox.Show(ex.Message, "Save Training Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub gridTraining_DoubleClick(sender As Object, e As EventArgs) Handles gridTraining.DoubleClick
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        If bsTraining.Count > 0 Then
            Call EditTraining()
        End If
    End Sub

    Private Sub btnEditTraining_Click(sender As System.Object, e As System.EventArgs) Handles btnEditTraining.Click
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        If bsTraining.Count > 0 Then
            Call EditTraining()
        End If
    End Sub

    ''' <summary>
    ''' A return of 1 from ShowEmployees is taken as a pick, and only the chosen name, read from
    ''' recName, goes into the field.
    ''' </summary>
    Private Sub btnReportsTo_Click(sender As System.Object, e As System.EventArgs) Handles btnReportsTo.Click
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        Dim LU As New zalsaRex.clsLookups
        If LU.ShowEmployees(MainConnect, True, True, "") = 1 Then
            txtReportsTo.Text = LU.recName
        End If
    End Sub

    ''' <summary>
    ''' Same three-button handling as the activities navigator: a confirmed delete or a new row
    ''' stays in MCMainDataSet until EndEdit runs the Dependants adapter update.
    ''' </summary>
    Private Sub dataDependants_ButtonClick(sender As Object, e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataDependants.ButtonClick
        If bsEmployees.Count <= 0 Then Exit Sub
        Dim msg As String
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            e.Handled = True
            msg = "Do you really want to delete the selected dependent?"
            If MessageBox.Show(msg, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                bsDependants.RemoveCurrent()
            End If
        Else
            If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Append Then
                e.Handled = True
                Call EditDependants(True)
            Else                                                                                        ' Handle SAVE record
                If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
                    Try
                        bsDependants.EndEdit()
                        taDependants.Update(MCMainDataSet.Dependants)
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "Save Dependant Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads frmDependants from the current dependant, or leaves it blank for a new one. On OK it
    ''' writes the name, birth date, relation and gender back and tags new rows with EmployUid.
    ''' </summary>
    Private Sub EditDependants(Optional IsNew As Boolean = False)
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        Dim cRow As DataRowView
        Dim aRow As DataRowView
        cRow = bsEmployees.Current
        With frmDependants
            .txtEmployeeName.Text = cRow("Name")
            If IsNew = False Then
                aRow = bsDependants.Current
                If IsDBNull(aRow("Name")) = False Then .txtDepName.Text = aRow("Name")
                ' IsDate is false for DBNull, so a missing birth date leaves the date editor
                ' unset.
                If IsDate(aRow("DOB")) = True Then .dateDOB.EditValue = aRow("DOB")
                If IsDBNull(aRow("Relation")) = False Then .cboRelationship.Text = aRow("Relation")
                If IsDBNull(aRow("Gender")) = False Then .cboGender.Text = aRow("Gender")
            End If
        End With
        If frmDependants.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The new row is made Current before it is edited, as in EditActivity.
            If IsNew = True Then bsDependants.Position = bsDependants.IndexOf(bsDependants.AddNew())
            aRow = bsDependants.Current
            If IsNew = True Then aRow("EmployID") = EmployUid
            If IsDate(frmDependants.dateDOB.EditValue) = True Then aRow("DOB") = frmDependants.dateDOB.EditValue
            aRow("Name") = frmDependants.txtDepName.Text
            aRow("Relation") = frmDependants.cboRelationship.Text
            aRow("Gender") = frmDependants.cboGender.Text
        End If
        frmDependants.Dispose()
    End Sub

    Private Sub btnEditDependent_Click(sender As System.Object, e As System.EventArgs) Handles btnEditDependant.Click
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        If bsDependants.Count > 0 Then
            Call EditDependants()
        End If
    End Sub

    Private Sub gridDependants_DoubleClick(sender As Object, e As EventArgs) Handles gridDependants.DoubleClick
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        If bsDependants.Count > 0 Then
            Call EditDependants()
        End If
    End Sub

    ''' <summary>
    ''' Moves the employee list to the employee picked in frmEmployeeLookup, whose Tag supplies the
    ''' EmployID value to search for; Find returns -1 when no row in the list has that value.
    ''' </summary>
    Sub HRLookup()
        If frmEmployeeLookup.ShowDialog() = Windows.Forms.DialogResult.OK Then
            bsEmployees.Position = bsEmployees.Find("EmployID", frmEmployeeLookup.Tag)
        End If
        frmEmployeeLookup.Dispose()
    End Sub

    Private Sub rbHRLookup_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbHRLookup.ItemClick
        HRLookup()
    End Sub

    ''' <summary>
    ''' Opens the rich text editor on the current employee's Notes, starting from an empty document
    ''' when the column is DBNull, and writes RichText back only when the editor returns 1; this
    ''' handler changes the row but does not save it to the database.
    ''' </summary>
    Private Sub rbNotes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbNotes.ItemClick
        If Rt_Edit = False Then Call NotAllowed() : Exit Sub
        If bsEmployees.Count <= 0 Then Exit Sub
        Dim cDocs As New drabeRex.clsDocs
        ' The wait cursor stays on while the editor is open and is restored once the editor has
        ' returned.
        Me.Cursor = Cursors.WaitCursor
        Dim cRow As DataRowView
        cRow = bsEmployees.Current
        If IsDBNull(cRow("Notes")) = False Then
            If cDocs.ShowRTFEditor(cRow("Notes"), True, "Employee Notes", "") = 1 Then
                cRow("Notes") = cDocs.RichText
            End If
        Else
            If cDocs.ShowRTFEditor("", True, "Employee Notes", "") = 1 Then
                cRow("Notes") = cDocs.RichText
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub rbGeneralDocs_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGeneralDocs.ItemClick
        Dim DocClass As New drabeRex.clsDocs
        ' Opens the document viewer for the HR module as a whole, with no employee attached.
        DocClass.ShowDocs(HRData.MainConnect, drabeRex.clsDocs.mods.HR, "", False, "", "")
        DocClass = Nothing
    End Sub

    ''' <summary>
    ''' Opens the documents tied to the current employee, keyed by EmployID and labelled with the
    ''' employee's name.
    ''' </summary>
    Private Sub rbCurrentDocs_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbCurrentDocs.ItemClick
        Dim DocClass As New drabeRex.clsDocs
        Dim cRow As DataRowView
        If bsEmployees.Count <= 0 Then Exit Sub
        cRow = bsEmployees.Current
        Dim msg As String = "Documents for: " + cRow("Name")
        ' emid starts at -1 and is replaced only by a non-null EmployID, so an employee whose key
        ' is DBNull gets the error message instead of the viewer.
        Dim emid As Integer = -1
        If IsDBNull(cRow("EmployID")) = False Then emid = cRow("EmployID")
        If emid > -1 Then
            DocClass.ShowEmployDocs(cRow("EmployID"), cRow("Name"), HRData.MainConnect)
        Else
            MessageBox.Show("Cannot set the documents for the current employee at this time. Employee unique ID is not set.", "Employee Docs", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        DocClass = Nothing
    End Sub

    Private Sub rbHRCalendar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbHRCalendar.ItemClick
        ' The calendar is shown modally and disposed on close, so each opening starts from a newly
        ' created default form.
        frmHRCalendar.ShowDialog()
        frmHRCalendar.Dispose()
    End Sub

    ''' <summary>
    ''' All four filter buttons are released first so that exactly one shows as pressed afterwards;
    ''' a FilterBy outside 0 to 3 leaves every button up and keeps the previous Filter. Example:
    ''' FilterBy = 2 presses rbFilterInactive and keeps only the rows where Inactive = True.
    ''' </summary>
    Private Sub UpdateFilter()
        rbFilterActive.Down = False
        rbDefaultFilter.Down = False
        rbFilterInactive.Down = False
        rbFilterMaintenance.Down = False
        Select Case FilterBy
            Case 0
                rbDefaultFilter.Down = True
                ' The default view hides rows whose EmployID is -1 and otherwise shows every
                ' employee, active or not.
                bsEmployees.Filter = "EmployID <> -1"
            Case 1
                rbFilterActive.Down = True
                bsEmployees.Filter = "Inactive <> True"
            Case 2
                rbFilterInactive.Down = True
                bsEmployees.Filter = "Inactive = True"
            Case 3
                rbFilterMaintenance.Down = True
                bsEmployees.Filter = "IsMechanic = True"
        End Select
    End Sub

    ''' <summary>
    ''' Resets the list to the default filter, doing the same as the default filter button, and can
    ''' be called from outside this form because it is not Private.
    ''' </summary>
    Sub DefaultFilter()
        FilterBy = 0
        Call UpdateFilter()
    End Sub

    Private Sub rbDefaultFilter_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDefaultFilter.ItemClick
        ' Each filter button stores its FilterBy number and reapplies the filter through
        ' UpdateFilter, which also moves the pressed state to this button.
        FilterBy = 0
        Call UpdateFilter()
    End Sub

    Private Sub rbFilterActive_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterActive.ItemClick
        FilterBy = 1
        Call UpdateFilter()
    End Sub

End Class
