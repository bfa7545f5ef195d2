' Ribbon, navigation-bar and editor handlers for the issues form: most open a dialog, read its
' choices and pass them to report, print, filter or mail routines defined elsewhere. The row at
' bsIssues.Current and IssueUid supply the issue that preview, assignment and mail actions work
' on, while filters go through FilterRecords and sorts go straight to bsIssues.Sort. Every dialog
' form here is shown through its default instance and disposed after use, so the next reference
' builds a fresh form with no leftover choices. ApplyUserRights switches controls on or off from
' the Rt_ flags, and the grid layout is saved to or reset in the registry for the next start.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Imports zalnoVio.modWorkOrders
Imports drabeRex
Imports fenraLio
Imports zalsaRex
Imports selveZa.smModules
Imports selveZa.smModConnect
Imports selveZa.smSystemInit

Partial Public Class frmMainIssues
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region " Variable Declaration "

#End Region

#Region " Filter Wizards "
    ''' <summary>
    ''' Filtering runs first, then the sort is chosen from the wizard's sort combo; Cancel changes
    ''' neither filter nor sort.
    ''' </summary>
    Private Sub FilterWizard()
        frmIssueWizSort.LoadAndConnect("Issues Filter Wizard")
        If frmIssueWizSort.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The filter expression comes from the Tag of the wizard's accept button, not from the
            ' wizard form's own Tag that the report handlers read.
            FilterRecords(frmIssueWizSort.btnAccept.Tag)

            ' Sort indexes map in list order: 0 IssueDate, 1 AssetName, 2 Line, 3 Classification,
            ' 4 Issue. Any other index, including -1 when nothing is selected, sorts by Reference.
            Select Case frmIssueWizSort.cboSorts.SelectedIndex
                Case 0
                    bsIssues.Sort = "IssueDate"
                Case 1
                    bsIssues.Sort = "AssetName"
                Case 2
                    bsIssues.Sort = "Line"
                Case 3
                    bsIssues.Sort = "Classification"
                Case 4
                    bsIssues.Sort = "Issue"
                Case Else
                    bsIssues.Sort = "Reference"
            End Select
        End If
        ' Dispose runs on both OK and Cancel, so the next LoadAndConnect call works on a new
        ' default instance.
        frmIssueWizSort.Dispose()
    End Sub

    Private Sub rbFilterWizard_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterWizard.ItemClick
        FilterWizard()
    End Sub

    ''' <summary>
    ''' The filter group's caption button and the ribbon item open the same wizard.
    ''' </summary>
    Private Sub rgFilters_CaptionButtonClick(sender As System.Object, e As DevExpress.XtraBars.Ribbon.RibbonPageGroupEventArgs) Handles rgFilters.CaptionButtonClick
        FilterWizard()
    End Sub

#End Region

#Region " Preview/Print Command Buttons "
    Private Sub rbReportMaster_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbReportMaster.ItemClick
        MasterSummaryRpt()
    End Sub


    Private Sub rbModuleSettings_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbModuleSettings.ItemClick
        ' The OK branch is empty, so the result is ignored and the form is only shown and then
        ' disposed.
        If frmIssueSettings.ShowDialog = Windows.Forms.DialogResult.OK Then

        End If
        frmIssueSettings.Dispose()
    End Sub

#Region " Maintenance Report Command Buttons "
    Private Sub rbRptDownTime_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptDownTime.ItemClick
        Dim ReportTitle As String
        Dim FilterMsg As String

        ' The same wizard form serves filtering and this report; only the caption passed to
        ' LoadAndConnect differs.
        frmIssueWizSort.LoadAndConnect("Issues Report Wizard")

        If frmIssueWizSort.ShowDialog = Windows.Forms.DialogResult.OK Then
            ReportTitle = "Maintenance Issues"
            ' The report filter is read from the wizard form's Tag, unlike FilterWizard, which
            ' reads btnAccept.Tag.
            FilterMsg = frmIssueWizSort.Tag
            ' The title starts as "Maintenance Issues" and becomes "General Issues" only when
            ' IssuesType equals IGeneral.
            If IssuesType = IGeneral Then ReportTitle = "General Issues"

            ' A second title line with the range is added only when "use all dates" is unchecked,
            ' e.g. "Maintenance Issues", newline, then "start - end" in short date format.
            If Not frmIssueWizSort.ckUseAllDates.Checked Then
                ReportTitle = ReportTitle & vbNewLine & FormatDateTime(frmIssueWizSort.dateStart.EditValue, DateFormat.ShortDate)
                ReportTitle = ReportTitle & " - " & FormatDateTime(frmIssueWizSort.dateEnd.EditValue, DateFormat.ShortDate)
            End If

            ' The wait cursor covers only report generation; the dialog above is shown with the
            ' normal cursor.
            Cursor = Cursors.WaitCursor

            RptDownTime(ReportTitle, FilterMsg)

            Cursor = Cursors.Default

        End If

        frmIssueWizSort.Dispose()
    End Sub

    Private Sub rbRptStatus_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptStatus.ItemClick
        Dim strTitle As String
        If frmRptIssueStatus.ShowDialog = Windows.Forms.DialogResult.OK Then
            Cursor = Cursors.WaitCursor

            strTitle = "Issues Status Report"
            ' Index 0 gives the maintenance title and 1 the general title; any other index keeps
            ' the generic "Issues Status Report".
            If frmRptIssueStatus.cboIssueTypes.SelectedIndex = 0 Then
                strTitle = "Maintenance Issues Status Report"
            ElseIf frmRptIssueStatus.cboIssueTypes.SelectedIndex = 1 Then
                strTitle = "General Issues Status Report"
            End If
            ' The date range is always appended on a new line here, with no all-dates option as in
            ' the downtime report.
            strTitle = strTitle & vbNewLine & FormatDateTime(frmRptIssueStatus.dateStart.EditValue, DateFormat.ShortDate) & " - " & FormatDateTime(frmRptIssueStatus.dateEnd.EditValue, DateFormat.ShortDate)
            RptIssuesStatus(strTitle)

            Cursor = Cursors.Default
        End If

        frmRptIssueStatus.Dispose()
    End Sub

    Private Sub rbRptIssueParts_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptIssueParts.ItemClick
        Dim MyLookups As New clsLookups
        Dim ReportTitle As String

        ' ShowDateRange returning 1 means the range was accepted; DRStart and DREnd are then
        ' passed both to the title and to RptPartUsage.
        If MyLookups.ShowDateRange(False, "", "") = 1 Then
            'Add Date Range
            ReportTitle = "Parts Usage Report" & vbNewLine
            ReportTitle = ReportTitle & FormatDateTime(MyLookups.DRStart, DateFormat.ShortDate) & " - " & FormatDateTime(MyLookups.DREnd, DateFormat.ShortDate)

            RptPartUsage(ReportTitle, MyLookups.DRStart, MyLookups.DREnd)

        End If
        MyLookups = Nothing
    End Sub

    Private Sub rbRepTopTEN_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRepTopTEN.ItemClick
        Dim strFilter As String

        ' This handler shows the wizard without calling LoadAndConnect first, then passes the
        ' wizard form's Tag to RptTopTen as the filter.
        If frmIssueWizSort.ShowDialog = Windows.Forms.DialogResult.OK Then
            Cursor = Cursors.WaitCursor

            strFilter = frmIssueWizSort.Tag
            RptTopTen(strFilter)

            Cursor = Cursors.Default
        End If
        frmIssueWizSort.Dispose()
    End Sub

    ''' <summary>
    ''' The 7, 14 and monthly count buttons share the same frmDateLine dialog and differ only in the
    ''' number passed to RptProduction: 7, 14 or 30.
    ''' </summary>
    Private Sub rbRptCounts7_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptCounts7.ItemClick
        If frmDateLine.ShowDialog = Windows.Forms.DialogResult.OK Then
            Cursor = Cursors.WaitCursor

            RptProduction(7)
            Cursor = Cursors.Default
        End If
        frmDateLine.Dispose()
    End Sub

    Private Sub rbRptCounts14_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptCounts14.ItemClick
        If frmDateLine.ShowDialog = Windows.Forms.DialogResult.OK Then
            Cursor = Cursors.WaitCursor

            RptProduction(14)
            Cursor = Cursors.Default
        End If
        frmDateLine.Dispose()
    End Sub

    Private Sub rbRptCountsMonth_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptCountsMonth.ItemClick
        If frmDateLine.ShowDialog = Windows.Forms.DialogResult.OK Then
            Cursor = Cursors.WaitCursor

            RptProduction(30)
            Cursor = Cursors.Default
        End If
        frmDateLine.Dispose()
    End Sub

    Private Sub rbAssignmentCurrent_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAssignmentCurrent.ItemClick
        Cursor = Cursors.WaitCursor

        ' The empty second argument to PrintWorkAssigment contrasts with the mail handler, which
        ' passes a PDF path so the output goes to a file.
        PrintWorkAssigment(IssueUid, "")

        Cursor = Cursors.Default
    End Sub

    Private Sub rbAssigmentRange_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAssigmentRange.ItemClick
        Dim MyLookups As New clsLookups

        ' This range dialog is opened with True as its first argument, where the parts report
        ' passes False.
        If MyLookups.ShowDateRange(True, "", "") = 1 Then
            Cursor = Cursors.WaitCursor

            PrintAssignments(MyLookups.DRStart, MyLookups.DREnd)

            Cursor = Cursors.Default
        End If
        MyLookups = Nothing
    End Sub

    Private Sub rbRptPredictive_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptPredictive.ItemClick
        Cursor = Cursors.WaitCursor

        PredictiveParts()

        Cursor = Cursors.Default
    End Sub

#End Region

#End Region

#Region " Navigation Bar Links "
    Private Sub nbPreviewIssue_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbPreviewIssue.LinkClicked
        Cursor = Cursors.WaitCursor

        ' The issue is chosen by IssueUid rather than by the grid row; the mail handlers call
        ' PrintIssue with False and a file path instead of True and an empty string.
        PrintIssue(IssueUid, True, False, "")

        Cursor = Cursors.Default
    End Sub

    Private Sub nbProductionCounts_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbProductionCounts.LinkClicked
        ' ShowDialog's result is ignored; the form is only shown and then disposed.
        frmProdCounts.ShowDialog()
        frmProdCounts.Dispose()
    End Sub

    Private Sub nbMasterReport_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbMasterReport.LinkClicked
        MasterSummaryRpt()
    End Sub

    Private Sub nbSortOpen_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbSortOpen.LinkClicked
        Dim strFilter As String

        ' Selects rows whose Status is either of the two exact strings and whose IsCompleted is
        ' False, through the same FilterRecords path the wizard uses.
        strFilter = "(Status = 'Needs Attention' OR Status = '>>URGENT ISSUE<<') AND IsCompleted = False"
        FilterRecords(strFilter)
    End Sub

#End Region

    Private Sub rbEditLines_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbEditLines.ItemClick

        ' The arguments are fixed for this button, so it always opens the assignment dialog in the
        ' same mode.
        frmIssueAssign.LoadandConnect(1404, False, "NONE")
        frmIssueAssign.ShowDialog()
        frmIssueAssign.Dispose()

    End Sub

    Private Sub ckFilterRow_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ckFilterRow.CheckedChanged
        ' The two check boxes drive the grid's auto-filter row and group panel directly.
        GridView1.OptionsView.ShowAutoFilterRow = ckFilterRow.Checked
    End Sub

    Private Sub ckShowGrouping_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ckShowGrouping.CheckedChanged
        GridView1.OptionsView.ShowGroupPanel = ckShowGrouping.Checked
    End Sub

    ''' <summary>
    ''' Each cell draw copies the grid's current options back into the check boxes, so a change made
    ''' from the grid's own menus also shows in them.
    ''' </summary>
    Private Sub GridView1_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell
        ckShowGrouping.Checked = GridView1.OptionsView.ShowGroupPanel
        ckFilterRow.Checked = GridView1.OptionsView.ShowAutoFilterRow
    End Sub

    Private Sub rbFind_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFind.ItemClick
        ' Acts as a toggle; before showing the find panel it switches to the lookup tab so the
        ' grid is visible.
        If GridView1.IsFindPanelVisible Then
            GridView1.HideFindPanel()
        Else
            TabControl.SelectedTabPage = tabLookup
            GridView1.ShowFindPanel()
        End If

    End Sub

    Private Sub rbExit_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExit.ItemClick
        Dim strMsg, strCaption As String
        ' MessageBox.Show returns a DialogResult, which is stored here as a Short and compared
        ' back against DialogResult values.
        Dim iAns As Short

        strMsg = "Do you want to save any possible changes before closing the module?"
        strCaption = "Exit module"
        iAns = MessageBox.Show(strMsg, strCaption, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

        ' Yes ends pending edits through dataActions before closing, No closes without that step,
        ' and Cancel leaves the form open.
        If iAns = DialogResult.Yes Then
            dataActions("EndEdit")
            Me.Close()
        ElseIf iAns = DialogResult.No Then
            Me.Close()
        End If
    End Sub

    Private Sub btnEditDetails_Click(sender As System.Object, e As System.EventArgs) Handles btnEditDetails.Click
        Dim docModule As New clsDocs

        ' The editor starts from the memo's current text, and only a return value of 1 copies the
        ' edited plain text back into the memo.
        If docModule.ShowTextEditor(memoDetails.Text, "Issue Details", "") = 1 Then
            memoDetails.Text = docModule.PlainText
        End If
        docModule = Nothing
    End Sub

    Private Sub btnEditCompletion_Click(sender As System.Object, e As System.EventArgs) Handles btnEditCompletion.Click
        Dim docModule As New clsDocs

        ' Same flow as the details editor but writes into memoCompletion; the caption passed is
        ' also "Issue Details".
        If docModule.ShowTextEditor(memoCompletion.Text, "Issue Details", "") = 1 Then
            memoCompletion.Text = docModule.PlainText
        End If
        docModule = Nothing
    End Sub

#Region " Grid Print and Layout Buttons "
    Private Sub rbGridPrint_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridPrint.ItemClick
        ' Without the printing library the handler shows a message and returns before trying to
        ' open a preview.
        If Not gridLookup.IsPrintingAvailable Then
            MessageBox.Show("The 'Printing Library is not found'.", "Error")
            Return
        End If

        ' Opens the Preview window.
        gridLookup.ShowPrintPreview()
    End Sub

    Private Sub rbGridReset_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridReset.ItemClick
        Dim strMsg As String
        strMsg = "Do you want to reset the Lookup grid to default settings?" & vbNewLine & vbNewLine & "WARNING: Any customization will be lost."

        ' Only Yes writes the marker; No and Cancel leave the stored layout unchanged.
        If MessageBox.Show(strMsg, "Reset Grid", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
            ' The value "RESET" replaces the saved layout under the Issues section's MainGrid key;
            ' the message below states that the default takes effect at the next start.
            SaveSetting(appname:="Maintenance Coordinator", section:="Issues", key:="MainGrid", setting:="RESET")
            MessageBox.Show("The default layout will be restored the next time the module is started. Be sure to save it after it loads.", "Restore Lookup Grid", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If
    End Sub

    Private Sub rbGridSave_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGridSave.ItemClick
        ' The main view's layout is written under regKey, overwriting the previous saved layout.
        gridLookup.MainView.SaveLayoutToRegistry(regKey)
        MessageBox.Show("The Lookup Grid was saved and will be reapplied on next startup.", "Save Layout", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

#End Region

    Private Sub rbMailIssue_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbMailIssue.ItemClick
        Dim drvIssue As DataRowView
        Dim strAttach, strMsg, strSubject As String
        Dim nBodyOnly As fenraLio.clsMail

        ' With no rows there is no current issue to print or mail, so the handler ends before
        ' changing the cursor.
        If bsIssues.Count < 1 Then Exit Sub

        Cursor = Cursors.WaitCursor

        drvIssue = bsIssues.Current

        ' The PDF goes to a fixed file name in TempPath, so each mailing overwrites the previous
        ' Issue.pdf.
        strAttach = IO.Path.Combine(TempPath(), "Issue.pdf")
        strSubject = "Unknown ID"
        ' With Reference "1042" and Issue "Pump leak", the subject is "Issue: 1042. " and the body
        ' is "The attachment contains Issue: 1042. ", a new line, then "Pump leak". A null
        ' Reference keeps "Unknown ID", and the body then repeats that text.
        If Not IsDBNull(drvIssue.Item("Reference")) Then strSubject = "Issue: " & drvIssue.Item("Reference") & ". "

        strMsg = "The attachment contains an unknown issue."
        If Not IsDBNull(drvIssue.Item("Issue")) Then strMsg = "The attachment contains " & strSubject & vbNewLine + drvIssue.Item("Issue")
        ' The PDF is written before the composer opens so the attachment already exists. It is
        ' printed by IssueUid, while the subject and body come from bsIssues.Current.
        PrintIssue(IssueUid, False, False, strAttach)

        nBodyOnly = New clsMail()
        ' The empty second argument leaves the recipient for the user; txtEMail_ButtonClick passes
        ' the address typed in txtEMail in this position.
        nBodyOnly.ShowComposer(IssuesData.MainConnect(), "", strSubject, strMsg, strAttach)
        nBodyOnly = Nothing

        Cursor = Cursors.Default

    End Sub

    Private Sub rbMailAssignment_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbMailAssignment.ItemClick
        Dim drvIssue As DataRowView
        Dim strAttach, strMsg, strSubject As String
        Dim nBodyOnly As fenraLio.clsMail

        If bsIssues.Count < 1 Then Exit Sub

        Cursor = Cursors.WaitCursor

        drvIssue = bsIssues.Current

        strAttach = IO.Path.Combine(TempPath(), "Assignment.pdf")
        strSubject = "Unknown ID"
        ' Same flow as mailing an issue, but the subject reads "Work Assignment for Issue: " plus
        ' the reference, and the body puts a blank line before the issue text.
        If Not IsDBNull(drvIssue.Item("Reference")) Then strSubject = "Work Assignment for Issue: " & drvIssue.Item("Reference") & ". "

        strMsg = "The attachment contains an unknown issue."
        If Not IsDBNull(drvIssue.Item("Issue")) Then strMsg = "The attachment contains a " & strSubject & vbNewLine & vbNewLine + drvIssue.Item("Issue")
        ' PrintWorkAssigment writes to Assignment.pdf in TempPath, a separate file from Issue.pdf,
        ' so the two mailings do not overwrite each other's attachment.
        PrintWorkAssigment(IssueUid, strAttach)

        nBodyOnly = New clsMail()
        nBodyOnly.ShowComposer(IssuesData.MainConnect(), "", strSubject, strMsg, strAttach)
        nBodyOnly = Nothing

        Cursor = Cursors.Default
    End Sub

    Private Sub ApplyUserRights()
        ' Admins return here, so every control keeps its designer state; for other users each
        ' listed control is set from its flag and unlisted controls are left as they are.
        If Rt_Admin Then Return

        'WORK ON THE NEEDED CONTROLS PER MODULE
        AllowUpdate = Rt_Edit
        ' AllowUpdate must be set before this block because rbDBPostChanges reads it; Rt_Edit also
        ' drives rgRecords and rbSaveChanges below.
        rbDBDelete.Enabled = Rt_Delete
        rbDBAddNew.Enabled = Rt_New
        rbAddRecord.Enabled = Rt_New
        rbDBPostChanges.Enabled = AllowUpdate

        'PRINTING REPORT
        rmPrintOptions.Enabled = Rt_Print
        ' Rt_Print controls three items: the print options menu is disabled, while the preview
        ' link and print group are hidden.
        nbPreviewIssue.Visible = Rt_Print
        rgPrintOptions.Visible = Rt_Print

        'SETTINGS MODULE
        rbModuleSettings.Enabled = Rt_Setup

        'REPORTS
        pageReports.Visible = Rt_Reports

        'GRID EDIT SETTINGS
        rbGridSave.Enabled = Rt_Grid
        ' Rt_Grid controls both saving and resetting the layout, so a user cannot change one
        ' without the other.
        rbGridReset.Enabled = Rt_Grid

        'RECORD MANAGEMENT
        rgRecords.Visible = Rt_Edit

        'OPEN ISSUE VISIBLE
        tabOpenIssue.PageVisible = Rt_Open

        'WORK ORDER
        btnCreateWO.Enabled = Rt_WOs

        'COUNTS
        rbProductionCounts.Enabled = Rt_Counts

        'SAVE
        rbSaveChanges.Enabled = Rt_Edit

        'LINES
        rbEditLines.Enabled = Rt_Setup

    End Sub

    Private Sub rbHelp_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbHelp.ItemClick
        Dim StrFile As String

        ' Opens one fixed PDF from the HelpFiles folder under AppPath.
        StrFile = IO.Path.Combine(AppPath(), "HelpFiles", "Issue Tracking Modules.pdf")
        LaunchApp(StrFile)

    End Sub

    Private Sub rbBrowseHelp_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBrowseHelp.ItemClick
        With OpenFileDialog1
            .CheckPathExists = True
            .InitialDirectory = IO.Path.Combine(AppPath(), "HelpFiles")
            .FileName = "*.pdf"
            .Filter = "All Files (*.*)|*.*|PDF (*.pdf)|*.pdf"
            ' FilterIndex is 1-based, so 2 preselects the PDF entry rather than All Files.
            .FilterIndex = 2
        End With

        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            LaunchApp(OpenFileDialog1.FileName)
        End If

    End Sub

    Private Sub txtEMail_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtEMail.ButtonClick
        Dim drvIssue As DataRowView
        Dim strAttach, strMsg, strSubject As String
        Dim nBodyOnly As fenraLio.clsMail

        If bsIssues.Count < 1 Then Exit Sub
        ' Blank or whitespace-only addresses are ignored; the address text itself is passed
        ' unchanged to the composer.
        If Trim(txtEMail.Text) = "" Then Exit Sub

        Cursor = Cursors.WaitCursor

        drvIssue = bsIssues.Current

        ' Unlike rbMailIssue, this writes Issue.pdf under AppPath rather than TempPath; the
        ' subject and body are built the same way.
        strAttach = IO.Path.Combine(AppPath(), "Issue.pdf")
        strSubject = "Unknown ID"
        If Not IsDBNull(drvIssue.Item("Reference")) Then strSubject = "Issue: " & drvIssue.Item("Reference") & ". "

        strMsg = "The attachment contains an unknown issue."
        If Not IsDBNull(drvIssue.Item("Issue")) Then strMsg = "The attachment contains " & strSubject & vbNewLine + drvIssue.Item("Issue")
        PrintIssue(IssueUid, False, False, strAttach)

        nBodyOnly = New clsMail()
        nBodyOnly.ShowComposer(IssuesData.MainConnect(), txtEMail.Text, strSubject, strMsg, strAttach)
        nBodyOnly = Nothing

        Cursor = Cursors.Default
    End Sub

    Private Sub gridLookup_DoubleClick(sender As System.Object, e As System.EventArgs) Handles gridLookup.DoubleClick
        ' Double-clicking the lookup grid moves to the details tab; it does not change the current
        ' row.
        TabControl.SelectedTabPage = tabDetails
    End Sub

    Private Sub txtAsset_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtAsset.EditValueChanged

    End Sub

    Private Sub timeIssue_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles timeIssue.MouseClick

    End Sub

    Private Sub timeIssue_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles timeIssue.SelectedIndexChanged
        Dim drvIssue As DataRowView

        ' The combo's display text is written straight into TxTime, not its index. A refill clears
        ' the list, and the combo with it, while there is no current row: nothing is written then.
        drvIssue = bsIssues.Current
        If drvIssue Is Nothing Then Exit Sub
        drvIssue.Item("TxTime") = timeIssue.Text
    End Sub

End Class
