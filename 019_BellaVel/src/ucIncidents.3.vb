Partial Public Class ucIncidents

    ''' <summary>Record caption and navigation buttons in step with bsIncidents.</summary>
    Private Sub UpdateDataControl()
        Dim RecPos As Integer = bsIncidents.Position + 1
        lblRecordxOFx.Caption = "Record " & RecPos.ToString & " of " & bsIncidents.Count.ToString
        rbDBMoveFirst.Enabled = RecPos > 1
        rbDBMovePrevious.Enabled = RecPos > 1
        rbDBMoveNext.Enabled = RecPos < bsIncidents.Count
        rbDBMoveLast.Enabled = RecPos < bsIncidents.Count
        rbDBDelete.Enabled = bsIncidents.Count > 0 AndAlso Rt_Delete
        rbSaveChanges.Enabled = bsIncidents.Count > 0 AndAlso Rt_Edit
    End Sub

    Public Sub RefreshData()
        taIncidents.Fill(ObmeRelDataSet.Incidents)
        taAttachments.Fill(ObmeRelDataSet.Attachments)
        ' Under Mono the binding source stays before the first row after a fill.
        If bsIncidents.Count > 0 AndAlso bsIncidents.Position < 0 Then bsIncidents.Position = 0
        UpdateDataControl()
    End Sub

    Private Sub ucIncidents_Load(sender As Object, e As EventArgs) Handles Me.Load
        SafeData.AutoNoReset(connSafety, "Incidents", "IncidentID")
        modSafety.FillSafeCombo(cboRootCause, Acc_Root, False, "")
        RefreshData()
        rbAddNew.Enabled = Rt_New
    End Sub

    Private Sub bsIncidents_PositionChanged(sender As Object, e As EventArgs) Handles bsIncidents.PositionChanged
        If bsIncidents.Count > 0 Then
            Dim drv As DataRowView = CType(bsIncidents.Current, DataRowView)
            If Not IsDBNull(drv("IncidentID")) Then
                IncidentGuid = CInt(drv("IncidentID"))
                bsAttachments.Filter = "ParentID = " & IncidentGuid.ToString
            End If
        End If
        UpdateDataControl()
    End Sub

    ''' <summary>The current incident's row, or Nothing when the register is empty.</summary>
    Private Function CurrentIncident() As DataRowView
        If bsIncidents.Count < 1 Then Return Nothing
        Return CType(bsIncidents.Current, DataRowView)
    End Function

    Private Sub rbDBMoveFirst_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveFirst.ItemClick
        bsIncidents.MoveFirst()
    End Sub
    Private Sub rbDBMovePrevious_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMovePrevious.ItemClick
        bsIncidents.MovePrevious()
    End Sub
    Private Sub rbDBMoveNext_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveNext.ItemClick
        bsIncidents.MoveNext()
    End Sub
    Private Sub rbDBMoveLast_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveLast.ItemClick
        bsIncidents.MoveLast()
    End Sub

    ''' <summary>Writes the pending edits of the incident and its attachments.</summary>
    Public Sub SaveIncident()
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        Try
            Me.Validate()
            bsIncidents.EndEdit()
            taIncidents.Update(ObmeRelDataSet.Incidents)
            bsAttachments.EndEdit()
            taAttachments.Update(ObmeRelDataSet.Attachments)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Changes Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub rbSaveChanges_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveChanges.ItemClick
        SaveIncident()
    End Sub

    Private Sub rbDBCancelChanges_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBCancelChanges.ItemClick
        bsIncidents.CancelEdit()
    End Sub

    ''' <summary>A new incident is entered through the wizard, then shown in the register.</summary>
    Public Sub AddNewIncident()
        If Not Rt_New Then
            NotAllowed()
            Exit Sub
        End If
        If frmIncidentWiz.ShowDialog() = DialogResult.OK Then
            Dim IncName As String = CStr(frmIncidentWiz.btnAccept.Tag)
            RefreshData()
            Dim pos As Integer = bsIncidents.Find("Reference", IncName)
            If pos >= 0 Then bsIncidents.Position = pos
        End If
        frmIncidentWiz.Dispose()
    End Sub

    Private Sub rbAddNew_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddNew.ItemClick
        AddNewIncident()
    End Sub

    Private Sub rbDBAddNew_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBAddNew.ItemClick
        AddNewIncident()
    End Sub

    ''' <summary>Deletes the current incident with its associate and witness reports and attachments.</summary>
    Public Sub DeleteIncident()
        If Not Rt_Delete Then
            NotAllowed()
            Exit Sub
        End If
        Dim drv As DataRowView = CurrentIncident()
        If drv Is Nothing Then Exit Sub
        If MessageBox.Show("Delete the incident report " & drv("Reference").ToString & " and its associate and witness reports?", "Delete Record",
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        Try
            Dim uid As Integer = CInt(drv("IncidentID"))
            SafeData.oleDeleteRecs(SafeConnect, "Associate", "IncidentID", uid)
            SafeData.oleDeleteRecs(SafeConnect, "Witness", "IncidentID", uid)
            SafeData.DelALL_Attachments(uid)
            bsIncidents.RemoveCurrent()
            taIncidents.Update(ObmeRelDataSet.Incidents)
            RefreshData()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Record", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub rbDBDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBDelete.ItemClick
        DeleteIncident()
    End Sub

    Private Sub rbPrintIncident_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintIncident.ItemClick
        If bsIncidents.Count < 1 Then Exit Sub
        PrintIncident(IncidentGuid, False, False)
    End Sub

    Private Sub rbPrintPreview_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintPreview.ItemClick
        If bsIncidents.Count < 1 Then Exit Sub
        PrintIncident(IncidentGuid, True, False)
    End Sub

    Private Sub rbQuicKAssignPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbQuicKAssignPrint.ItemClick
        If bsIncidents.Count < 1 Then Exit Sub
        PrintIncident(IncidentGuid, False, True)
    End Sub

    ''' <summary>The filter wizard limits the register to the incidents it selects.</summary>
    Public Sub FilterWizard()
        frmIncReport.Text = "Filter Wizard"
        If frmIncReport.ShowDialog() = DialogResult.OK Then
            bsIncidents.Filter = frmIncReport.strFilter
            Select Case frmIncReport.cboSorts.SelectedIndex
                Case 0 : bsIncidents.Sort = "IncDate"
                Case 1 : bsIncidents.Sort = "IncType, IncDate"
                Case 2 : bsIncidents.Sort = "WorkStatus, IncDate"
                Case Else : bsIncidents.Sort = "TreatmentType, IncDate"
            End Select
        End If
        frmIncReport.Dispose()
        UpdateDataControl()
    End Sub

    Private Sub rbFilterWizard_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterWizard.ItemClick
        FilterWizard()
    End Sub

    Private Sub rbDefaultSort_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDefaultSort.ItemClick
        bsIncidents.RemoveFilter()
        bsIncidents.Sort = "Reference"
        UpdateDataControl()
    End Sub

    Private Sub rbReportWizard_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbReportWizard.ItemClick
        RptIncidentWizard()
        frmIncReport.Dispose()
    End Sub

    Private Sub rbRptIncidentFields_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptIncidentFields.ItemClick
        RptFields()
        frmFieldsReport.Dispose()
    End Sub

    Private Sub rbWorkersComp_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbWorkersComp.ItemClick
        If bsIncidents.Count < 1 Then Exit Sub
        frmClaimEdit.LoadandConnect(IncidentGuid)
        frmClaimEdit.ShowDialog()
        frmClaimEdit.Dispose()
    End Sub

    Private Sub rbEmployeeReport_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbEmployeeReport.ItemClick
        frmBellaVel.ShowAssociate()
    End Sub

    Private Sub rbWitnessReports_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbWitnessReports.ItemClick
        frmBellaVel.ShowWitness()
    End Sub

    ''' <summary>Picks an employee from the lookup; returns True with the lookup holding the choice.</summary>
    Private Function PickEmployee(ByRef lookup As zalsaRex.clsLookups) As Boolean
        If CurrentIncident() Is Nothing Then Return False
        If Not Rt_Edit Then
            NotAllowed()
            Return False
        End If
        lookup = New zalsaRex.clsLookups
        Return lookup.ShowEmployees(SafeData.MainConnect(), True, False, "") = 1
    End Function

    ''' <summary>Picks an entry of a quick-assign list (Acc_ constants) for a field of the incident.</summary>
    Private Sub PickQuickAssign(ByVal listType As Short, ByVal field As String, ByVal box As Control)
        Dim drv As DataRowView = CurrentIncident()
        If drv Is Nothing Then Exit Sub
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        frmIssueAssign.LoadandConnect(listType, False, "NONE")
        If frmIssueAssign.ShowDialog() = DialogResult.OK Then
            box.Text = CType(frmIssueAssign.Tag, String)
            drv(field) = box.Text
        End If
        frmIssueAssign.Dispose()
    End Sub

    Private Sub btnEmployeeLookup_Click(sender As Object, e As EventArgs) Handles btnEmployeeLookup.Click
        Dim lookup As zalsaRex.clsLookups = Nothing
        If PickEmployee(lookup) Then
            Dim drv As DataRowView = CurrentIncident()
            drv("EmployName") = lookup.recName
            drv("EmployRef") = lookup.recRef
            drv("EmployID") = lookup.recUID
            drv("Shift") = lookup.recCrew
            drv("JobTitle") = lookup.recTitle
            If Trim(lookup.recHireDate) <> "" Then drv("HireDate") = lookup.recHireDate
            bsIncidents.ResetCurrentItem()
        End If
    End Sub

    ''' <summary>A signature lookup: the employee's name into the field, today's date into its date field.</summary>
    Private Sub SignBy(ByVal nameField As String, ByVal dateField As String)
        Dim lookup As zalsaRex.clsLookups = Nothing
        If PickEmployee(lookup) Then
            Dim drv As DataRowView = CurrentIncident()
            drv(nameField) = lookup.recName
            If dateField <> "" Then drv(dateField) = Today
            bsIncidents.ResetCurrentItem()
        End If
    End Sub

    Private Sub btnInvestigated_Click(sender As Object, e As EventArgs) Handles btnInvestigated.Click
        SignBy("InvestigateBy", "InvestDate")
    End Sub
    Private Sub btnTeamLeader_Click(sender As Object, e As EventArgs) Handles btnTeamLeader.Click
        SignBy("Supervisor", "SuperDate")
    End Sub
    Private Sub btnEmployee_Click(sender As Object, e As EventArgs) Handles btnEmployee.Click
        SignBy("Employee", "EmployDate")
    End Sub
    Private Sub btnCoordinator_Click(sender As Object, e As EventArgs) Handles btnCoordinator.Click
        SignBy("Coordinator", "CoordDate")
    End Sub
    Private Sub btnManager_Click(sender As Object, e As EventArgs) Handles btnManager.Click
        SignBy("PlantManager", "ManagerDate")
    End Sub
    Private Sub btnMadeAssignment_Click(sender As Object, e As EventArgs) Handles btnMadeAssignment.Click
        SignBy("MadeAssignment", "")
    End Sub

    Private Sub txtWitness_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtWitness.ButtonClick
        SignBy("Witness", "")
    End Sub

    Private Sub btnRootCause_Click(sender As Object, e As EventArgs) Handles btnRootCause.Click
        PickQuickAssign(Acc_Root, "RootCause", cboRootCause)
        modSafety.FillSafeCombo(cboRootCause, Acc_Root, False, "")
    End Sub
    Private Sub txtInjuries_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtInjuries.ButtonClick
        PickQuickAssign(Acc_Injuries, "Injuries", txtInjuries)
    End Sub
    Private Sub txtPosition_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtPosition.ButtonClick
        PickQuickAssign(Acc_Jobs, "JobTitle", txtPosition)
    End Sub

    Private Sub txtEquipment_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtEquipment.ButtonClick
        Dim drv As DataRowView = CurrentIncident()
        If drv Is Nothing Then Exit Sub
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        Dim lookup As New zalsaRex.clsLookups
        If lookup.ShowAssets(SafeData.MainConnect(), True, False, "") = 1 Then
            drv("EquipID") = lookup.recUID
            drv("EquipName") = lookup.recDescription
            bsIncidents.ResetCurrentItem()
        End If
    End Sub
End Class
