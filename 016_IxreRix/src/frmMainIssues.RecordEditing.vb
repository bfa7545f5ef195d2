' Handles record editing on the issues form. It creates new issue rows, keeps the ribbon
' navigation buttons in step with the binding source, fills detail fields from lookup and
' assignment dialogs, and filters, prints and reports issues. Everything runs through the bsIssues
' binding source and its Current DataRowView, and IssueUid follows the IssueID of the current row
' so the print and work-assignment routines act on it. AddingRecord is shared state:
' bsIssues_AddingNew sets it, the PositionChanged and spin-edit handlers do nothing while it is
' True, and AddNewRecord clears it when it finishes. Most editing buttons first check Rt_Edit and
' an empty binding source before opening any dialog.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars

Partial Public Class frmMainIssues
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Add New Record Code"

    ''' <summary>
    ''' Creates an issue row with default values and saves it at once through taIssues so the
    ''' database assigns its IssueID. It then reloads the table, finds the row again by its
    ''' generated reference and captures that ID in IssueUid. AddingRecord is set by the AddingNew
    ''' event and stays True throughout, so PositionChanged does not overwrite the caption, IssueUid
    ''' or spin values partway through. The flag is cleared on both the success path and the error
    ''' path.
    ''' </summary>
    Private Sub AddNewRecord()
        Dim Pos As Integer
        Dim iReason As String
        Dim Cols As DataRowView
        'First get the next available Issue Number
        IssuesData.AutoNoReset(connIssues, "Issues", "IssueID")
        ' iReason holds the new reference text. It is the key used to find the saved row again
        ' after the reload below.
        iReason = NewIssueID(False)
        Try
            'gets the next autonumber identity to use for the essential
            'details of the Issue parent record
            ' Mono does not move the position to the row AddNew makes.
            bsIssues.Position = bsIssues.IndexOf(bsIssues.AddNew())
            ' -1 means no database ID exists yet; the real IssueID is read back after the update
            ' and fill.
            IssueUid = -1
            Cols = bsIssues.Current
            With Cols
                .Item("IssueType") = IssuesType
                .Item("Reference") = iReason
                .Item("IssueDate") = FormatDateTime(Now, DateFormat.LongTime)
                .Item("TxTime") = timeFormat(Now)
                ' Status "Needs Attention" with IsCompleted False makes the new row match the
                ' open-issues filter used by rbFilterOpen and by the Case Else view of btnRefresh.
                .Item("Status") = "Needs Attention"
                .Item("IsCompleted") = False
                .Item("EMailed") = False
                .Item("HasWO") = False
                .Item("SavedHistory") = False
                ' DownTime starts at 0; PositionChanged later splits this value into the hour and
                ' minute spin editors.
                .Item("DownTime") = 0
            End With

            dateIssue.EditValue = FormatDateTime(Now, DateFormat.ShortDate)
            timeIssue.EditValue = FormatDateTime(Now, DateFormat.ShortTime)

            TabControl.SelectedTabPageIndex = 1
            txtReference.Text = iReason
            txtReference.Focus()
            ' The position is saved because Fill reloads the Issues table and the binding source
            ' may not stay on the same row; restoring it is only a first guess, checked against
            ' the reference below.
            Pos = bsIssues.Position
            ' EndEdit commits the pending new row into the DataTable so that Update sends it as an
            ' insert; a row still in edit mode would not be written.
            bsIssues.EndEdit()
            taIssues.Update(ObmeRelDataSet.Issues)
            ' Refilling brings back the database-assigned IssueID for the row just inserted.
            taIssues.Fill(ObmeRelDataSet.Issues)
            bsIssues.Position = Pos
            Cols = bsIssues.Current
            IssueUid = Cols.Item("IssueID")
            'Now, check that the record is the one that had been created
            If IsDBNull(Cols.Item("Reference")) = False Then
                If Cols.Item("Reference") <> iReason Then
                    bsIssues.Position = bsIssues.Find("Reference", iReason)
                End If
            Else 'if not, force it to be
                bsIssues.Position = bsIssues.Find("Reference", iReason)
            End If
            ' Current is read again after any move, so IssueUid becomes the ID of the row that
            ' carries iReason.
            Cols = bsIssues.Current
            IssueUid = Cols.Item("IssueID")

            TabControl.SelectedTabPage = tabDetails

            'Now, set the defaults to be displayed
            ' Item 2, "Needs Attention", is the status the new row was given above.
            cboStatus.SelectedIndex = 2
            ' The caption shows only the reference because a new row has no asset name yet.
            lblCurrentRecord.Caption = iReason

        Catch ex As Exception
            ' The flag is cleared here as well as after the Try block, so a failed add does not
            ' leave PositionChanged and the spin handlers switched off.
            AddingRecord = False
            Dim strMessage As String = "Add New Record Error" & vbNewLine & vbNewLine & ex.Message
            strMessage = "Adding New Item Error:" & vbNewLine
            strMessage = strMessage & ex.Message & vbNewLine & vbNewLine
            strMessage = strMessage & "Module: frmMainIssues" & vbNewLine
            strMessage = strMessage & "Routine: AddNewRecord"
            MessageBox.Show(strMessage, "Execution Error",
                           MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Me.Cursor = Cursors.Default
        ' Reached on both paths; turns back on the handlers that AddingRecord suppressed.
        AddingRecord = False
    End Sub

#End Region

#Region "Ribbon DataBar Routines"

    ''' <summary>
    ''' Rebuilds the "Record x of y" caption and sets the data buttons from the 1-based index.
    ''' Example: position 0 of 10 gives "Record 1 of 10" with First and Previous disabled and Next
    ''' and Last enabled; position 9 disables Next and Last instead. With an empty list Position is
    ''' -1, so the caption reads "Record 0 of 0" and all navigation, delete, cancel and post buttons
    ''' are disabled.
    ''' </summary>
    Private Sub UpdateDataControl()
        Dim Index As Integer = bsIssues.Position + 1
        lblRecordxOFx.Caption = "Record " & Index.ToString & " of " & bsIssues.Count.ToString
        If bsIssues.Count > 0 Then
            If Index < 2 Then
                rbDBMoveFirst.Enabled = False
                rbDBMovePrevious.Enabled = False
            Else
                rbDBMoveFirst.Enabled = True
                rbDBMovePrevious.Enabled = True
            End If
            ' A single row (index 1, count 1) is both first and last, so all four navigation
            ' buttons are disabled.
            If Index >= bsIssues.Count Then
                rbDBMoveLast.Enabled = False
                rbDBMoveNext.Enabled = False
            Else
                rbDBMoveLast.Enabled = True
                rbDBMoveNext.Enabled = True
            End If

            rbDBCancelChanges.Enabled = True
            rbDBDelete.Enabled = True
            rbDBPostChanges.Enabled = True

        Else
            rbDBMoveFirst.Enabled = False
            rbDBMovePrevious.Enabled = False
            rbDBMoveLast.Enabled = False
            rbDBMoveNext.Enabled = False
            rbDBDelete.Enabled = False
            rbDBCancelChanges.Enabled = False
            rbDBDelete.Enabled = False
            rbDBPostChanges.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Each ribbon data button passes an action name to dataActions; the Tools ribbon buttons below
    ''' reuse the "AddNew" and "EndEdit" names.
    ''' </summary>
    Private Sub rbDBAddNew_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBAddNew.ItemClick
        dataActions("AddNew")
    End Sub

    Private Sub rbDBDelete_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBDelete.ItemClick
        dataActions("Remove")
    End Sub

    Private Sub rbDBPostChanges_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBPostChanges.ItemClick
        dataActions("EndEdit")
    End Sub

    Private Sub rbDBCancelChanges_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBCancelChanges.ItemClick
        dataActions("CancelEdit")
    End Sub

#End Region

#Region "Control Button Click Routines"

    ''' <summary>
    ''' Picks an employee through the zalsaRex lookup and writes the name into Reported By; only a
    ''' Result of 1 is treated as a selection. If the contact name is blank, the user may copy the
    ''' name, email and phone into the contact fields as well, so an existing contact is never
    ''' overwritten from here.
    ''' </summary>
    Private Sub btnReportedBy_Click(sender As System.Object, e As System.EventArgs) Handles btnReportedBy.Click
        Dim rptSel As New zalsaRex.clsLookups
        Dim Result As Integer
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If bsIssues.Count > 0 Then
            Result = rptSel.ShowEmployees(IssuesData.MainConnect(), True, True, "")
            If Result = 1 Then
                txtReportedBy.Text = rptSel.recName
                If Trim(txtContactName.Text) = "" Then 'blank so try to populate
                    If MessageBox.Show("Would you like to add the 'Reported By' information for the use with the 'Contact Information' section too?", _
                                       "Reported By", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        txtContactName.Text = rptSel.recName
                        txtEMail.Text = rptSel.recEmail
                        txtPhone.Text = rptSel.recPhone
                    End If
                End If
            End If
            rptSel = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Opens the shared assignment dialog with code 1402, the same code used to refill cboCrew. On
    ''' OK it copies the dialog's Tag text into the combo. Unlike the line and classification
    ''' buttons, this one refills the combo list only when OK is returned.
    ''' </summary>
    Private Sub btnCrew_Click(sender As System.Object, e As System.EventArgs) Handles btnCrew.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If bsIssues.Count > 0 Then
            frmIssueAssign.LoadandConnect(1402, False, "NONE")
            If frmIssueAssign.ShowDialog() = Windows.Forms.DialogResult.OK Then
                cboCrew.Text = frmIssueAssign.Tag
                FillIssuesCombo(cboCrew, 1402, False, "")
            End If
            ' Disposing after each use means the next click works with a newly created default
            ' instance that is loaded again through LoadandConnect.
            frmIssueAssign.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Same flow as btnCrew but with code 1404, and the combo list is refilled whether or not the
    ''' dialog returned OK.
    ''' </summary>
    Private Sub btnLine_Click(sender As System.Object, e As System.EventArgs) Handles btnLine.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If bsIssues.Count > 0 Then
            frmIssueAssign.LoadandConnect(1404, False, "NONE")
            If frmIssueAssign.ShowDialog() = Windows.Forms.DialogResult.OK Then
                cboLine.Text = frmIssueAssign.Tag
            End If
            FillIssuesCombo(cboLine, 1404, False, "")
            frmIssueAssign.Dispose()
        End If
    End Sub

#Region "Asset Look Up and Edit Box Processing Routines"

    ''' <summary>
    ''' The chosen asset's recUID is stored in txtAsset.Tag before Text is set, because changing
    ''' Text raises txtAsset_TextChanged, which reads the Tag to reload the issue combo. The asset
    ''' reference is cut to its first 30 characters by Mid.
    ''' </summary>
    Private Sub btnAsset_Click(sender As System.Object, e As System.EventArgs) Handles btnAsset.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If bsIssues.Count > 0 Then
            Dim rptSel As New zalsaRex.clsLookups
            Dim Result As Integer = rptSel.ShowAssets(IssuesData.MainConnect(), True, True, "")
            If Result = 1 Then
                txtAsset.Tag = rptSel.recUID
                txtAsset.Text = rptSel.recDescription
                txtAssetRef.Text = Mid(rptSel.recRef, 1, 30)
            End If
            rptSel = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Reloads cboIssue with code 1408, filtered by the asset ID in Tag; CStr turns a Nothing Tag
    ''' into an empty string, so the reload is skipped when no asset is set.
    ''' </summary>
    Private Sub txtAsset_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtAsset.TextChanged
        If Trim(CStr(txtAsset.Tag)) <> "" Then
            FillIssuesCombo(cboIssue, 1408, False, txtAsset.Tag.ToString)
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Opens the assignment dialog with code 1408, limited to the current asset ID or to "NONE"
    ''' when the Tag is blank, and titles the dialog with the asset description.
    ''' </summary>
    Private Sub btnIssue_Click(sender As System.Object, e As System.EventArgs) Handles btnIssue.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If bsIssues.Count < 1 Then Exit Sub

        Dim cgy As String = "NONE"
        If Trim(txtAsset.Tag.ToString) <> "" Then cgy = txtAsset.Tag.ToString

        frmIssueAssign.LoadandConnect(1408, False, cgy)
        frmIssueAssign.Text = "Issues Relating to: " & txtAsset.Text
        If frmIssueAssign.ShowDialog = Windows.Forms.DialogResult.OK Then
            cboIssue.Text = frmIssueAssign.Tag
        End If
        ' IssueUid is refreshed from the current row after the dialog closes.
        Dim Cols As DataRowView = bsIssues.Current
        IssueUid = Cols.Item("IssueID")

        ' The issue combo is reloaded only when an asset description is shown, again filtered by
        ' the asset ID.
        If Trim(txtAsset.Text) <> "" Then FillIssuesCombo(cboIssue, 1408, False, txtAsset.Tag.ToString)
        frmIssueAssign.Dispose()
    End Sub

#Region "Classification of Issue Processing Routines"

    ''' <summary>
    ''' Same pattern with code 1406 for the classification combo, which is refilled after the dialog
    ''' whatever its result.
    ''' </summary>
    Private Sub btnClassification_Click(sender As System.Object, e As System.EventArgs) Handles btnClassification.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If bsIssues.Count > 0 Then
            frmIssueAssign.LoadandConnect(1406, False, "NONE")
            If frmIssueAssign.ShowDialog() = Windows.Forms.DialogResult.OK Then
                cboClass.Text = frmIssueAssign.Tag
            End If
            FillIssuesCombo(cboClass, 1406, False, "")
            frmIssueAssign.Dispose()
        End If
    End Sub

#End Region

#Region "Contact Information Processing Routines"

    ''' <summary>
    ''' Unlike btnReportedBy, this fills the contact name, email and phone unconditionally,
    ''' replacing any existing contact.
    ''' </summary>
    Private Sub btnContact_Click(sender As System.Object, e As System.EventArgs) Handles btnContact.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If bsIssues.Count > 0 Then
            Dim rptSel As New zalsaRex.clsLookups
            Dim Result As Integer = rptSel.ShowEmployees(IssuesData.MainConnect(), True, True, "")
            If Result = 1 Then
                txtContactName.Text = rptSel.recName
                txtEMail.Text = rptSel.recEmail
                txtPhone.Text = rptSel.recPhone

            End If
            rptSel = Nothing
        End If
    End Sub

#End Region

#End Region

#Region "Data Binding Source Events"

    ''' <summary>
    ''' Raised by bsIssues.AddNew in AddNewRecord, before the new row becomes current, so the flag
    ''' is already True when PositionChanged fires.
    ''' </summary>
    Private Sub bsIssues_AddingNew(sender As System.Object, e As System.ComponentModel.AddingNewEventArgs) Handles bsIssues.AddingNew
        AddingRecord = True
    End Sub

    ''' <summary>
    ''' While AddingRecord is True this skips all work, so the half-built row does not overwrite
    ''' IssueUid or the caption; AddNewRecord sets both itself.
    ''' </summary>
    Private Sub bsIssues_PositionChanged(sender As System.Object, e As System.EventArgs) Handles bsIssues.PositionChanged
        If bsIssues.Count > 0 And AddingRecord = False Then
            Dim EndPos As Integer = 0
            Dim Cols As DataRowView = bsIssues.Current
            IssueUid = Cols.Item("IssueID")
            If IsDBNull(Cols.Item("AssetName")) = False Then
                ' Example: Reference "I-100" with AssetName " Pump " gives the caption "I-100
                ' [Pump]".
                lblCurrentRecord.Caption = Cols.Item("Reference") + "  [" + Trim(Cols.Item("AssetName")) + "]"
            Else
                lblCurrentRecord.Caption = Cols.Item("Reference")
            End If

            'Set the Duration time at the Control level
            If IsDBNull(Cols.Item("DownTime")) = False Then
                ' DownTime is stored as one value and split into minutes and hours by the BellaVel
                ' helpers; a null DownTime leaves the spin editors showing whatever they held
                ' before.
                spinMinutes.EditValue = BellaVel.modGeneralFunctions.TimeToMinutes(Cols.Item("DownTime"))
                spinHours.EditValue = BellaVel.modGeneralFunctions.TimeToHours(Cols.Item("DownTime"))
            End If

            ' Refreshes the "Record x of y" caption and the button states for the new position.
            UpdateDataControl()

            ' The issue combo depends on the row's asset: it is reloaded for the asset ID when
            ' asset text is present, and emptied otherwise.
            If Trim(txtAsset.Text) <> "" Then
                FillIssuesCombo(cboIssue, 1408, False, txtAsset.Tag.ToString)
            Else
                cboIssue.Properties.Items.Clear()
            End If
        Else
            lblCurrentRecord.Caption = "No Current Record"
        End If
    End Sub
#End Region

#Region "Down Time Spin Edit Control Events"

    ''' <summary>
    ''' Recombines the hour and minute editors into spinMinutes.Tag through TimeToInteger; changes
    ''' made while AddingRecord is True are ignored.
    ''' </summary>
    Private Sub spinMinutes_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles spinMinutes.EditValueChanged
        If AddingRecord = False Then
            spinMinutes.Tag = BellaVel.modGeneralFunctions.TimeToInteger(spinHours.EditValue, spinMinutes.EditValue)
        End If
    End Sub

    ''' <summary>
    ''' Both spin handlers compute the same combination from both editors' current values, so
    ''' changing either editor recalculates the whole duration.
    ''' </summary>
    Private Sub spinHours_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles spinHours.EditValueChanged
        If AddingRecord = False Then
            spinMinutes.Tag = BellaVel.modGeneralFunctions.TimeToInteger(spinHours.EditValue, spinMinutes.EditValue)
            ' Mono's EndEdit does not read bound controls back: the Tag binding is written here.
            spinMinutes.DataBindings("Tag").WriteValue()
        End If
    End Sub

#End Region

#Region "Actions Tab Control Button Process Routines"

    ''' <summary>
    ''' Sets only the manager's name text; no ID is stored in a Tag.
    ''' </summary>
    Private Sub btnManager_Click(sender As System.Object, e As System.EventArgs) Handles btnManager.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If bsIssues.Count > 0 Then
            Dim rptSel As New zalsaRex.clsLookups
            Dim Result As Integer = rptSel.ShowEmployees(IssuesData.MainConnect(), True, True, "")
            If Result = 1 Then
                txtManager.Text = rptSel.recName
            End If
            rptSel = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Stores both the employee's name and recUID; the ID goes into the bound Tag of txtAssignment.
    ''' </summary>
    Private Sub btnAssignment_Click(sender As System.Object, e As System.EventArgs) Handles btnAssignment.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If bsIssues.Count > 0 Then
            Dim rptSel As New zalsaRex.clsLookups
            Dim Result As Integer = rptSel.ShowEmployees(IssuesData.MainConnect(), True, True, "")
            If Result = 1 Then
                txtAssignment.Text = rptSel.recName
                txtAssignment.Tag = rptSel.recUID
                ' Mono's EndEdit does not read bound controls back: the Tag binding is written here.
                txtAssignment.DataBindings("Tag").WriteValue()
            End If
            rptSel = Nothing
        End If
    End Sub

#Region "Create Work Order Processing Routines"

    ''' <summary>
    ''' Allows at most one work order per issue: a non-null WorkID blocks creating another. The
    ''' wizard receives a summary line built from the Reference plus Line and Issue when present,
    ''' and the GeneralDetails text for the issue. Result is set to -1 before the call; when the
    ''' wizard returns 1, Result is written to WorkID and HasWO is set.
    ''' </summary>
    Private Sub btnCreateWO_Click(sender As System.Object, e As System.EventArgs) Handles btnCreateWO.Click
        If bsIssues.Count > 0 Then
            Dim Cols As DataRowView = bsIssues.Current
            Dim Result As Integer
            If IsDBNull(Cols.Item("WorkID")) = False Then
                MessageBox.Show("A work order has already been created for this issue. You cannot create another one.", "Create Work Order", _
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            ' Example: Reference "I-7", Line "L2" and Issue "Leak" give "Work Order from Issue:
            ' I-7, Line/System: L2, Issue/Problem: Leak".
            Dim iDetails As String = "Work Order from Issue: " + Cols.Item("Reference")
            Dim ctDetails As String = ""
            ctDetails = GeneralDetails(Cols.Item("IssueID")) 'Get the standard details
            If IsDBNull(Cols.Item("Line")) = False Then
                iDetails += ", Line/System: " + Cols.Item("Line")
            End If
            If IsDBNull(Cols.Item("Issue")) = False Then
                iDetails += ", Issue/Problem: " + Cols.Item("Issue")
            End If
            Result = -1
            Dim newWO As New zalnoVio.clsWorkOrders
            If newWO.ShowWOWizard(IssuesData.WOConnect(), IssuesData.MainConnect(), True, Result, False, iDetails, ctDetails) = 1 Then

                ' These values are set on the current row only; no Update is called here.
                Cols.Item("WorkID") = Result
                Cols.Item("HasWO") = True
            End If
            newWO = Nothing
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Requires an AssetID on the current row. If SavedHistory is already True, the user may add
    ''' another history record and the flag is left as it is; otherwise SavedHistory is set to the
    ''' save result. Only Yes proceeds, and No and Cancel both do nothing. The confirmation message
    ''' appears only when SaveIssueHistory returns True.
    ''' </summary>
    Private Sub btnSaveHistory_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveHistory.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        Dim isSuccess As Boolean = False
        If bsIssues.Count > 0 Then
            Dim Cols As DataRowView = bsIssues.Current
            If IsDBNull(Cols.Item("AssetID")) = True Then
                MessageBox.Show("There is no Asset assigned to this issue. Action Aborted.", "Save to History", _
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            If Cols.Item("SavedHistory") = True Then
                If MessageBox.Show("This issue has already been saved to History. Do you want to create another history record?", _
                                   "Save to Asset History", MessageBoxButtons.YesNoCancel, _
                                   MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    isSuccess = SaveIssueHistory(Cols.Item("IssueID"), False)
                End If
            Else
                If MessageBox.Show("Do you want to save a copy of this issue to the Asset's History Log?", _
                                   "Save to Asset History", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = _
                                   Windows.Forms.DialogResult.Yes Then
                    isSuccess = SaveIssueHistory(Cols.Item("IssueID"), False)
                    Cols.Item("SavedHistory") = isSuccess
                End If
            End If
            If isSuccess = True Then
                MessageBox.Show("Issue was saved to the Asset's History Log", "Save History", _
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Parts can be opened only for an issue that has an asset, because both IssueID and AssetID
    ''' are passed to frmIssueParts.
    ''' </summary>
    Private Sub btnIssueParts_Click(sender As System.Object, e As System.EventArgs) Handles btnIssueParts.Click
        Dim Msg As String
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If
        If bsIssues.Count > 0 Then
            Dim Cols As DataRowView = bsIssues.Current
            If IsDBNull(Cols.Item("AssetID")) = True Then
                Msg = "For tracking purposes you are only allowed to add Parts to issues with an Asset assigned to it. Action Aborted"
                MessageBox.Show(Msg, "Issue Parts", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            frmIssueParts.LoadandConnect(Cols.Item("IssueID"), Cols.Item("AssetID"), False)
            frmIssueParts.ShowDialog()
            frmIssueParts.Dispose()
        End If
    End Sub

#End Region

#Region "Tools Main Ribbon Button Processes"

    Private Sub rbAddRecord_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddRecord.ItemClick
        dataActions("AddNew")
    End Sub

    Private Sub rbSaveChanges_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveChanges.ItemClick
        dataActions("EndEdit")
    End Sub

    ''' <summary>
    ''' Shows the production counts dialog modally and disposes it so the next open starts fresh.
    ''' </summary>
    Private Sub rbProductionCounts_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbProductionCounts.ItemClick
        frmProdCounts.ShowDialog()
        frmProdCounts.Dispose()
    End Sub

#Region "Main Data View Ribbon Button Procesing Routines"

    ''' <summary>
    ''' Reuses btnRefresh through PerformClick, so the default filter and the refresh button share
    ''' one code path.
    ''' </summary>
    Private Sub rbDefaultFilter_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDefaultFilter.ItemClick
        btnRefresh.PerformClick()
    End Sub

#Region "Filter Button Routines"

    ''' <summary>
    ''' Builds the view filter from cboViewOptions. Index 0 keeps the last 30 days, index 1 the last
    ''' 90 days, and any other index, including -1 with nothing selected, shows open issues that are
    ''' not completed. The date is written in MM/dd/yyyy form with the invariant culture inside #
    ''' delimiters, the date literal form DataView filter expressions use, so the filter does not
    ''' depend on the user's regional settings.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As System.Object, e As System.EventArgs) Handles btnRefresh.Click
        Dim sFilter As String

        'First set a default filter for the main issue views
        Dim FilterDate As Date = DateAdd(DateInterval.Day, -30, Now)
        sFilter = "IssueDate >= #" & FilterDate.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "#"

        With cboViewOptions
            Select Case .SelectedIndex
                Case 0 'Last 30 Days
                    FilterRecords(sFilter)

                Case 1 'Last 90 Days
                    FilterDate = DateAdd(DateInterval.Day, -90, Now)
                    sFilter = "IssueDate >= #" & FilterDate.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "#"
                    FilterRecords(sFilter)

                Case Else 'Rest are the all filter settings
                    sFilter = "(Status = 'Needs Attention' OR Status = '>>URGENT ISSUE<<') AND IsCompleted = False"
                    FilterRecords(sFilter)
            End Select

        End With

    End Sub

    ''' <summary>
    ''' Every filter is prefixed with the current IssuesType, so the view stays within one issue
    ''' type; blank input leaves the current filter unchanged. Rows are sorted by IssueDate and then
    ''' Reference. The first row is selected and the buttons refreshed only when more than one row
    ''' remains. An invalid filter expression is reported in the message box from the Catch block.
    ''' </summary>
    Private Sub FilterRecords(strFilter As String)
        If Trim(strFilter) = "" Then Exit Sub
        Try
            bsIssues.Filter = "IssueType = '" & IssuesType.ToString & "' AND " & strFilter
            bsIssues.Sort = "IssueDate, Reference"
            If bsIssues.Count > 1 Then
                bsIssues.MoveFirst()
                UpdateDataControl()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Filter Records Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub rbFilterOpen_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterOpen.ItemClick
        Dim FilterText As String
        ' "Open" means a status of Needs Attention or urgent, with IsCompleted False.
        FilterText = "IssueType = '" & IssuesType.ToString & "' AND (Status = 'Needs Attention' OR Status = '>>URGENT ISSUE<<') AND IsCompleted = False"
        FilterRecords(FilterText)
    End Sub

    Private Sub rbFilterUrgent_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterUrgent.ItemClick
        Dim FilterText As String
        FilterText = "IssueType = '" & IssuesType.ToString & "' AND Status = '>>URGENT ISSUE<<' AND IsCompleted = False"
        FilterRecords(FilterText)
    End Sub

    Private Sub rbFilterAll_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterAll.ItemClick
        Dim FilterText As String
        ' Keeps every row of this issue type whose status is not the literal text "Show All".
        FilterText = "IssueType = '" & IssuesType.ToString & "' AND Status <> 'Show All'"
        FilterRecords(FilterText)
    End Sub

#End Region

#Region "Print Button Process Routines"

    ''' <summary>
    ''' The three print buttons differ only in the two flags passed to PrintIssue; each prints
    ''' IssueUid, which follows the current row.
    ''' </summary>
    Private Sub rbPrintPreview_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintPreview.ItemClick
        Me.Cursor = Cursors.WaitCursor
        PrintIssue(IssueUid, True, False, "")
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub rbPrintRecord_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintRecord.ItemClick
        Me.Cursor = Cursors.WaitCursor
        PrintIssue(IssueUid, False, False, "")
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub rbQuickPrint_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbQuickPrint.ItemClick
        Me.Cursor = Cursors.WaitCursor
        PrintIssue(IssueUid, False, True, "")
        Me.Cursor = Cursors.Default
    End Sub

#End Region

#End Region

#Region "Work Assignment Ribbon Button Process"

    ''' <summary>
    ''' Prints the work assignment for the issue in IssueUid, with a wait cursor while it runs.
    ''' </summary>
    Private Sub btnWorkAssignment_Click(sender As System.Object, e As System.EventArgs) Handles btnWorkAssignment.Click
        Me.Cursor = Cursors.WaitCursor
        PrintWorkAssigment(IssueUid, "")
        Me.Cursor = Cursors.Default
    End Sub

#End Region

#Region "Report Wizard Routines"

    ''' <summary>
    ''' The sort chosen in frmIssueWizSort comes back in its Tag. The report title is "Maintenance
    ''' Issues" unless IssuesType equals IGeneral. The dialog is disposed whether or not OK was
    ''' pressed.
    ''' </summary>
    Private Sub rbReportIssueWizard_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbReportIssueWizard.ItemClick
        frmIssueWizSort.LoadAndConnect("Issues Report Wizard")
        If frmIssueWizSort.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim RptTitle As String = "Maintenance Issues"
            Dim sSort As String = frmIssueWizSort.Tag
            If IssuesType = IGeneral Then RptTitle = "General Issues"
            Me.Cursor = Cursors.WaitCursor
            RptIssuesMainWizard(RptTitle, sSort)
            Me.Cursor = Cursors.Default
        End If
        frmIssueWizSort.Dispose()
    End Sub

#End Region

#End Region

End Class
