Partial Public Class ucIncidents

    ''' <summary>Record caption and navigation buttons in step with bsIncidents.</summary>
    Private Sub UpdateDataControl()
        ' RecPos turns the zero-based Position into a one-based count. On an empty list Position
        ' is -1, so RecPos is 0, the caption reads "Record 0 of 0" and all four move buttons go
        ' off. With 3 rows at Position 0, RecPos is 1: First and Previous are disabled, Next and
        ' Last are enabled.
        Dim RecPos As Integer = bsIncidents.Position + 1
        lblRecordxOFx.Caption = "Record " & RecPos.ToString & " of " & bsIncidents.Count.ToString
        rbDBMoveFirst.Enabled = RecPos > 1
        rbDBMovePrevious.Enabled = RecPos > 1
        rbDBMoveNext.Enabled = RecPos < bsIncidents.Count
        rbDBMoveLast.Enabled = RecPos < bsIncidents.Count
        ' Delete and save need both a row to act on and the matching right, so either one alone
        ' leaves the button off.
        rbDBDelete.Enabled = bsIncidents.Count > 0 AndAlso Rt_Delete
        rbSaveChanges.Enabled = bsIncidents.Count > 0 AndAlso Rt_Edit
    End Sub

    Public Sub RefreshData()
        ' Incidents are filled before Attachments. Any attachment filter set by PositionChanged
        ' during this fill stays on bsAttachments and applies once the attachments are loaded.
        taIncidents.Fill(ObmeRelDataSet.Incidents)
        taAttachments.Fill(ObmeRelDataSet.Attachments)
        ' Under Mono the binding source stays before the first row after a fill.
        If bsIncidents.Count > 0 AndAlso bsIncidents.Position < 0 Then bsIncidents.Position = 0
        ' Called directly because a refill can leave Position where it was, and then
        ' PositionChanged never fires to refresh the caption and buttons.
        UpdateDataControl()
    End Sub

    Private Sub ucIncidents_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Runs before the combo fill and the first data load, on the Incidents table and its
        ' IncidentID column.
        SafeData.AutoNoReset(connSafety, "Incidents", "IncidentID")
        ' The root cause list is filled before the data loads. btnRootCause_Click fills it again
        ' after each pick.
        modSafety.FillSafeCombo(cboRootCause, Acc_Root, False, "")
        RefreshData()
        ' Adding depends only on the right, not on a current row, so it is set once here rather
        ' than in UpdateDataControl.
        rbAddNew.Enabled = Rt_New
        ' The saved grid layout comes back unless a reset was asked for; the reset lasts one load.
        If GetSetting("Maintenance Coordinator", "Incidents", "MainGrid", "RELOAD") = "RELOAD" Then GridControl1.MainView.RestoreLayoutFromRegistry(regKey)
        ' RELOAD is written back on every load, so a RESET stored by rbGridReset skips exactly one
        ' restore. After that the default layout stays only if the user saves it with rbGridSave.
        SaveSetting("Maintenance Coordinator", "Incidents", "MainGrid", "RELOAD")
    End Sub

    Private Sub bsIncidents_PositionChanged(sender As Object, e As EventArgs) Handles bsIncidents.PositionChanged
        ' Position rather than Count: on Mono a fill raises this event while Position is still -1.
        If bsIncidents.Position >= 0 Then
            ' Current is a DataRowView here because bsIncidents is bound to the Incidents
            ' DataTable.
            Dim drv As DataRowView = CType(bsIncidents.Current, DataRowView)
            ' A row without an IncidentID yet keeps the previous IncidentGuid, caption and
            ' attachment filter, so prints and claims still target the last saved incident.
            If Not IsDBNull(drv("IncidentID")) Then
                IncidentGuid = CInt(drv("IncidentID"))
                lblCurrentRecord.Caption = drv("Reference").ToString
                ' Limits the attachment list to the current incident, for example "ParentID = 42"
                ' when IncidentID is 42.
                bsAttachments.Filter = "ParentID = " & IncidentGuid.ToString
            End If
        End If
        ' Runs even when Position is -1, so the buttons also reflect an empty register.
        UpdateDataControl()
    End Sub

    ''' <summary>The current incident's row, or Nothing when the register is empty.</summary>
    Private Function CurrentIncident() As DataRowView
        ' Current is not read on an empty list; every caller tests the result for Nothing.
        If bsIncidents.Count < 1 Then Return Nothing
        Return CType(bsIncidents.Current, DataRowView)
    End Function

    Private Sub rbDBMoveFirst_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveFirst.ItemClick
        ' Each move raises PositionChanged, which updates the caption, the attachment filter and
        ' the buttons. At either end the move changes nothing, but UpdateDataControl has already
        ' disabled those buttons.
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
        ' The rights check comes first, so nothing is committed or written without the edit right.
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        Try
            ' Validate pushes the focused editor's value into its binding, EndEdit commits it to
            ' the DataRow, and only then does Update write the row. If this order changes, the
            ' last typed value can be lost.
            Me.Validate()
            bsIncidents.EndEdit()
            ' Incidents are written before attachments. If this Update throws, the attachment
            ' steps do not run and only the message box appears.
            taIncidents.Update(ObmeRelDataSet.Incidents)
            bsAttachments.EndEdit()
            taAttachments.Update(ObmeRelDataSet.Attachments)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Changes Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Both the save button and the post button end up in SaveIncident.
    ''' </summary>
    Private Sub rbSaveChanges_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveChanges.ItemClick, rbDBPostChanges.ItemClick
        SaveIncident()
    End Sub

    Private Sub rbDBCancelChanges_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBCancelChanges.ItemClick
        ' Only the uncommitted edit of the current incident is undone. Rows already committed by
        ' EndEdit keep their values.
        bsIncidents.CancelEdit()
    End Sub

    ''' <summary>A new incident is entered through the wizard, then shown in the register.</summary>
    Public Sub AddNewIncident()
        If Not Rt_New Then
            NotAllowed()
            Exit Sub
        End If
        ' The wizard passes the new Reference back in btnAccept.Tag. The refill brings the new row
        ' in, and Find moves to it. If Find returns -1, the position stays where the refill left
        ' it.
        If frmIncidentWiz.ShowDialog() = DialogResult.OK Then
            Dim IncName As String = CStr(frmIncidentWiz.btnAccept.Tag)
            RefreshData()
            Dim pos As Integer = bsIncidents.Find("Reference", IncName)
            If pos >= 0 Then bsIncidents.Position = pos
        End If
        ' Disposed whether or not the wizard returned OK, so each call opens a fresh wizard.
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
        ' An empty register exits before the confirmation prompt.
        If drv Is Nothing Then Exit Sub
        If MessageBox.Show("Delete the incident report " & drv("Reference").ToString & " and its associate and witness reports?", "Delete Record",
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        Try
            ' The ID is read before RemoveCurrent, while the row is still current and readable.
            Dim uid As Integer = CInt(drv("IncidentID"))
            ' DeleteIncidentRecord runs first, then RemoveCurrent marks the row deleted and Update
            ' sends that deletion. RefreshData then reloads both tables. A failure at any step
            ' skips the steps after it and shows the message.
            SafeData.DeleteIncidentRecord(uid)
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
        ' All three print buttons pass IncidentGuid, which is set by PositionChanged, and differ
        ' only in the two flags: True in the second argument from the preview button, True in the
        ' third from the quick-assign button.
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
        ' frmIncReport also serves the report wizard; the caption marks it as the filter wizard
        ' here.
        frmIncReport.Text = "Filter Wizard"
        If frmIncReport.ShowDialog() = DialogResult.OK Then
            ' The wizard's filter replaces any earlier filter instead of adding to it.
            bsIncidents.Filter = frmIncReport.strFilter
            ' Every sort ends with IncDate. Index 0 sorts by date alone. Any index outside 0 to 2,
            ' including -1 when nothing is selected, sorts by TreatmentType.
            Select Case frmIncReport.cboSorts.SelectedIndex
                Case 0 : bsIncidents.Sort = "IncDate"
                Case 1 : bsIncidents.Sort = "IncType, IncDate"
                Case 2 : bsIncidents.Sort = "WorkStatus, IncDate"
                Case Else : bsIncidents.Sort = "TreatmentType, IncDate"
            End Select
        End If
        frmIncReport.Dispose()
        ' A new filter can change Count and Position, so the caption and buttons are refreshed
        ' even after Cancel.
        UpdateDataControl()
    End Sub

    Private Sub rbFilterWizard_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterWizard.ItemClick
        FilterWizard()
    End Sub

    Private Sub rbDefaultSort_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDefaultSort.ItemClick
        ' Clears the wizard's filter and returns to the Reference order.
        bsIncidents.RemoveFilter()
        bsIncidents.Sort = "Reference"
        UpdateDataControl()
    End Sub

    Private Sub rbReportWizard_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbReportWizard.ItemClick
        RptIncidentWizard()
        ' frmIncReport is disposed after the report wizard call, as FilterWizard does after its
        ' own dialog.
        frmIncReport.Dispose()
    End Sub

    Private Sub rbRptIncidentFields_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptIncidentFields.ItemClick
        RptFields()
        frmFieldsReport.Dispose()
    End Sub

    Private Sub rbWorkersComp_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbWorkersComp.ItemClick
        If bsIncidents.Count < 1 Then Exit Sub
        ' The claim form is loaded for IncidentGuid, the last incident seen by PositionChanged.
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
        ' Returns False without opening the lookup when the register is empty or the edit right is
        ' missing. In those cases lookup is left unset, so callers read it only on True.
        If CurrentIncident() Is Nothing Then Return False
        If Not Rt_Edit Then
            NotAllowed()
            Return False
        End If
        lookup = New zalsaRex.clsLookups
        ' A result of 1 means an employee was chosen and the lookup's rec fields hold that
        ' employee.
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
        ' The chosen entry comes back in the dialog's Tag. It is written to both the control and
        ' the row, so the display and the data match at once.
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
            ' The employee's details overwrite the incident's fields in one pick.
            drv("EmployName") = lookup.recName
            drv("EmployRef") = lookup.recRef
            drv("EmployID") = lookup.recUID
            drv("Shift") = lookup.recCrew
            drv("JobTitle") = lookup.recTitle
            ' A blank hire date from the lookup leaves the stored HireDate unchanged.
            If Trim(lookup.recHireDate) <> "" Then drv("HireDate") = lookup.recHireDate
            ' The row was written directly, not through the controls, so bound controls must be
            ' told to reread it.
            bsIncidents.ResetCurrentItem()
        End If
    End Sub

    ''' <summary>A signature lookup: the employee's name into the field, today's date into its date field.</summary>
    Private Sub SignBy(ByVal nameField As String, ByVal dateField As String)
        Dim lookup As zalsaRex.clsLookups = Nothing
        If PickEmployee(lookup) Then
            Dim drv As DataRowView = CurrentIncident()
            drv(nameField) = lookup.recName
            ' An empty dateField records only the name, as for MadeAssignment and Witness. Today
            ' carries no time part.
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
        ' Refilled after the pick, as on load, so the combo shows the current root cause list.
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
        ' A result of 1 means an asset was chosen, and its UID and description go into the
        ' incident.
        If lookup.ShowAssets(SafeData.MainConnect(), True, False, "") = 1 Then
            drv("EquipID") = lookup.recUID
            drv("EquipName") = lookup.recDescription
            bsIncidents.ResetCurrentItem()
        End If
    End Sub

    ''' <summary>Edits a long text of the incident in the text editor, as the associate and witness reports do.</summary>
    Private Sub EditText(ByVal box As Control, ByVal title As String)
        If CurrentIncident() Is Nothing Then Exit Sub
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        Dim TForm As New drabeRex.clsDocs
        ' Only the control's text changes, not the row. The value reaches the row through the
        ' control's binding when SaveIncident validates. A result of 1 means the edit was
        ' accepted.
        If TForm.ShowTextEditor(box.Text, title, "") = 1 Then box.Text = TForm.PlainText
    End Sub

    Private Sub btnEditDetails_Click(sender As Object, e As EventArgs) Handles btnEditDetails.Click
        EditText(txtDetails, "Incident Details")
    End Sub
    Private Sub btnEditTreatment_Click(sender As Object, e As EventArgs) Handles btnEditTreatment.Click
        EditText(txtTreatment, "Treatment Provided")
    End Sub
    Private Sub btnEditImmediate_Click(sender As Object, e As EventArgs) Handles btnEditImmediate.Click
        EditText(txtImmediateCause, "Immediate Causes")
    End Sub
    Private Sub btnEditBasicCause_Click(sender As Object, e As EventArgs) Handles btnEditBasicCause.Click
        EditText(txtBasicCauses, "Basic Causes")
    End Sub
    Private Sub btnEditReview_Click(sender As Object, e As EventArgs) Handles btnEditReview.Click
        EditText(txtHealthReview, "Safety Review")
    End Sub
    Private Sub btnEditCorrective_Click(sender As Object, e As EventArgs) Handles btnEditCorrective.Click
        EditText(txtCorrective, "Corrective Action")
    End Sub

    Private Sub btnEditLink_Click(sender As Object, e As EventArgs) Handles btnEditLink.Click
        ' bsAttachments only holds the current incident's attachments, because of the filter set
        ' in PositionChanged.
        If bsAttachments.Count < 1 Then Exit Sub
        If Not Rt_Edit Then
            NotAllowed()
            Exit Sub
        End If
        Dim docs As New drabeRex.clsDocs
        Dim drv As DataRowView = CType(bsAttachments.Current, DataRowView)
        ' Link and description are both replaced only when the dialog returns Ok.
        If docs.ShowLinks(drv("Description").ToString, drv("Link").ToString) = MsgBoxResult.Ok Then
            drv("Link") = docs.LinkPath
            drv("Description") = docs.LinkDescription
        End If
    End Sub
    Private Sub btnOpenLink_Click(sender As Object, e As EventArgs) Handles btnOpenLink.Click
        If bsAttachments.Count < 1 Then Exit Sub
        ' Opens the current attachment's stored link as it stands.
        LaunchApp(CType(bsAttachments.Current, DataRowView)("Link").ToString)
    End Sub

    Private Sub rbExit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExit.ItemClick
        frmBellaVel.Close()
    End Sub

    Private Sub rbFind_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFind.ItemClick
        GridView1.ShowFindPanel()
    End Sub

    Private Sub rbGridPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridPrint.ItemClick
        If Not Rt_Print Then
            NotAllowed()
            Exit Sub
        End If
        ' The grid preview needs the printing library; without it the user gets a message instead
        ' of an error.
        If Not GridControl1.IsPrintingAvailable Then
            MessageBox.Show("The 'Printing Library is not found'.", "Error")
            Exit Sub
        End If
        GridControl1.ShowPrintPreview()
    End Sub
    Private Sub rbGridReset_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridReset.ItemClick
        Dim msg As String = "Do you want to reset the Lookup grid to default settings?" & vbNewLine & vbNewLine & "WARNING: Any customization will be lost."
        ' Only Yes stores RESET; No and Cancel change nothing. The reset takes effect at the next
        ' load, when ucIncidents_Load skips the restore.
        If MessageBox.Show(msg, "Reset Grid", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = DialogResult.Yes Then
            SaveSetting("Maintenance Coordinator", "Incidents", "MainGrid", "RESET")
            MessageBox.Show("The default layout will be restored the next time the module is started. Be sure to save it after it loads.", "Restore Lookup Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub rbGridSave_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridSave.ItemClick
        ' Saved under regKey, the same key ucIncidents_Load restores from while the setting reads
        ' RELOAD.
        GridControl1.MainView.SaveLayoutToRegistry(regKey)
        MessageBox.Show("The Lookup Grid was saved and will be reapplied on next startup.", "Save Layout", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub rbHelp_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbHelp.ItemClick
        LaunchApp(IO.Path.Combine(AppPath(), "HelpFiles", "Safety Management.pdf"))
    End Sub
    Private Sub rbBrowseHelp_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBrowseHelp.ItemClick
        With OpenFileDialog
            .CheckPathExists = True
            .InitialDirectory = IO.Path.Combine(AppPath(), "HelpFiles")
            .FileName = "*.pdf"
            .Filter = "All Files (*.*)|*.*|PDF (*.pdf)|*.pdf"
            ' FilterIndex is one-based, so 2 selects the PDF entry and the dialog opens on the
            ' help folder's PDF files.
            .FilterIndex = 2
        End With
        If OpenFileDialog.ShowDialog() = DialogResult.OK Then LaunchApp(OpenFileDialog.FileName)
    End Sub
End Class
