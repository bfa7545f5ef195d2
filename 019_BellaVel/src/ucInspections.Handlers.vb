' Handles the ribbon and button events of an inspections editor that works on the Inspections
' table through the binding source bsInspections and the adapter taInspections. Loading fills the
' lookup combos, reads the table and applies a default filter. From then on, every move of the
' binding source refreshes the navigation buttons, the record caption and the shared InspectGuid
' value. Add, save, delete and cancel all run through the dataActions dispatcher. The other
' handlers check Rt_Edit, open lookup, print, report, filter or purge dialogs, and copy what the
' user picks into the bound controls or the binding source.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Partial Public Class ucInspections
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Only switches the main form's navigation bar back to its first group; nothing is saved or
    ''' cancelled here.
    ''' </summary>
    Private Sub rbClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbClose.ItemClick
        frmBellaVel.NavBarControl1.ActiveGroup = frmBellaVel.NavBarControl1.Groups(0)
    End Sub

    ''' <summary>
    ''' DefaultFilter runs last, so its Status filter and its Reference-only sort replace the
    ''' two-column sort set just before and any filter from the wizard.
    ''' </summary>
    Private Sub RefreshData()
        Me.taInspections.Fill(Me.ObmeRelDataSet.Inspections)
        Me.bsInspections.Sort = "StartDate, Reference"
        UpdateDataControl()
        DefaultFilter()
    End Sub

    ''' <summary>
    ''' The record number is Position + 1. With Count 5, Position 0 gives "Record 1 of 5" with
    ''' First/Previous off and Next/Last on, and Position 4 gives x = 5 &gt;= 5, so Next/Last are
    ''' off. An empty list has Position -1, which shows "Record 0 of 0" and takes the branch that
    ''' disables everything.
    ''' </summary>
    Private Sub UpdateDataControl()
        Dim x As Integer = (Me.bsInspections.Position + 1)

        lblRecordxOFx.Caption = "Record " & x.ToString & " of " & Me.bsInspections.Count.ToString

        If Me.bsInspections.Count > 0 Then
            If x < 2 Then
                rbDBMoveFirst.Enabled = False
                rbDBMovePrevious.Enabled = False
            Else
                rbDBMoveFirst.Enabled = True
                rbDBMovePrevious.Enabled = True
            End If

            If x >= Me.bsInspections.Count Then
                rbDBMoveLast.Enabled = False
                rbDBMoveNext.Enabled = False
            Else
                rbDBMoveLast.Enabled = True
                rbDBMoveNext.Enabled = True
            End If
            rbDBCancelChanges.Enabled = True
            ' Delete is offered only to a user holding Rt_Admin or Rt_Delete, while Cancel and
            ' Save stay on whenever a row exists.
            rbDBDelete.Enabled = Rt_Admin Or Rt_Delete
            rbDBSaveChanges.Enabled = True
        Else
            ' With no rows every navigation and edit button is switched off; the Add New buttons
            ' are not touched here, so a record can still be created.
            rbDBMoveFirst.Enabled = False
            rbDBMovePrevious.Enabled = False
            rbDBMoveLast.Enabled = False
            rbDBMoveNext.Enabled = False
            rbDBDelete.Enabled = False
            rbDBCancelChanges.Enabled = False
            rbDBDelete.Enabled = False
            rbDBSaveChanges.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs on every move, fill and filter change. The caption is cleared first, so a row with a
    ''' null InspectionID shows a blank caption while InspectGuid keeps the value from the previous
    ''' row.
    ''' </summary>
    Private Sub bsInspections_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsInspections.PositionChanged
        Dim dRow As System.Data.DataRowView

        UpdateDataControl()
        lblCurrentRecord.Caption = ""
        ' Position rather than Count: on Mono a fill raises this event while Position is still -1.
        If Me.bsInspections.Position >= 0 Then
            dRow = Me.bsInspections.Current
            If Not IsDBNull(dRow("InspectionID")) Then
                InspectGuid = CInt(dRow("InspectionID"))
                If Not IsDBNull(dRow("Reference")) Then lblCurrentRecord.Caption = CStr(dRow("Reference"))
            End If

        End If
    End Sub

    ''' <summary>
    ''' AutoNoReset is applied to the InspectionID column of Inspections before the first fill. The
    ''' frequency and status combos get fixed entries 0 to 14 and 0 to 3 from SafeFrequencies and
    ''' SafeStatus, which is 15 and 4 items. ApplyUserRights runs last, after every control has been
    ''' filled.
    ''' </summary>
    Private Sub ucInspections_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim n As Short

        AutoNoReset(connSafety, "Inspections", "InspectionID")
        For n = 0 To 14
            cboFrequency.Properties.Items.Add(SafeFrequencies(n))
        Next
        For n = 0 To 3
            cboStatus.Properties.Items.Add(SafeStatus(n))
        Next
        RefreshData()
        ' A missing setting defaults to "RELOAD", so the first load also restores the grid layout
        ' from regKey; the value is then written back as "RELOAD", so the next load restores it
        ' again.
        If GetSetting("Maintenance Coordinator", "Inspections", "MainGrid", "RELOAD") = "RELOAD" Then gridLookup.MainView.RestoreLayoutFromRegistry(regKey)
        SaveSetting("Maintenance Coordinator", "Inspections", "MainGrid", "RELOAD")

        ' These codes match the ones the Classification and Location buttons pass to their assign
        ' dialog, so the combo and the dialog read the same list.
        FillSafeCombo(cboClassification, 1552, False, "")
        FillSafeCombo(cboLocation, 1550, False, "")

        ApplyUserRights()
    End Sub

    Private Sub rbDBMoveFirst_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveFirst.ItemClick
        Me.bsInspections.MoveFirst()
    End Sub

    Private Sub rbDBMovePrevious_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMovePrevious.ItemClick
        Me.bsInspections.MovePrevious()
    End Sub

    Private Sub rbDBMoveNext_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveNext.ItemClick
        Me.bsInspections.MoveNext()
    End Sub

    Private Sub rbDBMoveLast_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBMoveLast.ItemClick
        Me.bsInspections.MoveLast()
    End Sub

    ''' <summary>
    ''' Dispatches on the strings "Remove", "AddNew", "EndEdit" and "CancelEdit"; any other string
    ''' shows an error and returns before the buttons are refreshed. On an empty list only "AddNew"
    ''' gets past the first check.
    ''' </summary>
    Private Sub dataActions(ByVal dAction As String)
        Dim dRow As System.Data.DataRowView
        Dim strName As String
        Dim strBody As String
        Dim nInspectionID As Integer


        If Me.bsInspections.Count < 1 And dAction <> "AddNew" Then
            Exit Sub
        Else
            ' On an empty list Current is Nothing, so every use of dRow below is guarded by Count
            ' > 0.
            dRow = Me.bsInspections.Current
        End If

        nInspectionID = -1
        strName = ""
        strBody = ""
        If Me.bsInspections.Count > 0 Then
            nInspectionID = CInt(dRow("InspectionID"))
            strBody = "Do you really want to delete the selected record?"
        End If

        If dAction = "Remove" Then
            ' Button2 (No) is the default, so pressing Enter keeps the record. RemoveCurrent only
            ' marks the row in the data table; the delete reaches the database with the next
            ' taInspections.Update, which comes from a save or from adding a record.
            If MessageBox.Show(strBody, "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Me.Cursor = Cursors.Default
                Exit Sub
            Else
                Me.Cursor = Cursors.WaitCursor
                Me.bsInspections.RemoveCurrent()
                Me.Cursor = Cursors.Default
            End If

        ElseIf dAction = "AddNew" Then
            AddNewRecord()

        ElseIf dAction = "EndEdit" Then  'Save changes
            ' Without edit rights, save is refused with a message.
            If Not Rt_Edit Then
                NotAllowed()
                Exit Sub
            End If

            ' EndEdit pushes the pending control edit into the row before Update writes the
            ' table's inserts, changes and deletions. On an exception its message is shown, and
            ' the handler still goes on to refresh the buttons.
            Try
                Me.Cursor = Cursors.WaitCursor
                Me.bsInspections.EndEdit()
                Me.taInspections.Update(Me.ObmeRelDataSet.Inspections)
                Me.Cursor = Cursors.Default

            Catch ex As Exception
                MessageBox.Show(ex.Message, "Update Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Cursor = Cursors.Default
            End Try

        ElseIf dAction = "CancelEdit" Then
            ' Discards only the current row's uncommitted edit; changes already ended into the
            ' table stay pending until the next save.
            Me.bsInspections.CancelEdit()

        Else
            MessageBox.Show("Invalid Data Action: " & dAction, "Data Action", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        UpdateDataControl()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Only Yes creates a record; No and Cancel just reset AddingRecord. The new row gets -1 as a
    ''' placeholder InspectionID, a reference from NewIncidentID and Status 0. Status 0 matches
    ''' DefaultFilter's "Status = '0'", so under the default filter the new row stays visible after
    ''' the refill.
    ''' </summary>
    Private Sub AddNewRecord()
        Dim nResult As DialogResult
        Dim dRow As System.Data.DataRowView
        Dim nPosition As Integer
        Dim oReference As Object

        nResult = MessageBox.Show("Do you want to create a new Inspection record?", "Add Record", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

        If nResult = Windows.Forms.DialogResult.Yes Then
            Try
                ' AddNew returns the new item, and IndexOf finds it in the list so the position
                ' can be set on it explicitly before its fields are written.
                Me.bsInspections.Position = Me.bsInspections.IndexOf(Me.bsInspections.AddNew())

                ' InspectGuid is set to the same -1 placeholder that goes into the row's key.
                InspectGuid = -1
                dRow = Me.bsInspections.Current
                dRow("InspectionID") = InspectGuid
                dRow("Reference") = NewIncidentID(False, True)
                dRow("Description") = "New Inspection"
                dRow("Generated") = False
                dRow("Status") = 0
                dRow("RecurranceInfo") = "None"
                nPosition = Me.bsInspections.Position
                oReference = dRow("Reference")

                ' The row is committed and saved at once. The table is then refilled so the grid
                ' shows the row as stored, and the position is restored by the row's Reference.
                Me.bsInspections.EndEdit()
                Me.taInspections.Update(Me.ObmeRelDataSet.Inspections)
                Me.taInspections.Fill(Me.ObmeRelDataSet.Inspections)
                ' Find returns -1 when the stored reference is not in the filtered view, for
                ' example when a wizard filter leaves out Status 0. In that case the position
                ' stays wherever the refill left it.
                nPosition = Me.bsInspections.Find("Reference", oReference)
                If nPosition >= 0 Then Me.bsInspections.Position = nPosition

                ' Opens the details tab with the cursor in Description, so the user can replace
                ' the "New Inspection" placeholder text.
                TabControl.SelectedTabPage = tabDetails
                txtDescription.Focus()

            Catch ex As Exception
                MessageBox.Show(ex.Message, "Add Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

        ' Cleared on every path, including No, Cancel and a failed save.
        AddingRecord = False
    End Sub

    ''' <summary>
    ''' rbDBAddNew and rbAddNew route to the same "AddNew" action, just as the two save buttons
    ''' below both route to "EndEdit".
    ''' </summary>
    Private Sub rbDBAddNew_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBAddNew.ItemClick
        dataActions("AddNew")
    End Sub

    Private Sub rbAddNew_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddNew.ItemClick
        dataActions("AddNew")
    End Sub

    Private Sub rbDBSaveChanges_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBSaveChanges.ItemClick
        dataActions("EndEdit")
    End Sub

    Private Sub rbSaveChanges_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveChanges.ItemClick
        dataActions("EndEdit")
    End Sub


    Private Sub rbDBDelete_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBDelete.ItemClick
        dataActions("Remove")
    End Sub

    Private Sub rbDBCancelChanges_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDBCancelChanges.ItemClick
        dataActions("CancelEdit")
    End Sub


    ''' <summary>
    ''' The three inspector buttons differ only in the text box they fill. Each needs edit rights
    ''' and a current row. ShowEmployees returning 1 means a choice was made, and its recName is
    ''' copied into the box.
    ''' </summary>
    Private Sub btnInspector1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInspector1.Click
        Dim LookupForm As zalsaRex.clsLookups

        If Not Rt_Edit Then
            NotAllowed()
        Else
            If Me.bsInspections.Count > 0 Then
                LookupForm = New zalsaRex.clsLookups
                If LookupForm.ShowEmployees(MainConnect, True, False, "") = 1 Then txtInspect1.Text = LookupForm.recName
                LookupForm = Nothing
            End If
        End If
    End Sub

    Private Sub btnInspector2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInspector2.Click
        Dim LookupForm As zalsaRex.clsLookups

        If Not Rt_Edit Then
            NotAllowed()
        Else
            If Me.bsInspections.Count > 0 Then
                LookupForm = New zalsaRex.clsLookups
                If LookupForm.ShowEmployees(MainConnect, True, False, "") = 1 Then txtInspect2.Text = LookupForm.recName
                LookupForm = Nothing
            End If
        End If
    End Sub

    Private Sub btnInspector3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInspector3.Click
        Dim LookupForm As zalsaRex.clsLookups

        If Not Rt_Edit Then
            NotAllowed()
        Else
            If Me.bsInspections.Count > 0 Then
                LookupForm = New zalsaRex.clsLookups
                If LookupForm.ShowEmployees(MainConnect, True, False, "") = 1 Then txtInspect3.Text = LookupForm.recName
                LookupForm = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' The dialog's Tag carries the chosen text on OK. The combo's items are then reloaded with the
    ''' same code the dialog was loaded with.
    ''' </summary>
    Private Sub btnClassification_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClassification.Click
        If Not Rt_Edit Then
            NotAllowed()
        Else
            If Me.bsInspections.Count > 0 Then
                frmIssueAssign.LoadandConnect(1552, False, "NONE")
                If frmIssueAssign.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Me.cboClassification.Text = CStr(frmIssueAssign.Tag)
                    FillSafeCombo(cboClassification, 1552, False, "")
                End If
                frmIssueAssign.Dispose()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Works like the Classification button but uses code 1550 and the location combo.
    ''' </summary>
    Private Sub btnLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocation.Click
        If Not Rt_Edit Then
            NotAllowed()
        Else
            If Me.bsInspections.Count > 0 Then
                frmIssueAssign.LoadandConnect(1550, False, "NONE")
                If frmIssueAssign.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Me.cboLocation.Text = CStr(frmIssueAssign.Tag)
                    FillSafeCombo(cboLocation, 1550, False, "")
                End If
                frmIssueAssign.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' On OK the list's description is shown in txtGroup and its ListID is stored in the Tag. The
    ''' dialog is disposed even when there is no current row, but not when edit rights are missing.
    ''' </summary>
    Private Sub btnSelectInspections_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectInspections.Click
        Dim dRow As System.Data.DataRowView

        If Not Rt_Edit Then
            NotAllowed()
        Else
            If Me.bsInspections.Count > 0 Then
                If frmInspectList.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    dRow = frmInspectList.bsInspectList.Current
                    txtGroup.Text = CStr(dRow("Description"))
                    txtGroup.Tag = dRow("ListID")
                    ' Mono's EndEdit does not read bound controls back: the Tag binding is written here.
                    txtGroup.DataBindings("Tag").WriteValue()
                End If
            End If
            frmInspectList.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Needs a non-blank group name and a non-null ListID on the current row. The ListID is read
    ''' from the row, where btnSelectInspections writes it through the Tag binding.
    ''' </summary>
    Private Sub btnEditInspections_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditInspections.Click
        Dim dRow As System.Data.DataRowView

        If Not Rt_Edit Then
            NotAllowed()
        Else
            If Me.bsInspections.Count > 0 Then
                If Trim(txtGroup.Text) = "" Then Exit Sub

                dRow = Me.bsInspections.Current
                If Not IsDBNull(dRow("ListID")) Then
                    frmInspectItems.LoadandConnect(CInt(dRow("ListID")), txtGroup.Text)
                    frmInspectItems.ShowDialog()
                End If
            End If
            frmInspectItems.Dispose()
        End If
    End Sub


    ''' <summary>
    ''' Needs no current row. The list dialog supplies the same pair that btnEditInspections takes
    ''' from the row: its Tag as the list ID and btnOK's Tag as the description text.
    ''' </summary>
    Private Sub rbEditInspection_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbEditInspection.ItemClick
        If Not Rt_Edit Then
            NotAllowed()
        Else
            If frmInspectList.ShowDialog() = Windows.Forms.DialogResult.OK Then
                frmInspectItems.LoadandConnect(CInt(frmInspectList.Tag), CStr(frmInspectList.btnOK.Tag))
                frmInspectItems.ShowDialog()
            End If
            frmInspectList.Dispose()
            frmInspectItems.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Public entry for the same call rbPrintPreview makes. Across the print handlers, preview
    ''' passes (True, False), print passes (False, False) and quick-assign print passes (False,
    ''' True) after the ID.
    ''' </summary>
    Public Sub PreviewInspection()
        Dim dRow As System.Data.DataRowView

        If Me.bsInspections.Count > 0 Then
            Me.Cursor = Cursors.WaitCursor
            dRow = Me.bsInspections.Current
            PrintInspection(CInt(dRow("InspectionID")), True, False)
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' frmInspectRpt also serves FilterWizard, and the caption set before ShowDialog tells the two
    ''' uses apart. On OK its Tag is passed on to InspectionReport.
    ''' </summary>
    Private Sub rbInspectReport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbInspectReport.ItemClick
        frmInspectRpt.Text = "Report Wizard"
        If frmInspectRpt.ShowDialog() = Windows.Forms.DialogResult.OK Then
            InspectionReport(CStr(frmInspectRpt.Tag), "Inspection Report")
        End If
        frmInspectRpt.Dispose()
    End Sub

    Private Sub rbFilterWizard_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterWizard.ItemClick
        FilterWizard()
    End Sub


    Private Sub rbFilterDefault_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterDefault.ItemClick
        DefaultFilter()
    End Sub

    ''' <summary>
    ''' Cancel leaves the filter and sort as they were. On OK the dialog's strFilter replaces the
    ''' whole filter, and sort index 0 means StartDate, 1 means DateInspected, and anything else,
    ''' including -1 with nothing selected, means Reference.
    ''' </summary>
    Public Sub FilterWizard()
        frmInspectRpt.Text = "Filter Wizard"
        If frmInspectRpt.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.bsInspections.Filter = frmInspectRpt.strFilter
            Select Case frmInspectRpt.cboSorts.SelectedIndex
                Case 0
                    Me.bsInspections.Sort = "StartDate"
                Case 1
                    Me.bsInspections.Sort = "DateInspected"
                Case Else
                    Me.bsInspections.Sort = "Reference"
            End Select
        End If
        frmInspectRpt.Dispose()
    End Sub

    ''' <summary>
    ''' Status is compared with the text '0', so only rows with status 0 show, sorted by Reference.
    ''' RefreshData applies this after every reload, discarding any wizard filter.
    ''' </summary>
    Public Sub DefaultFilter()
        Me.bsInspections.Filter = "Status = '0'"
        Me.bsInspections.Sort = "Reference"
    End Sub

    ''' <summary>
    ''' ShowTextEditor returning 1 means the edit was accepted, and its PlainText then replaces the
    ''' whole comment text.
    ''' </summary>
    Private Sub btEditComments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btEditComments.Click
        Dim DocForm As drabeRex.clsDocs

        If Not Rt_Edit Then
            NotAllowed()
        Else
            If Me.bsInspections.Count > 0 Then
                DocForm = New drabeRex.clsDocs

                If DocForm.ShowTextEditor(Me.txtComments.Text, "Edit Comments", "") = 1 Then
                    Me.txtComments.Text = DocForm.PlainText
                End If
                DocForm = Nothing
            End If
        End If
    End Sub


    ''' <summary>
    ''' The grid is not refilled after this dialog closes; the table is only reloaded by
    ''' RefreshData.
    ''' </summary>
    Private Sub rbGenerate_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGenerate.ItemClick
        frmInspectGenerate.ShowDialog()
        frmInspectGenerate.Dispose()
    End Sub


    Private Sub rbPrintPreview_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintPreview.ItemClick
        Dim dRow As System.Data.DataRowView

        If Me.bsInspections.Count > 0 Then
            Me.Cursor = Cursors.WaitCursor
            dRow = Me.bsInspections.Current
            PrintInspection(CInt(dRow("InspectionID")), True, False)
            Me.Cursor = Cursors.Default
        End If
    End Sub


    Private Sub rbPrintInspection_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintInspection.ItemClick
        Dim dRow As System.Data.DataRowView

        If Me.bsInspections.Count > 0 Then
            Me.Cursor = Cursors.WaitCursor
            dRow = Me.bsInspections.Current
            PrintInspection(CInt(dRow("InspectionID")), False, False)
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub rbQuicKAssignPrint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbQuicKAssignPrint.ItemClick
        Dim dRow As System.Data.DataRowView

        If Me.bsInspections.Count > 0 Then
            Me.Cursor = Cursors.WaitCursor
            dRow = Me.bsInspections.Current
            PrintInspection(CInt(dRow("InspectionID")), False, True)
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub gridLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gridLookup.Click
    End Sub

    ''' <summary>
    ''' The proposed cut-off is one year before now, passed as a short-date string. Only an accepted
    ''' date followed by Yes purges, and both No and Cancel abort. The table is reloaded only when
    ''' PurgeInspections reports success, which also reapplies the default filter.
    ''' </summary>
    Private Sub rbPurgeDates_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPurgeDates.ItemClick
        Dim LookupForm As New zalsaRex.clsLookups
        Dim OldDate As String
        Dim nDate As Date
        Dim strQuestion As String


        OldDate = FormatDateTime(DateAdd(DateInterval.Year, -1, Now), DateFormat.ShortDate)

        If LookupForm.ShowSelDate(OldDate, "Select Ending Completion Date") = 1 Then
            nDate = LookupForm.DateSelected
            strQuestion = "All records with an inspection date prior to " & FormatDateTime(nDate, DateFormat.ShortDate) & " will be deleted." & vbCrLf & vbCrLf
            strQuestion &= "Do you want to continue?"

            If MessageBox.Show(strQuestion, "WARNING", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                Me.Cursor = Cursors.WaitCursor
                If PurgeInspections(nDate) = False Then
                    MessageBox.Show("There was a problem deleting the inspections", "Purge Inspections", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    RefreshData()
                End If

                Me.Cursor = Cursors.Default
            End If
        End If

        LookupForm = Nothing
    End Sub
End Class
