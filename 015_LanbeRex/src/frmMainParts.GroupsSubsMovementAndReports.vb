' Handles the parts form's attachments, group assignments, substitute parts, stock movement,
' filtering and report and label printing. Most actions follow one pattern: a permission check, a
' modal dialog, then acting on the dialog's Tag or fields and disposing it. The current part's
' PartID keys the group queries, the substitute rows and the movement calls. Attachments and
' substitutes share the AddingRecord flag: a binding source's AddingNew sets it, and the
' PositionChanged that follows runs the matching add routine. Report handlers build a SQL string
' and a title, then pass both to a report routine.
Imports System.Data.OleDb

Imports DevExpress.XtraEditors
Imports DevExpress.XtraTab
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid.Views.Grid

Imports smc_Bar_Codes.clsBarCodes
Imports zalsaRex.clsLookups
Imports drabeRex.clsDocs

Partial Public Class frmMainParts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Parts"

    ''' <summary>
    ''' Returns the chosen file path, or the literal "Cancel" when the user dismisses the dialog or
    ''' showing it throws. Callers must test for that text rather than for an empty string. A
    ''' non-blank CurrentPath seeds both the start folder and the file name, so the dialog reopens
    ''' at the current attachment.
    ''' </summary>
    Private Function AttachmentPath(Optional ByVal CurrentPath As String = "") As String
        Dim StrFilePath As String = "Cancel"

        With OpenFileDialog1
            .CheckFileExists = True
            .CheckPathExists = True
            If Trim(CurrentPath) <> "" Then
                .InitialDirectory = CurrentPath
                .FileName = CurrentPath
            Else
                .FileName = "New Attachment"
            End If
            .Multiselect = False
            .ShowReadOnly = False
            .Filter = "All Files|*.*"
            .FilterIndex = 1
        End With

        Try
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                StrFilePath = OpenFileDialog1.FileName
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Attachment Path Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Return StrFilePath
    End Function

    ''' <summary>
    ''' Opens the link editor on the current attachment row and writes Description and Path back
    ''' only when it returns vbOK. The edits stay pending in the row until the binding source or
    ''' adapter saves them.
    ''' </summary>
    Private Sub btnEditLink_Click_1(sender As System.Object, e As System.EventArgs) Handles btnEditLink.Click
        If Rt_Edit = False Then
            NotAllowed()
            Return
        End If

        Dim NewDialog As drabeRex.clsDocs
        Dim NewRow As DataRowView

        If bsAttachments.Count > 0 Then
            NewDialog = New drabeRex.clsDocs
            NewRow = CType(bsAttachments.Current, DataRowView)

            ' A null Description shows as "New" in the editor, so an unnamed link still gets a
            ' default label.
            Dim strLink As String = "New"
            If IsDBNull(NewRow("Description")) = False Then strLink = CStr(NewRow("Description"))

            If NewDialog.ShowLinks(strLink, CStr(NewRow("Path"))) = vbOK Then
                NewRow("Description") = NewDialog.LinkDescription
                NewRow("Path") = NewDialog.LinkPath
            End If

            NewDialog = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Passes the current attachment's stored Path unchanged to LaunchApp. There is no check on
    ''' whether the file exists.
    ''' </summary>
    Private Sub btnOpenLink_Click_1(sender As System.Object, e As System.EventArgs) Handles btnOpenLink.Click
        If bsAttachments.Count < 1 Then Exit Sub

        Dim drvAtt As DataRowView
        Dim strPath As String

        drvAtt = CType(bsAttachments.Current, DataRowView)
        strPath = CStr(drvAtt("Path"))
        LaunchApp(strPath)
    End Sub

    ''' <summary>
    ''' AddingNew fires before the new row becomes current. Setting the flag here lets the
    ''' PositionChanged that follows know the move came from an add.
    ''' </summary>
    Private Sub bsAttachments_AddingNew1(sender As System.Object, e As System.ComponentModel.AddingNewEventArgs) Handles bsAttachments.AddingNew
        AddingRecord = True
    End Sub

    ''' <summary>
    ''' Runs AddAttachment only for the position change caused by a new row. Ordinary navigation
    ''' leaves the flag False and does nothing.
    ''' </summary>
    Private Sub bsAttachments_PositionChanged(sender As System.Object, e As System.EventArgs) Handles bsAttachments.PositionChanged
        If AddingRecord = True Then AddAttachment()
    End Sub

    ''' <summary>
    ''' Reloads listGroups from a join of Parts_Groups and Parts_Assign filtered on the current
    ''' PartID and sorted by group description. Rows with a null Description are skipped, so the
    ''' list can hold fewer items than the part has assignments.
    ''' </summary>
    Private Sub ShowAssignedGroups()
        Dim strSQL As String
        strSQL = "SELECT Parts_Groups.*, Parts_Assign.* FROM Parts_Groups INNER JOIN Parts_Assign ON Parts_Groups.GroupID = "
        strSQL = strSQL & "Parts_Assign.GroupCnt WHERE Parts_Assign.PartCnt = " & PartID.ToString & " ORDER BY Parts_Groups.Description"

        Dim NewData As OleDbDataReader
        NewData = PartsData.MainDataReader(strSQL)

        listGroups.Items.Clear()

        ' The reader is closed on every path, including when no rows come back.
        If NewData.HasRows = True Then
            Do While NewData.Read
                If IsDBNull(NewData("Description")) = False Then listGroups.Items.Add(NewData("Description"))
            Loop
        End If

        NewData.Close()
    End Sub

    ''' <summary>
    ''' Needs both edit and new rights. The dialog's Tag holds the group name, used for the
    ''' duplicate check and the list text, while btnSelect.Tag holds the numeric group ID passed to
    ''' AssignGroup. The list item is added only when AssignGroup reports True.
    ''' </summary>
    Private Sub btnAddGroup_Click(sender As System.Object, e As System.EventArgs) Handles btnAddGroup.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If

        If Rt_New = False Then
            NotAllowed()
            Exit Sub
        End If

        If frmPartGroups.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If HasDuplicateGroup(frmPartGroups.Tag) = False Then
                If AssignGroup(PartID, CInt(frmPartGroups.btnSelect.Tag)) = True Then
                    listGroups.Items.Add(frmPartGroups.Tag)
                End If
            End If
        End If

        ' Disposing the default instance means the next use of frmPartGroups gets a fresh form.
        frmPartGroups.Dispose()
    End Sub

    ''' <summary>
    ''' Compares GroupName against each list item in turn and warns on the first match. With an
    ''' empty list the early exit returns the Boolean default, False, so the first group is never
    ''' treated as a duplicate.
    ''' </summary>
    Private Function HasDuplicateGroup(ByVal GroupName) As Boolean
        Dim dblCnt, dblEnd As Long
        Dim IsDup As Boolean = False

        If listGroups.Items.Count < 1 Then Exit Function

        dblEnd = listGroups.Items.Count - 1

        For dblCnt = 0 To dblEnd
            If listGroups.Items.Item(CInt(dblCnt)) = GroupName Then
                IsDup = True
                MessageBox.Show("The selected group has already been assigned.", "Duplicate Group", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit For
            End If
        Next dblCnt

        Return IsDup
    End Function

    ''' <summary>
    ''' Needs both edit and delete rights, a selected list item and at least one inventory record.
    ''' </summary>
    Private Sub btnRemoveGroup_Click(sender As System.Object, e As System.EventArgs) Handles btnRemoveGroup.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If

        If Rt_Delete = False Then
            NotAllowed()
            Exit Sub
        End If

        If (listGroups.SelectedIndex < 0) Or (bsInventory.Count < 1) Then Exit Sub

        Dim strItem As String = CStr(listGroups.SelectedItem)

        Dim strMsg As String = "Do you really want to delete the selected item?" & vbCrLf & vbCrLf & strItem

        Try
            If MessageBox.Show(strMsg, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                ' The group is found again by its displayed name and the part's ID. A result of -1
                ' means no match, and then nothing is deleted.
                Dim GroupID As Integer = FindGroupID(strItem, PartID)
                If GroupID > -1 Then
                    ' The list is reloaded only when the delete reports success. HasChanges is set
                    ' whenever a group ID was found, even if the delete returned False.
                    If PartsData.DeletePartGroup(GroupID) = True Then
                        ShowAssignedGroups()
                    End If
                    HasChanges = True
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Delete Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The lookup dialog returns the chosen part's PartCnt in its Tag. The inventory binding source
    ''' moves to that row and the details tab is shown.
    ''' </summary>
    Private Sub rbPartLookup_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPartLookup.ItemClick
        If frmInventoryLook.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim intPartID As Integer = CInt(frmInventoryLook.Tag)
            bsInventory.Position = bsInventory.Find("PartCnt", intPartID)
            TabControl.SelectedTabPage = tabDetails
        End If

        frmInventoryLook.Dispose()
    End Sub

#End Region

#Region "Substitute Parts"

    ''' <summary>
    ''' Does nothing while the inventory is empty. Other navigator buttons keep their default
    ''' behaviour.
    ''' </summary>
    Private Sub dataSubs_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataSubs.ButtonClick
        If bsInventory.Count < 1 Then Exit Sub

        If e.Button.ButtonType = NavigatorButtonType.Remove Then
            ' Marking the click handled stops the navigator's own removal, so only RemoveSubPart's
            ' confirmation can delete the row.
            e.Handled = True
            RemoveSubPart()
        ElseIf e.Button.ButtonType = NavigatorButtonType.EndEdit Then
            Try
                ' Commits the pending edit to the Parts_Subs table, then writes that whole table
                ' back through the adapter.
                bsParts_Subs.EndEdit()
                taParts_Subs.Update(Me.MCMainDataSet.Parts_Subs)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Save Attachment Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Fills the newly added substitute row from the inventory lookup and saves it at once. If the
    ''' lookup is cancelled, CancelEdit drops the pending new row so no empty substitute is left
    ''' behind.
    ''' </summary>
    Private Sub AddSubPart()
        If AddingRecord = False Then Exit Sub
        ' Cleared at once as well: under Mono the edits below move the position again.
        AddingRecord = False

        Dim intPartID As Integer

        If frmInventoryLook.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            intPartID = CInt(frmInventoryLook.Tag)

            Dim drvParts As DataRowView

            Try
                ' The current row is the new one, because the position change from the add is what
                ' called this routine. PartCnt links it to the part being viewed, and SubID holds
                ' the chosen substitute's PartCnt.
                drvParts = CType(bsParts_Subs.Current, DataRowView)
                drvParts("PartCnt") = PartID
                drvParts("SubID") = intPartID
                drvParts("Description") = frmInventoryLook.PartName
                drvParts("PartID") = frmInventoryLook.PartRef
                bsParts_Subs.EndEdit()
                taParts_Subs.Update(Me.MCMainDataSet.Parts_Subs)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Add Subsitute Part Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            bsParts_Subs.CancelEdit()
        End If

        frmInventoryLook.Dispose()
        ' Cleared again at the end, so a position change raised by the lookup or the save cannot
        ' leave the flag set.
        AddingRecord = False
    End Sub

    Private Sub bsParts_Subs_AddingNew(sender As System.Object, e As System.ComponentModel.AddingNewEventArgs) Handles bsParts_Subs.AddingNew
        AddingRecord = True
    End Sub

    ''' <summary>
    ''' Paired with the AddingNew handler above, in the same way as the attachment handlers.
    ''' </summary>
    Private Sub bsParts_Subs_PositionChanged(sender As System.Object, e As System.EventArgs) Handles bsParts_Subs.PositionChanged
        If AddingRecord = True Then AddSubPart()
    End Sub

    ''' <summary>
    ''' Removes the current substitute from the binding source only after a Yes. The removal reaches
    ''' the database only when the adapter's Update runs later, either from the EndEdit button or
    ''' the next AddSubPart.
    ''' </summary>
    Private Sub RemoveSubPart()
        If bsParts_Subs.Count < 1 Then Exit Sub

        Dim drvParts As DataRowView = CType(bsParts_Subs.Current, DataRowView)
        Dim strItem As String = drvParts("Description").ToString
        Dim strMsg As String = "Do you really want to remove the selected substitute part?" & vbCrLf & vbCrLf & strItem

        Try
            If MessageBox.Show(strMsg, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                bsParts_Subs.RemoveCurrent()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Remove Substitute Part Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Moves the main inventory to the part recorded in the current substitute row's SubID. This is
    ''' the same PartCnt key the inventory lookup uses.
    ''' </summary>
    Private Sub btnViewSubPart_Click(sender As System.Object, e As System.EventArgs) Handles btnViewSubPart.Click
        If bsParts_Subs.Count < 1 Then Exit Sub

        Dim drvSubs As DataRowView

        drvSubs = CType(bsParts_Subs.Current, DataRowView)
        Dim intPartID As Integer = CInt(drvSubs("SubID"))
        bsInventory.Position = bsInventory.Find("PartCnt", intPartID)
    End Sub

#End Region

#Region "Tab 3: Part Movement"

    Private Sub rbPartsCheckout_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPartsCheckout.ItemClick
        PartsCheckout()
    End Sub

    ''' <summary>
    ''' Records one stock movement for the current part and updates the displayed in-stock quantity
    ''' to match. A cancelled dialog is disposed and changes nothing.
    ''' </summary>
    Public Sub PartsCheckout()
        If frmCheckout.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
            frmCheckout.Dispose()
            Exit Sub
        End If

        Dim intQty, intCurrentQty As Integer
        Dim strCheckedOutBy, strAccount, strReason As String

        intCurrentQty = 0
        ' Val reads the leading number, so "12 pcs" gives 12. A blank box counts as 0.
        If Trim(txtInStockQty.Text) <> "" Then intCurrentQty = CInt(Val(txtInStockQty.Text))
        intQty = CInt(frmCheckout.spinQuantity.Value)
        strCheckedOutBy = frmCheckout.txtCheckedOutBy.Text
        strAccount = frmCheckout.cboAccount.Text
        strReason = CStr(frmCheckout.cboCheckoutReason.EditValue)

        Dim intNewQty As Integer
        ' Only the exact reason "Item Received" adds stock. Every other reason subtracts. For
        ' example, with 10 in stock and a quantity of 3, receiving gives 13 and any other reason
        ' gives 7. Nothing stops the result going below zero.
        If strReason = "Item Received" Then
            intNewQty = intCurrentQty + intQty
        Else
            intNewQty = intCurrentQty - intQty
        End If

        ' The movement is logged with the raw quantity and reason. Only the text box gets the new
        ' total here, so saving it is left to the form's normal record save.
        PartsData.PartsMovement(PartID, strReason, intQty, strCheckedOutBy, strAccount, "")
        txtInStockQty.Text = CStr(intNewQty)

        frmCheckout.Dispose()
    End Sub

    ''' <summary>
    ''' Needs edit and delete rights and at least one movement row. Only the Yes answer removes the
    ''' row, so No and Cancel both leave it in place.
    ''' </summary>
    Private Sub btnRemoveActivity_Click(sender As System.Object, e As System.EventArgs) Handles btnRemoveActivity.Click
        If Rt_Edit = False Then
            NotAllowed()
            Exit Sub
        End If

        If Rt_Delete = False Then
            NotAllowed()
            Exit Sub
        End If

        If bsParts_Move.Count <= 0 Then Exit Sub

        If MessageBox.Show("Do you really want to remove the selected activity record?", "WARNING: Delete Record", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            'Delete the selected parts checkout record
            bsParts_Move.RemoveCurrent()
        End If
    End Sub

#End Region

#Region "Reporting"

    ''' <summary>
    ''' Checks for a ModSettings row with ModuleNo '3000' and calls CreateSettings when none exists.
    ''' The reader is closed before CreateSettings runs, and Close is also called afterwards on
    ''' every path.
    ''' </summary>
    Private Sub SetUserFields()
        Dim NewData As System.Data.OleDb.OleDbDataReader
        Dim strSQL As String

        strSQL = "SELECT * FROM ModSettings WHERE ModuleNo = '3000'"
        NewData = PartsData.MainDataReader(strSQL)

        If NewData.HasRows = False Then
            NewData.Close()
            CreateSettings()
        End If

        NewData.Close()
    End Sub

    ''' <summary>
    ''' The three ribbon print items and PrintRecord all print the current PartID and differ only in
    ''' the two flags. Preview passes True then False, quick print passes False then True, and the
    ''' plain print item passes False for both.
    ''' </summary>
    Private Sub rbPrintRecord_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintRecord.ItemClick
        PrintInventoryItem(PartID, False, False)
    End Sub

    Private Sub rbQuickPrint_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbQuickPrint.ItemClick
        PrintInventoryItem(PartID, False, True)
    End Sub

    Private Sub rbPrintPreview_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintPreview.ItemClick
        PrintInventoryItem(PartID, True, False)
    End Sub

    Public Sub PrintRecord()
        PrintInventoryItem(PartID, True, False)
    End Sub

    ''' <summary>
    ''' RemoveFilter clears only the filter. Any Sort set by the filter wizard stays in effect.
    ''' </summary>
    Public Sub DefaultFilter()
        Me.Cursor = Cursors.WaitCursor
        bsInventory.RemoveFilter()
        Me.Cursor = Cursors.Default
    End Sub

#Region "Inventory Reports"

    ''' <summary>
    ''' The report dialog's Tag holds the query string that InventoryReport runs.
    ''' </summary>
    Private Sub rbInventoryReport_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbInventoryReportPDF.ItemClick
        If frmInventoryRpt.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Me.Cursor = Cursors.WaitCursor
            InventoryReport(CStr(frmInventoryRpt.Tag), "Inventory Report")
            Me.Cursor = Cursors.Default
        End If

        frmInventoryRpt.Dispose()
    End Sub

    Private Sub rbRepordWizard_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRepordWizard.ItemClick
        ' Hides the dialog's third tab page for the wizard report. Because the dialog is disposed
        ' afterwards, the change applies to this showing only.
        frmInventoryRpt.TabControl.TabPages(2).PageVisible = False

        If frmInventoryRpt.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Me.Cursor = Cursors.WaitCursor
            WizardReport(CStr(frmInventoryRpt.Tag), "Wizard Report")
            Me.Cursor = Cursors.Default
        End If

        frmInventoryRpt.Dispose()
    End Sub

    Private Sub rbUnderstckReport_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbUnderstckReport.ItemClick
        Me.Cursor = Cursors.WaitCursor

        ' Uses the same InStockQty < MinLevel condition as the understock filter, but against the
        ' database rather than the binding source. The date in the title is today's short date.
        Dim UnderStock As String = "SELECT * FROM Inventory WHERE InStockQty < MinLevel ORDER BY Reference, Description"

        WizardReport(UnderStock, "Under Stock Report - " & FormatDateTime(Now, DateFormat.ShortDate))

        Me.Cursor = Cursors.Default
    End Sub

#End Region

#Region "Inventory Sorting"

    Private Sub rbSortDefault_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSortDefault.ItemClick
        DefaultFilter()
    End Sub

    ''' <summary>
    ''' Filters the bound inventory in memory. The filter stays until DefaultFilter or another
    ''' filter replaces it.
    ''' </summary>
    Private Sub rbSortUnderstock_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSortUnderstock.ItemClick
        bsInventory.Filter = "InStockQty < MinLevel"
    End Sub

    Private Sub rbSortLocation_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSortLocation.ItemClick
        Dim NewLookup As New zalsaRex.clsLookups

        If NewLookup.ShowQuick(PartsData.MainConnect(), Quick_Type.Parts_Location, "Locations", False, False) = vbOK Then
            ' Single quotes in the chosen text are doubled, so a location like O'Brien Bay becomes
            ' 'O''Brien Bay' in the filter expression.
            bsInventory.Filter = "Location = '" & Replace(NewLookup.qwkText, "'", "''") & "'"
        End If

        NewLookup = Nothing
    End Sub

    Private Sub rbSortClassifications_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSortClassifications.ItemClick
        Dim NewLookup As New zalsaRex.clsLookups

        If NewLookup.ShowQuick(PartsData.MainConnect(), Quick_Type.Parts_Class, "Classifications", False, False) = vbOK Then
            bsInventory.Filter = "Classification = '" & Replace(NewLookup.qwkText, "'", "''") & "'"
        End If

        NewLookup = Nothing
    End Sub

    ''' <summary>
    ''' Uses the report dialog only for its PartFilter and PartSort values. The tab change and the
    ''' relabelled title last only until the dialog is disposed.
    ''' </summary>
    Private Sub rbFilterWizard_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterWizard.ItemClick
        frmInventoryRpt.TabControl.TabPages(2).PageVisible = False
        frmInventoryRpt.lblReportName.Text = "     Filter Wizard"

        If frmInventoryRpt.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Me.Cursor = Cursors.WaitCursor

            bsInventory.Filter = frmInventoryRpt.PartFilter
            bsInventory.Sort = frmInventoryRpt.PartSort

            Me.Cursor = Cursors.Default
        End If

        frmInventoryRpt.Dispose()
    End Sub

    ''' <summary>
    ''' The report title has two lines: either "Movement Report" or the single chosen reason, then
    ''' the start and end dates as short dates joined by " - ". The dialog's Tag holds the query.
    ''' </summary>
    Private Sub rbReportMovement_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbReportMovement.ItemClick
        frmMoveReport.lblDialogTitle.ImageIndex = 0

        Dim strTitle As String

        If frmMoveReport.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Me.Cursor = Cursors.WaitCursor

            If frmMoveReport.ckUseAllTypes.Checked = True Then
                strTitle = "Movement Report"
            Else
                strTitle = CStr(frmMoveReport.cboCheckoutReason.EditValue)
            End If

            strTitle = strTitle & vbCrLf & FormatDateTime(CDate(frmMoveReport.dateStart.EditValue), DateFormat.ShortDate)
            strTitle = strTitle & " - " & FormatDateTime(CDate(frmMoveReport.dateEnd.EditValue), DateFormat.ShortDate)

            MovementReport(CStr(frmMoveReport.Tag), strTitle)
            Me.Cursor = Cursors.Default
        End If

        frmMoveReport.Dispose()
    End Sub

    ''' <summary>
    ''' Builds its title the same way as the movement report, but defaults to "Checkout Report" and
    ''' calls CheckoutReport. It also sets the dialog's icon and caption before showing it.
    ''' </summary>
    Private Sub rbReportCheckedout_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbReportCheckedout.ItemClick
        frmMoveReport.lblDialogTitle.ImageIndex = 3
        frmMoveReport.lblDialogTitle.Text = "     Check Out Report"

        Dim strTitle As String

        If frmMoveReport.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Me.Cursor = Cursors.WaitCursor

            If frmMoveReport.ckUseAllTypes.Checked = True Then
                strTitle = "Checkout Report"
            Else
                strTitle = CStr(frmMoveReport.cboCheckoutReason.EditValue)
            End If

            strTitle = strTitle & vbCrLf & FormatDateTime(CDate(frmMoveReport.dateStart.EditValue), DateFormat.ShortDate)
            strTitle = strTitle & " - " & FormatDateTime(CDate(frmMoveReport.dateEnd.EditValue), DateFormat.ShortDate)

            CheckoutReport(CStr(frmMoveReport.Tag), strTitle)
            Me.Cursor = Cursors.Default
        End If

        frmMoveReport.Dispose()
    End Sub

    Private Sub rbGroupsReport_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGroupsReport.ItemClick
        If frmPartGroups.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.Cursor = Cursors.WaitCursor

            ' btnSelect.Tag holds the chosen group's ID and the dialog's Tag holds its name. The
            ' name is upper-cased to form the report's first title line.
            Dim intID As Integer = CInt(frmPartGroups.btnSelect.Tag)
            Dim strSQL As String
            ' Inventory.PartCnt is also aliased as RecID. The equipment report selects the same
            ' alias, because both queries feed GroupsReport.
            strSQL = "SELECT Parts_Assign.*, Inventory.*, Inventory.PartCnt as RecID FROM Parts_Assign "
            strSQL = strSQL & "INNER JOIN Inventory ON Parts_Assign.PartCnt = Inventory.PartCnt "
            strSQL = strSQL & "WHERE Parts_Assign.GroupCnt = " & intID.ToString & " "
            strSQL = strSQL & "ORDER BY Inventory.Description"
            Dim strTitle As String = UCase(frmPartGroups.Tag) & vbCrLf & "Inventory Group Report"

            GroupsReport(strSQL, strTitle)

            Me.Cursor = Cursors.Default
        End If

        frmPartGroups.Dispose()
    End Sub

    Private Sub rbEquipReport_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbEquipReport.ItemClick
        Dim NewLookup As New zalsaRex.clsLookups

        ' The asset lookup supplies recUID for the EquipmentID filter and recDescription for the
        ' title.
        If NewLookup.ShowAssets(PartsData.MainConnect(), True, False, "") = vbOK Then
            Me.Cursor = Cursors.WaitCursor

            Dim intID As Integer = NewLookup.recUID
            Dim strSQL As String
            strSQL = "SELECT *, PartCnt as RecID From Inventory "
            strSQL = strSQL & "WHERE EquipmentID = " & intID.ToString
            strSQL = strSQL & " ORDER BY Inventory.Description"
            Dim strTitle As String = UCase(NewLookup.recDescription) & vbCrLf & "Equipment Report"

            GroupsReport(strSQL, strTitle)

            Me.Cursor = Cursors.Default
        End If

        NewLookup = Nothing
    End Sub

    ''' <summary>
    ''' The Barcode column is checked only for null. The label is printed from the image already
    ''' shown in picBarCode.
    ''' </summary>
    Private Sub rbPrintBarCode_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintBarCode.ItemClick
        If bsInventory.Count < 1 Then Exit Sub

        Dim drvInventory As DataRowView

        drvInventory = CType(bsInventory.Current, DataRowView)
        If IsDBNull(drvInventory("Barcode")) = True Then
            MessageBox.Show("Bar Code has not been created for this item. Action aborted.", "Print Label", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        PrintLabels(picBarCode.Image)
    End Sub

    ''' <summary>
    ''' Builds four lines, "Item:", "Reference:", "Part No:" and "Manufacturer:", from the current
    ''' inventory row. A null field leaves its line with just the label. This assumes bsInventory
    ''' has a current row.
    ''' </summary>
    Private Function Label_Text() As String
        Dim drvInventory As DataRowView = CType(bsInventory.Current, DataRowView)
        Dim strText As String = "Item: "

        If IsDBNull(drvInventory("Description")) = False Then
            strText = strText + drvInventory("Description")
        End If

        strText = strText & vbCrLf & "Reference: "
        If IsDBNull(drvInventory("Reference")) = False Then
            strText = strText + drvInventory("Reference")
        End If

        strText = strText & vbCrLf & "Part No: "
        If IsDBNull(drvInventory("PartNo")) = False Then
            strText = strText + drvInventory("PartNo")
        End If

        strText = strText & vbCrLf & "Manufacturer: "
        If IsDBNull(drvInventory("Manufacturer")) = False Then
            strText = strText + drvInventory("Manufacturer")
        End If

        Return strText
    End Function

#End Region

#End Region

End Class
