' Partial code of the main HR ribbon form that checks and generates employee References, starts
' prints and reports, manages special records and user fields, toggles lookup-grid options and
' saves or exits. Reference checks run through UniqueReference, which opens its own OleDb
' connection to the Employees table on each call, so generating a Reference may open many
' connections in turn. The report items build Access SQL over HRActivities from the shared
' date-range dialog and hand it to the report routines. Special records and user fields follow the
' employee that is current in bsEmployees. Most editing actions first check the Rt_Edit and
' Rt_Setup flags and stop through NotAllowed when a flag is False.
Imports Microsoft.VisualBasic
Imports System
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports C1.C1Report
Imports zalsaRex
Imports drabeRex
Imports DevExpress.XtraEditors.Controls
Imports Employees.HRData
Imports Employees.modEmployees
Imports Employees.modHRReports
Imports Employees.modGeneralFunctions

Partial Public Class frmMainHR
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Each filter item stores its own FilterBy code and then calls UpdateFilter; this one uses 2.
    ''' </summary>
    Private Sub rbFilterInactive_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterInactive.ItemClick
        FilterBy = 2
        UpdateFilter()
    End Sub

    ''' <summary>
    ''' Same pattern as the inactive filter, but with FilterBy code 3.
    ''' </summary>
    Private Sub rbFilterMaintenance_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterMaintenance.ItemClick
        FilterBy = 3
        UpdateFilter()
    End Sub

    ''' <summary>
    ''' IDtoCheck is the Reference to look for, and ID is the EmployID of the record being checked,
    ''' which is not counted as a clash. GiveFeedback only decides whether message boxes appear, so
    ''' callers in a loop can pass False to stay silent.
    ''' </summary>
    Private Function UniqueReference(ByVal IDtoCheck As String, ByVal ID As Integer, Optional ByVal GiveFeedback As Boolean = True) As Boolean

        '-- Returns true if no other matches were found in the Employees table

        Dim Exists As Boolean = False, sqlstr As String, Connection As OleDb.OleDbConnection
        Dim ConnectionString As String, dReader As OleDb.OleDbDataReader
        Dim Expr1 As OleDb.OleDbCommand, ex As Exception

        ' A negative ID or a blank Reference returns False before any database work, so a False
        ' result can mean "not checked" as well as "duplicate".
        If ID < 0 Then
            If GiveFeedback = True Then
                MessageBox.Show("There is no key element supplied to test the Reference against.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return False
        End If
        If Trim(IDtoCheck) = "" Then
            If GiveFeedback = True Then
                MessageBox.Show("There is no valid 'Reference' supplied to test against.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return False
        End If

        ' The value is bound through a positional ? parameter. OleDb matches parameters by order,
        ' not by name, so the "@Reference" name added below is only a label.
        sqlstr = "SELECT * FROM Employees WHERE Reference = ?"

        ConnectionString = HRData.MainConnect

        Connection = New OleDb.OleDbConnection(ConnectionString)
        Try
            ' If the open fails, Exit Function leaves the implicit return value at its default of
            ' False.
            Connection.Open()
        Catch ex
            If GiveFeedback = True Then
                MessageBox.Show(ex.Message, "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            Exit Function
        End Try

        Expr1 = New OleDb.OleDbCommand(sqlstr, Connection)
        Expr1.Parameters.AddWithValue("@Reference", IDtoCheck)
        dReader = Expr1.ExecuteReader

        ' With no rows the Reference is unused and the code falls through to True. Rows are also
        ' expected for the employee's own saved Reference, so each row's EmployID is compared with
        ' ID.
        If dReader.HasRows Then

            Try
                Do While dReader.Read()
                    ' The first row that belongs to another employee ends the search. Exit
                    ' Function returns the implicit return value, which is False; setting Exists
                    ' here does not change that. If every row has EmployID equal to ID, the loop
                    ' finishes and True is returned. For example, if ID is 12 and the rows have
                    ' EmployID 12 and 30, the row with 30 gives False.
                    If dReader.Item("EmployID") <> ID Then
                        dReader.Close()
                        Connection.Close()
                        Exists = False
                        Exit Function
                    End If
                Loop
            Catch ex
                ' A read error also exits with the default False.
                If GiveFeedback = True Then
                    MessageBox.Show(ex.Message, "Check Task ID", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
                Connection.Close()
                Exit Function
            End Try

        End If

        dReader.Close()
        Connection.Close()

        Exists = True

        Return Exists

    End Function

    ''' <summary>
    ''' Runs only when an employee is current. It checks the trimmed text in the box, not the saved
    ''' value, against every other employee.
    ''' </summary>
    Private Sub btnCheckReference_Click(sender As System.Object, e As System.EventArgs) Handles btnCheckReference.Click
        Dim drv As DataRowView, IDtoCheck As String, Unique As Boolean
        If bsEmployees.Count > 0 Then
            drv = bsEmployees.Current
            IDtoCheck = Trim(txtReference.Text)
            If IDtoCheck = "" Then
                MessageBox.Show("There is no 'Reference' entered to test against. Action aborted.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' Any False from UniqueReference leads to the warning below, including the early exits
            ' for a missing key or a failed connection. In those cases UniqueReference has already
            ' shown its own message first.
            Unique = UniqueReference(IDtoCheck, drv.Item("EmployID"), True)
            If Unique = True Then
                MessageBox.Show("The 'Reference' is unique. No other matches were found.", "Check Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("WARNING: The 'Reference' is NOT unique. One or more matches were found.", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds a Reference from the cleaned employee name plus a five-digit counter and keeps the
    ''' first one that no other employee uses.
    ''' </summary>
    Private Sub btnAutoReference_Click(sender As System.Object, e As System.EventArgs) Handles btnAutoReference.Click
        Dim drv As DataRowView, ID As Integer, ctr As Integer, OnlyNumb As String, Unique As Boolean, SuggefRef As String
        If Rt_Edit = False Then NotAllowed() : Exit Sub
        If Trim(txtReference.Text) <> "" Then
            ' With YesNoCancel, both No and Cancel leave the existing Reference untouched; only
            ' Yes goes on.
            If MessageBox.Show("Do you want to overwrite the existing Reference with a new one?", "Replace Reference", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If
        End If
        drv = bsEmployees.Current
        ID = drv("EmployID")
        ctr = 0
        ' The prefix comes from CleanReference applied to the name text, and is computed once for
        ' all candidates.
        OnlyNumb = CleanReference(txtName.Text)
        ctr = 0
        Do
            ctr += 1
            ' The "00000" pattern pads the counter, so a prefix "AB" with counter 7 gives
            ' "AB00007".
            SuggefRef = Format(ctr, "00000")
            SuggefRef = OnlyNumb & SuggefRef
            ' Feedback is off so that failed candidates do not each raise a dialog. Every attempt
            ' is a separate database query.
            Unique = UniqueReference(SuggefRef, ID, False)
            If Unique = True Then Exit Do
        Loop Until ctr > 99999
        ' The text box gets the last candidate built. Nothing is saved here; it is stored when the
        ' employee record is saved.
        txtReference.Text = SuggefRef
    End Sub

    ''' <summary>
    ''' Public entry point that does the same as the Print Preview ribbon item, for callers outside
    ''' the ribbon.
    ''' </summary>
    Public Sub PrintPreview()
        PrintEmployee(EmployUid, True, False)
    End Sub

    Private Sub rbPrintPreview_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintPreview.ItemClick
        ' The preview, print and quick-print items differ only in the two Boolean flags passed
        ' with EmployUid: True,False for preview, False,False for print, False,True for quick
        ' print.
        PrintEmployee(EmployUid, True, False)
    End Sub

    Private Sub rbPrint_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrint.ItemClick
        PrintEmployee(EmployUid, False, False)
    End Sub

    Private Sub rbPrintQuick_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintQuick.ItemClick
        PrintEmployee(EmployUid, False, True)
    End Sub

    Private Sub rbComprehensive_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbComprehensive.ItemClick
        ' The report runs only if the options dialog closes with OK.
        If frmRptComplete.ShowDialog = Windows.Forms.DialogResult.OK Then
            rptComplete(EmployUid)
        End If
        ' The dialog is disposed whatever the result. Its default form instance is recreated on
        ' next use, so each click starts from a fresh dialog.
        frmRptComplete.Dispose()
    End Sub

    Private Sub rbRptAddress_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptAddress.ItemClick
        ' The address and phone lists read every employee, with no filter, sorted by Name.
        Dim sql As String = "SELECT * FROM Employees ORDER BY Name"
        RptAddressList(sql, "Employees Address List")
    End Sub

    Public Sub PhoneListReport()
        Dim sql As String = "SELECT * FROM Employees ORDER BY Name"
        RptPhoneList(sql, "Employees Telephone List")
    End Sub

    Private Sub rbRptPhoneList_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptPhoneList.ItemClick
        Dim sql As String = "SELECT * FROM Employees ORDER BY Name"
        RptPhoneList(sql, "Employees Telephone List")
    End Sub

    Private Sub rbRptTraining_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptTraining.ItemClick
        Dim ReportTitle As String, ReportFilter As String
        If frmRptTraining.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ReportTitle = frmRptTraining.txtReportTitle.Text
            ' The training filter comes from the dialog's Tag, which the dialog is expected to
            ' fill. The title is the user's text from the same dialog.
            ReportFilter = frmRptTraining.Tag
            HRTrainReport(ReportFilter, ReportTitle)
        End If
        frmRptTraining.Dispose()
    End Sub

    Private Sub rbRptGeneral_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptGeneral.ItemClick
        Dim Sql As String
        If frmDateRange.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Each SQL fragment ends with a space, so the optional date clause and the ORDER BY
            ' join without running words together.
            Sql = "SELECT * FROM HRActivities WHERE AppType = 'General' "
            ' Formatting the DateTime EditValue with InvariantCulture gives month-first text
            ' including a time part, which Access reads inside # delimiters regardless of the
            ' user's regional settings. When "all dates" is ticked, no date clause is added and
            ' every General row is returned.
            If frmDateRange.ckUasAllDates.Checked = False Then Sql &= String.Format(System.Globalization.CultureInfo.InvariantCulture, "AND StartDate >= #{0}# AND StartDate <= #{1}# ", frmDateRange.dateStart.EditValue, frmDateRange.dateEnd.EditValue)
            Sql &= "ORDER BY AppType, StartDate"
            HRScheduleReport(Sql, "General Items Report")
        End If
        frmDateRange.Dispose()
    End Sub

    Private Sub rbRptRenewals_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptRenewals.ItemClick
        Dim Sql As String, sDate As String, eDate As String
        If frmDateRange.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Sql = "SELECT * FROM HRActivities WHERE AppType = 'Renewal' "
            If frmDateRange.ckUasAllDates.Checked = False Then
                ' The escaped slashes in "MM\/dd\/yyyy" stay literal slashes even where the
                ' culture's date separator differs. The time part is dropped, giving month, day
                ' and four-digit year in the order Access expects between # marks.
                sDate = Format(frmDateRange.dateStart.EditValue, "MM\/dd\/yyyy")
                eDate = Format(frmDateRange.dateEnd.EditValue, "MM\/dd\/yyyy")
                Sql &= String.Format("AND StartDate >= #{0}# AND StartDate <= #{1}# ", sDate, eDate)
            End If
            Sql &= "ORDER BY AppType, StartDate"
            HRScheduleReport(Sql, "Renewals Report")
        End If
        frmDateRange.Dispose()
    End Sub

    Private Sub rbRptCalendarAll_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptCalendarAll.ItemClick
        Dim Sql As String
        If frmDateRange.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Sql = "SELECT * FROM HRActivities WHERE EndDate > #1/1/1900# "
            ' EndDate > #1/1/1900# keeps only activities with an end date after that day. The
            ' range values are inserted in the invariant, month-first form inside # delimiters.
            If frmDateRange.ckUasAllDates.Checked = False Then Sql &= String.Format(System.Globalization.CultureInfo.InvariantCulture, "AND StartDate >= #{0}# AND StartDate <= #{1}# ", frmDateRange.dateStart.EditValue, frmDateRange.dateEnd.EditValue)
            Sql &= "ORDER BY AppType, StartDate"
            HRScheduleReport(Sql, "Activities Report")
        End If
        frmDateRange.Dispose()
    End Sub

    Private Sub rbRptTrainCalendar_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptTrainCalendar.ItemClick
        Dim Sql As String, sDate As String, eDate As String
        If frmDateRange.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Built the same way as the Renewals report, but for AppType 'Training'.
            Sql = "SELECT * FROM HRActivities WHERE AppType = 'Training' "
            If frmDateRange.ckUasAllDates.Checked = False Then
                sDate = Format(frmDateRange.dateStart.EditValue, "MM\/dd\/yyyy")
                eDate = Format(frmDateRange.dateEnd.EditValue, "MM\/dd\/yyyy")
                Sql &= String.Format("AND StartDate >= #{0}# AND StartDate <= #{1}# ", sDate, eDate)
            End If
            Sql &= "ORDER BY AppType, StartDate"
            HRScheduleReport(Sql, "Training Report")
        End If
        frmDateRange.Dispose()
    End Sub

    Private Sub rbRptLeaves_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptLeaves.ItemClick
        Dim Sql As String
        If frmDateRange.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Built the same way as the General report, using the invariant-culture date text, for
            ' AppType 'Leave'.
            Sql = "SELECT * FROM HRActivities WHERE AppType = 'Leave' "
            If frmDateRange.ckUasAllDates.Checked = False Then Sql &= String.Format(System.Globalization.CultureInfo.InvariantCulture, "AND StartDate >= #{0}# AND StartDate <= #{1}# ", frmDateRange.dateStart.EditValue, frmDateRange.dateEnd.EditValue)
            Sql &= "ORDER BY AppType, StartDate"
            HRScheduleReport(Sql, "Leaves Report")
        End If
        frmDateRange.Dispose()
    End Sub

    Private Sub rbRptVacations_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRptVacations.ItemClick
        Dim Sql As String
        If frmDateRange.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Built the same way as the Leaves report, for AppType 'Vacation'.
            Sql = "SELECT * FROM HRActivities WHERE AppType = 'Vacation' "
            If frmDateRange.ckUasAllDates.Checked = False Then Sql &= String.Format(System.Globalization.CultureInfo.InvariantCulture, "AND StartDate >= #{0}# AND StartDate <= #{1}# ", frmDateRange.dateStart.EditValue, frmDateRange.dateEnd.EditValue)
            Sql &= "ORDER BY AppType, StartDate"
            HRScheduleReport(Sql, "Vacations Report")
        End If
        frmDateRange.Dispose()
    End Sub

    Private Sub rbAddNew_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddNew.ItemClick
        dataActions("AddNew")
    End Sub

    Private Sub rbSaveChanges_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveChanges.ItemClick
        SaveChanges()
    End Sub

    ''' <summary>
    ''' Handles the special-records navigator. Nothing happens when no employee is current.
    ''' </summary>
    Private Sub dataSpecial_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles dataSpecial.ButtonClick
        If bsEmployees.Count < 1 Then Exit Sub
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            ' Setting e.Handled when the user answers No cancels the navigator's own removal. On
            ' Yes the row is removed by the navigator and written later through SaveSpecials.
            If MessageBox.Show("Do you want to remove the selected Special record?", "Delete Record", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
                e.Handled = True
            End If
        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Append Then
            ' The built-in append is suppressed so that no blank row is added to the grid; new
            ' records go through the clsDocs dialog instead.
            e.Handled = True
            NewSpecialFields()
        ElseIf e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.EndEdit Then
            SaveSpecials()
        End If
    End Sub

    Private Sub SaveSpecials()
        Try
            ' EndEdit commits the row being edited into the dataset first. Without it, Update
            ' would miss the last pending change.
            bsSpecial.EndEdit()
            taSpecial.Update(MCMainDataSet.Special)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Record Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the whole Special table and then narrows the binding to the current employee.
    ''' </summary>
    Private Sub RefreshSpecial()
        Dim drv As DataRowView

        If bsEmployees.Count > 0 Then
            drv = bsEmployees.Current

            taSpecial.Fill(MCMainDataSet.Special)
            ' The filter is plain concatenation of the EmployID. For EmployID 42 it reads
            ' "ModuleNo = 8000 AND ParentID = 42".
            bsSpecial.Filter = "ModuleNo = 8000 AND ParentID = " & drv.Item("EmployID").ToString
        End If
    End Sub


    Private Sub NewSpecialFields(Optional ByVal AddRec As Boolean = True)
        Dim drv As DataRowView, ID As Integer, Docs As clsDocs
        ' Both the edit right and the setup right are needed to add special fields.
        If Rt_Edit = False Then NotAllowed() : Exit Sub
        If Rt_Setup = False Then NotAllowed() : Exit Sub
        If bsEmployees.Count < 1 Then Exit Sub
        drv = bsEmployees.Current
        ID = drv.Item("EmployID")
        Docs = New clsDocs
        ' The grid is reloaded only when the dialog returns OK. A cancelled dialog leaves the
        ' current rows as they are.
        If Docs.ShowAddSpecial(HRData.MainConnect, clsDocs.mods.Employees, ID) = Windows.Forms.DialogResult.OK Then
            RefreshSpecial()
        End If
    End Sub


    ''' <summary>
    ''' Lets the user rename one of the eight user-field captions. The caption text is then also the
    ''' title passed to that field's quick lookup.
    ''' </summary>
    Private Sub ReassignUserField(ByVal lbl As DevExpress.XtraLayout.LayoutControlItem)
        Dim Entry As String, OldName As String
        If Rt_Edit = False Then NotAllowed() : Exit Sub
        ' Renaming is refused when the current employee has no special records.
        If bsSpecial.Count < 1 Then Exit Sub

        OldName = lbl.Text
        ' InputBox returns an empty string when cancelled, so a cancel and a blank entry both
        ' leave the caption unchanged.
        Entry = InputBox("Edit the user field and then click OK.", "Edit Field", OldName)

        If Trim(Entry) <> "" Then
            ' Captions are cut to 25 characters; a 30-character entry keeps its first 25. Only the
            ' layout label changes here; nothing is written to the database.
            lbl.Text = Mid(Entry, 1, 25)
        End If
    End Sub

    ''' <summary>
    ''' Each of the eight caption labels forwards its double-click to ReassignUserField with itself
    ''' as the argument.
    ''' </summary>
    Private Sub lblUser1_DoubleClick(sender As Object, e As EventArgs) Handles lblUser1.DoubleClick
        ReassignUserField(lblUser1)
    End Sub

    Private Sub lblUser2_DoubleClick(sender As Object, e As EventArgs) Handles lblUser2.DoubleClick
        ReassignUserField(lblUser2)
    End Sub

    Private Sub lblUser3_DoubleClick(sender As Object, e As EventArgs) Handles lblUser3.DoubleClick
        ReassignUserField(lblUser3)
    End Sub

    Private Sub lblUser4_DoubleClick(sender As Object, e As EventArgs) Handles lblUser4.DoubleClick
        ReassignUserField(lblUser4)
    End Sub

    Private Sub lblUser5_DoubleClick(sender As Object, e As EventArgs) Handles lblUser5.DoubleClick
        ReassignUserField(lblUser5)
    End Sub

    Private Sub lblUser6_DoubleClick(sender As Object, e As EventArgs) Handles lblUser6.DoubleClick
        ReassignUserField(lblUser6)
    End Sub

    Private Sub lblUser7_DoubleClick(sender As Object, e As EventArgs) Handles lblUser7.DoubleClick
        ReassignUserField(lblUser7)
    End Sub

    Private Sub lblUser8_DoubleClick(sender As Object, e As EventArgs) Handles lblUser8.DoubleClick
        ReassignUserField(lblUser8)
    End Sub


    Private Sub rbSpecialLists_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSpecialLists.ItemClick
        If Rt_Edit = False Then NotAllowed() : Exit Sub
        If Rt_Setup = False Then NotAllowed() : Exit Sub
        Dim docs As New clsDocs
        ' Opens the special-list editor for the Employees module. It needs the same two rights as
        ' adding special fields.
        docs.ShowSpecialList(MainConnect(), clsDocs.mods.Employees)
    End Sub

    Private Sub nbEmloyeeLookup_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbEmloyeeLookup.LinkClicked
        ' The navigation-bar links call PerformClick on ribbon items, so they run exactly the same
        ' handlers and rights checks.
        rbHRLookup.PerformClick()
    End Sub

    Private Sub nbDefaultSort_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbDefaultSort.LinkClicked
        rbDefaultFilter.PerformClick()
    End Sub

    Private Sub nbPreviewEmployee_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles nbPreviewEmployee.LinkClicked
        rbPrintPreview.PerformClick()
    End Sub

    Private Sub ckFilterRow_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ckFilterRow.CheckedChanged
        ' The two check boxes switch the lookup grid's auto-filter row and group panel directly.
        GridView4.OptionsView.ShowAutoFilterRow = ckFilterRow.Checked
    End Sub

    Private Sub ckShowGrouping_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ckShowGrouping.CheckedChanged
        GridView4.OptionsView.ShowGroupPanel = ckShowGrouping.Checked
    End Sub

    ''' <summary>
    ''' Runs for every cell drawn and copies the grid's current options back to the check boxes, so
    ''' changes made from the grid's own menus show on them. Setting Checked to the same value
    ''' raises no CheckedChanged, so the two handlers do not loop.
    ''' </summary>
    Private Sub GridView4_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView4.CustomDrawCell
        ckShowGrouping.Checked = GridView4.OptionsView.ShowGroupPanel
        ckFilterRow.Checked = GridView4.OptionsView.ShowAutoFilterRow
    End Sub

    Private Sub rbFind_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFind.ItemClick
        If GridView4.IsFindPanelVisible Then
            GridView4.HideFindPanel()
        Else
            ' The lookup tab is selected first so that the find panel opens on a visible grid.
            TabControl1.SelectedTabPage = tabLookup
            GridView4.ShowFindPanel()
        End If
    End Sub

    Private Sub rbExit_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExit.ItemClick
        ' With On Error Resume Next, any error during the save is skipped and the form still
        ' closes.
        On Error Resume Next
        Dim Message As String = "Do you want to save any possible changes before closing the module?"
        ' Yes saves and closes, No closes without saving, and Cancel keeps the form open.
        Select Case MessageBox.Show(Message, "Exit module", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            Case Windows.Forms.DialogResult.Yes
                SaveChanges()
            Case Windows.Forms.DialogResult.Cancel
                Exit Sub
        End Select
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each user field opens a quick lookup keyed to its own Quick_Type, with the field's caption
    ''' as the title. A return of 1 is the only result that copies the chosen qwkText into the box.
    ''' </summary>
    Private Sub txtUser1_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser1.ButtonClick
        If Rt_Edit = False Then NotAllowed() : Exit Sub

        Dim sl As clsLookups
        sl = New clsLookups
        If sl.ShowQuick(HRData.MainConnect, clsLookups.Quick_Type.Employ_User1, lblUser1.Text, True, False) = 1 Then
            txtUser1.Text = sl.qwkText
        End If
        sl = Nothing
    End Sub

    Private Sub txtUser2_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser2.ButtonClick
        If Rt_Edit = False Then NotAllowed() : Exit Sub

        Dim sl As clsLookups
        sl = New clsLookups
        If sl.ShowQuick(HRData.MainConnect, clsLookups.Quick_Type.Employ_User2, lblUser2.Text, True, False) = 1 Then
            txtUser2.Text = sl.qwkText
        End If
        sl = Nothing
    End Sub

    Private Sub txtUser3_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser3.ButtonClick
        If Rt_Edit = False Then NotAllowed() : Exit Sub

        Dim sl As clsLookups
        sl = New clsLookups
        If sl.ShowQuick(HRData.MainConnect, clsLookups.Quick_Type.Employ_User3, lblUser3.Text, True, False) = 1 Then
            txtUser3.Text = sl.qwkText
        End If
        sl = Nothing
    End Sub

    Private Sub txtUser4_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser4.ButtonClick
        If Rt_Edit = False Then NotAllowed() : Exit Sub

        Dim sl As clsLookups
        sl = New clsLookups
        If sl.ShowQuick(HRData.MainConnect, clsLookups.Quick_Type.Employ_User4, lblUser4.Text, True, False) = 1 Then
            txtUser4.Text = sl.qwkText
        End If
        sl = Nothing
    End Sub

    Private Sub txtUser5_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser5.ButtonClick
        If Rt_Edit = False Then NotAllowed() : Exit Sub

        Dim sl As clsLookups
        sl = New clsLookups
        If sl.ShowQuick(HRData.MainConnect, clsLookups.Quick_Type.Employ_User5, lblUser5.Text, True, False) = 1 Then
            txtUser5.Text = sl.qwkText
        End If
        sl = Nothing
    End Sub

    Private Sub txtUser6_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser6.ButtonClick
        If Rt_Edit = False Then NotAllowed() : Exit Sub

        Dim sl As clsLookups
        sl = New clsLookups
        If sl.ShowQuick(HRData.MainConnect, clsLookups.Quick_Type.Employ_User6, lblUser6.Text, True, False) = 1 Then
            txtUser6.Text = sl.qwkText
        End If
        sl = Nothing
    End Sub

    Private Sub txtUser7_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser7.ButtonClick
        If Rt_Edit = False Then NotAllowed() : Exit Sub

        Dim sl As clsLookups
        sl = New clsLookups
        If sl.ShowQuick(HRData.MainConnect, clsLookups.Quick_Type.Employ_User7, lblUser7.Text, True, False) = 1 Then
            txtUser7.Text = sl.qwkText
        End If
        sl = Nothing
    End Sub

    Private Sub txtUser8_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtUser8.ButtonClick
        If Rt_Edit = False Then NotAllowed() : Exit Sub

        Dim sl As clsLookups
        sl = New clsLookups
        If sl.ShowQuick(HRData.MainConnect, clsLookups.Quick_Type.Employ_User8, lblUser8.Text, True, False) = 1 Then
            txtUser8.Text = sl.qwkText
        End If
        sl = Nothing
    End Sub

    ''' <summary>
    ''' State selection needs no edit right. A result of 1 copies recState into the box.
    ''' </summary>
    Private Sub txtState_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtState.ButtonClick
        Dim sl As clsLookups
        sl = New clsLookups()
        If sl.ShowStates() = 1 Then
            txtState.Text = sl.recState
        End If
        sl = Nothing
    End Sub

    ''' <summary>
    ''' Writes activities, dependants, special fields, the employee with its benefits and training, in that order. The
    ''' activity and dependant steps each catch their own errors, so a failure there does not stop
    ''' the later saves.
    ''' </summary>
    Private Sub SaveChanges()
        ' This is the shared save path for the ribbon Save item and the Yes answer on exit.
        Dim Message As String, ex As Exception

        ' Without the edit right, nothing is saved and no message is shown, unlike other actions
        ' that call NotAllowed.
        If Rt_Edit = False Then Exit Sub

        Try
            bsHRActivities.EndEdit()
            taHRActivities.Update(MCMainDataSet.HRActivities)
        Catch ex
            Message = ex.Message
            '--do not show 'Delete' statement errors here
            If InStr(Message, "DeleteCommand") < 1 Then
                MessageBox.Show(ex.Message, "Save Activity Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try

        Try
            ' EndEdit commits the open dependant row before the adapter writes the table.
            bsDependants.EndEdit()
            taDependants.Update(MCMainDataSet.Dependants)
        Catch ex
            Message = ex.Message
            '--do not show 'Delete' statement errors here
            If InStr(Message, "DeleteCommand") < 1 Then
                MessageBox.Show(ex.Message, "Save Dependant Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try

        ' Specials, the employee record and training follow in this order. Each called routine
        ' handles its own errors.
        SaveSpecials()
        SaveEmployee()
        SaveTraining()
        ' The cursor is reset at the end, after all the saves have run.
        Me.Cursor = Cursors.Default

    End Sub

End Class
