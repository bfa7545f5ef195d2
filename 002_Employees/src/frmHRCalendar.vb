' Shows HR activity rows as appointments in a scheduler control, and lets the user filter, add,
' edit, print and export them. Load fills the HRActivities table, then LoadAppointments walks
' bsHRActivities from its first row and rebuilds the appointment storage, storing each row's
' UniqueID in the appointment's Location. A double-click on an appointment reads that Location
' back, moves bsHRActivities to the matching row and opens frmHRSchedule through EditActivity. On
' OK the row is written and saved through the table adapter, and the appointments are rebuilt.
' Each filter button sets cal_ViewOption and a filter on bsHRActivities before rebuilding, and
' LoadAppointments uses cal_ViewOption to mark the matching button and caption.
Imports System.Drawing.Printing
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Native
Imports DevExpress.XtraScheduler.Localization
Imports DevExpress.XtraScheduler.Printing
Imports DevExpress.XtraScheduler.Commands
Imports DevExpress.XtraScheduler.Drawing
Imports DevExpress.Utils
Imports System.IO
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraScheduler.UI
Imports DevExpress.XtraScheduler.iCalendar
Imports DevExpress.Utils.Drawing
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports System.Drawing
Imports System.ComponentModel
Imports System.Diagnostics
Imports DevExpress.XtraPrintingLinks
Imports System.Windows.Forms

Public Class frmHRCalendar

    ''' <summary>
    ''' Filter choices held in cal_ViewOption. This numbering is not the label numbering
    ''' LoadAppointments uses: General is 1 here but label 2 there, and Training is 2 here but label
    ''' 1 there.
    ''' </summary>
    Const View_Gen As Int16 = 1
    Const View_Train As Int16 = 2
    Const View_Renew As Int16 = 3
    Const View_Vac As Int16 = 4
    Const View_Leaves As Int16 = 5

    ''' <summary>
    ''' Set by each filter handler before it calls LoadAppointments, which reads it to decide which
    ''' filter button is shown pressed.
    ''' </summary>
    Dim cal_ViewOption As Int16 = View_Gen

    ''' <summary>
    ''' Set on every mouse click to the Location of the first selected appointment, or -1 when
    ''' nothing is selected.
    ''' </summary>
    Dim WOuid As Int32 = -1

    ''' <summary>
    ''' The table must be filled before LoadAppointments runs, because LoadAppointments reads its
    ''' rows through bsHRActivities. cal_ViewOption only decides which button is marked; no filter
    ''' is set here.
    ''' </summary>
    Private Sub frmHRCalendar_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        Me.Cursor = Cursors.WaitCursor

        ' Load HR Activities
        Me.taHRActivities.Fill(Me.MCMainDataSet.HRActivities)

        cal_ViewOption = View_Gen

        ' Opens the scheduler on the current date.
        SchedulerControl1.Start = Now

        LoadAppointments()


        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Rebuilds every appointment from the rows bsHRActivities currently exposes, so it always
    ''' reflects the active filter. It moves the binding source's position, and when there are rows
    ''' it leaves Current on the last one. Callers that need a particular row set Position after
    ''' calling it, as ShowTask does.
    ''' </summary>
    Private Sub LoadAppointments()
        Dim StrDate As String
        ' A failing statement is skipped and the loop goes on. A row whose date text or subject
        ' cannot be built is left off; one whose Comments cannot be converted is still added.
        On Error Resume Next

        Dim StrSubject As String = ""

        SchedulerControl1.Storage.Appointments.Clear()
        Dim tobj As Appointment = SchedulerControl1.Storage.CreateAppointment(AppointmentType.Normal)
        Dim StrType As Int16

        ' Counts only the rows that pass the current filter.
        Dim i As Int32 = bsHRActivities.Count

        If i > 0 Then
            bsHRActivities.MoveFirst()

            ' MoveNext is skipped on the last pass, so the position never goes past the final row.
            For i1 = 1 To i
                Dim hrRowView As DataRowView = bsHRActivities.Current


                tobj = SchedulerControl1.Storage.CreateAppointment(AppointmentType.Normal)

                ' Rows missing a start date, end date or type never become appointments.
                If Not IsDBNull(hrRowView("StartDate")) And Not IsDBNull(hrRowView("EndDate")) And Not IsDBNull(hrRowView("AppType")) Then
                    Err.Clear()
                    ' Builds "#<short date> <trimmed time>#" from the date column and the time
                    ' text that EditActivity saves. If CDate cannot parse it, the error is
                    ' recorded and the row is dropped.
                    StrDate = "#" & FormatDateTime(hrRowView("StartDate"), DateFormat.ShortDate) & " " & Trim(hrRowView("StartTime")) & "#"
                    tobj.Start = CDate(StrDate)

                    StrDate = "#" & FormatDateTime(hrRowView("EndDate"), DateFormat.ShortDate) & " " & Trim(hrRowView("EndTime")) & "#"
                    tobj.End = CDate(StrDate)

                    StrSubject = EmployeeName(hrRowView("EmployID")) + "-" + hrRowView("AppType")
                    tobj.Subject = StrSubject
                    ' Captures whether any step since Err.Clear failed. Later failures, such as on
                    ' Comments, do not affect whether the row is added.
                    Dim bRowOk As Boolean = (Err.Number = 0)

                    ' Maps the type text to a scheduler label index: Training 1, General 2,
                    ' Renewal 3, Vacation 4, Leave 5, and any other text 9. For example,
                    ' "Vacation" gets label 4.
                    Select Case hrRowView("AppType")
                        Case "Training"
                            StrType = 1
                        Case "General"
                            StrType = 2
                        Case "Renewal"
                            StrType = 3
                        Case "Vacation"
                            StrType = 4
                        Case "Leave"
                            StrType = 5
                        Case Else
                            StrType = 9
                    End Select

                    If StrType > 10 Then StrType = 10
                    tobj.LabelId = StrType

                    ' Save Row id
                    tobj.CustomFields("UniqueID") = hrRowView("UniqueID").ToString

                    tobj.Description = hrRowView("Comments")
                    tobj.Location = hrRowView("UniqueID").ToString ' Save the Unique id of the Hr Activity
                    If bRowOk Then SchedulerControl1.Storage.Appointments.Add(tobj)

                End If

                If i1 < i Then bsHRActivities.MoveNext()

            Next
        End If

        ' Clears all five buttons and then presses the one matching cal_ViewOption, so at most one
        ' shows as pressed.
        rbFilterGeneral.Down = False
        rbFilterLeaves.Down = False
        rbFilterRenewals.Down = False
        rbFilterTraining.Down = False
        rbFilterVacations.Down = False

        Select Case cal_ViewOption
            Case View_Gen
                rbFilterGeneral.Down = True
                lblFilter.Caption = "Filter: General"

            Case View_Leaves
                rbFilterLeaves.Down = True
                lblFilter.Caption = "Filter: Leaves"
            Case View_Renew
                rbFilterRenewals.Down = True
                lblFilter.Caption = "Filter: Renewals"
            Case View_Train
                rbFilterTraining.Down = True
                lblFilter.Caption = "Filter: Training"
            Case View_Vac
                rbFilterVacations.Down = True
                lblFilter.Caption = "Filter: Vacations"
        End Select

    End Sub

    ''' <summary>
    ''' Finds the row whose UniqueID matches the appointment's stored id, makes it current, and
    ''' opens it for editing.
    ''' </summary>
    Private Sub ShowTask(TaskGuid As Integer)

        bsHRActivities.Position = bsHRActivities.Find("UniqueID", TaskGuid)

        EditActivity()
    End Sub

    ''' <summary>
    ''' Fills frmHRSchedule either from the current row or with defaults, shows it modally, and
    ''' writes the values back on OK. With IsNew False it edits bsHRActivities.Current, so the
    ''' caller must have positioned it first.
    ''' </summary>
    Private Sub EditActivity(Optional IsNew As Boolean = False, Optional ShowSelEmployee As Boolean = False)

        Dim iHrRow As DataRowView

        If Not IsNew Then

            iHrRow = bsHRActivities.Current
            frmHRSchedule.txtEmployee.Text = EmployeeName(iHrRow("EmployID"))
            frmHRSchedule.lblEmployGuid.Text = CStr(iHrRow("EmployID"))
            frmHRSchedule.btnSelectEmployee.Visible = ShowSelEmployee
            ' Each null column is skipped, so its dialog control keeps whatever value it already
            ' had.
            If Not IsDBNull(iHrRow("StartDate")) Then frmHRSchedule.dateStart.EditValue = iHrRow("StartDate")
            If Not IsDBNull(iHrRow("EndDate")) Then frmHRSchedule.dateEnd.EditValue = iHrRow("EndDate")
            If Not IsDBNull(iHrRow("StartTime")) Then frmHRSchedule.cboStartTime.Text = iHrRow("StartTime")
            If Not IsDBNull(iHrRow("EndTime")) Then frmHRSchedule.cboEndTime.Text = iHrRow("EndTime")

            If Not IsDBNull(iHrRow("AppType")) Then frmHRSchedule.cboActivityType.Text = iHrRow("AppType")
            If Not IsDBNull(iHrRow("Comments")) Then frmHRSchedule.txtComments.Text = iHrRow("Comments")

        Else
            ' New 
            frmHRSchedule.txtEmployee.Text = ""
            frmHRSchedule.lblEmployGuid.Text = ""
            frmHRSchedule.btnSelectEmployee.Visible = ShowSelEmployee
            frmHRSchedule.dateStart.EditValue = Now
            frmHRSchedule.dateEnd.EditValue = Now
            ' A new entry defaults to 8:00 AM until 4:00 PM on today's date, with the first
            ' activity type selected.
            frmHRSchedule.cboStartTime.Text = "8:00 AM"
            frmHRSchedule.cboEndTime.Text = "4:00 PM"

            frmHRSchedule.cboActivityType.SelectedIndex = 0

            frmHRSchedule.txtComments.Text = ""

        End If

        ' On Cancel nothing is added or changed.
        If frmHRSchedule.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' The new row is created only after OK, so a cancelled dialog leaves no blank row
            ' behind.
            If IsNew Then bsHRActivities.Position = bsHRActivities.IndexOf(bsHRActivities.AddNew())

            Dim iHrRow2 As DataRowView = bsHRActivities.Current

            If IsNew Then
                ' Without an employee the added row is discarded with CancelEdit and nothing is
                ' saved. Otherwise Val turns the id text into a number; for example "42" becomes
                ' 42.
                If Trim(frmHRSchedule.lblEmployGuid.Text) = "" Then
                    MessageBox.Show("No Employee Assigned. New Schedule was NOT created.", "New Schedule", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    bsHRActivities.CancelEdit()
                    Exit Sub
                Else
                    iHrRow2("EmployID") = Val(frmHRSchedule.lblEmployGuid.Text)
                End If
            End If

            ' Dates are written only when valid. Times are stored as the combo text, which
            ' LoadAppointments later parses.
            If IsDate(frmHRSchedule.dateStart.EditValue) Then iHrRow2("StartDate") = frmHRSchedule.dateStart.EditValue
            If IsDate(frmHRSchedule.dateEnd.EditValue) Then iHrRow2("EndDate") = frmHRSchedule.dateEnd.EditValue
            iHrRow2("StartTime") = frmHRSchedule.cboStartTime.Text
            iHrRow2("EndTime") = frmHRSchedule.cboEndTime.Text

            iHrRow2("AppType") = frmHRSchedule.cboActivityType.Text
            iHrRow2("Comments") = frmHRSchedule.txtComments.Text

            ' EndEdit commits the row before Update writes the changes to the database. The reload
            ' then shows the saved row under the current filter.
            bsHRActivities.EndEdit()
            taHRActivities.Update(Me.MCMainDataSet.HRActivities)
            LoadAppointments()

        End If

        frmHRSchedule.Dispose()

    End Sub


    Private Sub SchedulerControl1_MouseClick1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles SchedulerControl1.MouseClick

        WOuid = -1
        If SchedulerControl1.SelectedAppointments.Count > 0 Then

            Dim tApp As Appointment = SchedulerControl1.SelectedAppointments.Item(0)
            ' Location holds the UniqueID text set in LoadAppointments; here it is converted to
            ' Int32.
            WOuid = tApp.Location

        End If

    End Sub

    ''' <summary>
    ''' Opens an edit only when the double-click lands on appointment content and an appointment is
    ''' selected. Double-clicks on empty cells open nothing.
    ''' </summary>
    Private Sub SchedulerControl1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles SchedulerControl1.MouseDoubleClick
        Dim pt As Point = New Point(e.X, e.Y)

        Dim vi As SchedulerViewInfoBase = SchedulerControl1.ActiveView.ViewInfo
        Dim hitInfo As SchedulerHitInfo = vi.CalcHitInfo(pt, True)

        If (hitInfo.HitTest = SchedulerHitTest.AppointmentContent) Then


            If SchedulerControl1.SelectedAppointments.Count > 0 Then

                Dim tApp As Appointment = SchedulerControl1.SelectedAppointments.Item(0)

                ' Edit Hr Information
                Dim hrID As Int32 = tApp.Location

                ShowTask(hrID)

            Else
                Dim Id As DateTime = SchedulerControl1.SelectedInterval.Start
            End If

        End If

    End Sub


    ''' <summary>
    ''' Turns printing, preview and PDF export back on. ViewSelectorItem10's handler is the one that
    ''' turns them off.
    ''' </summary>
    Private Sub ViewSelectorItem6_CheckedChanged_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        rbPrintCalendar.Enabled = True
        rbExportPDF.Enabled = True
        rbPrintPreview.Enabled = True
    End Sub

    Private Sub ViewSelectorItem7_CheckedChanged_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

        rbPrintCalendar.Enabled = True
        rbExportPDF.Enabled = True
        rbPrintPreview.Enabled = True
    End Sub

    Private Sub ViewSelectorItem8_CheckedChanged_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        rbPrintCalendar.Enabled = True
        rbExportPDF.Enabled = True
        rbPrintPreview.Enabled = True
    End Sub

    Private Sub ViewSelectorItem10_CheckedChanged_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

        ' Disable Printing
        rbPrintCalendar.Enabled = False
        rbExportPDF.Enabled = False
        rbPrintPreview.Enabled = False

    End Sub

    Private Sub ViewSelectorItem9_CheckedChanged(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)

        rbPrintCalendar.Enabled = True
        rbExportPDF.Enabled = True
        rbPrintPreview.Enabled = True

    End Sub

    ''' <summary>
    ''' Keeps the scheduler's bottom edge at 620 pixels while the ribbon changes height. Minimized
    ''' gives 53 + 567 = 620, and expanded gives 145 + 475 = 620.
    ''' </summary>
    Private Sub RibbonControl1_MinimizedChanged1(sender As Object, e As System.EventArgs) Handles RibbonControl1.MinimizedChanged

        If RibbonControl1.Minimized Then
            SchedulerControl1.Location = New Point(3, 53)
            SchedulerControl1.Height = 567
        Else
            SchedulerControl1.Location = New Point(3, 145)
            SchedulerControl1.Height = 475
        End If

    End Sub

    ''' <summary>
    ''' Hides the form instead of closing it, so the form instance and its loaded data stay in
    ''' memory.
    ''' </summary>
    Private Sub rbCloseScheduler_ItemClick_1(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbCloseScheduler.ItemClick

        ' Close Scheduler
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Asks for a PDF path, with the default name "HR Calendar.pdf", exports the scheduler there,
    ''' then opens the file. Nothing happens if the save dialog is cancelled.
    ''' </summary>
    Private Sub rbExportPDF_ItemClick_1(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExportPDF.ItemClick

        Dim fname As String
        Dim strTitle As String

        fname = "HR Calendar.pdf"
        strTitle = "Adobe PDF|*.pdf"

        With SaveDialog
            .FileName = fname
            .Filter = strTitle
            .Title = "Export Schedule"
        End With

        If SaveDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try

                ' ComponentPrinter renders the scheduler's printable output, and Export writes it
                ' as PDF to the chosen file.
                Dim printer As DevExpress.XtraPrinting.ComponentPrinter = New DevExpress.XtraPrinting.ComponentPrinter(SchedulerControl1)
                printer.Export(DevExpress.XtraPrinting.ExportTarget.Pdf, SaveDialog.FileName)

                ' Open File in Default App
                Dim pr As New Process()
                pr.StartInfo.FileName = SaveDialog.FileName
                ' Opens the PDF in the program associated with .pdf files. Any error in the export
                ' or in opening the file is caught and shown in a message.
                pr.Start()

            Catch ex As Exception
                MessageBox.Show(ex.Message, "Export Schedule", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End Try

        End If

    End Sub

    Private Sub rbPrintCalendar_ItemClick_1(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintCalendar.ItemClick

        ' Without the XtraPrinting library the scheduler cannot print, so the user is told and the
        ' handler stops.
        If (Not SchedulerControl1.IsPrintingAvailable) Then

            MessageBox.Show("The 'DevExpress.XtraPrinting.vX.Y.dll' is not found", "Error")

            Return

        End If

        ' Shows the scheduler's print options form.
        SchedulerControl1.ShowPrintOptionsForm()

    End Sub

    Private Sub rbPrintPreview_ItemClick_1(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintPreview.ItemClick

        If (Not SchedulerControl1.IsPrintingAvailable) Then

            MessageBox.Show("The 'DevExpress.XtraPrinting.vX.Y.dll' is not found", "Error")

            Return

        End If

        ' Shows the scheduler's print preview.
        SchedulerControl1.ShowPrintPreview()

    End Sub



#Region "Regions"


    ''' <summary>
    ''' Limits rows to activities that both start no earlier than 90 days ago and end no later than
    ''' 120 days from now. An activity that starts 100 days ago, or ends 130 days ahead, is left
    ''' out.
    ''' </summary>
    Private Sub rbFilterGeneral_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterGeneral.ItemClick

        cal_ViewOption = View_Gen
        Dim d2 As New DateTime
        Dim strFilter As String
        Dim TestDate1 As DateTime

        ' Set record filter to only include the last 90 days to the next 120 days

        TestDate1 = DateAdd(DateInterval.Day, -90, Now())
        d2 = DateAdd(DateInterval.Day, 120, Now())

        ' The dates are written with the invariant culture, so the #...# literals in the filter
        ' expression do not depend on the user's regional settings.
        strFilter = "StartDate >= #" & TestDate1.ToString(System.Globalization.CultureInfo.InvariantCulture) _
        & "# AND EndDate <= #" & d2.ToString(System.Globalization.CultureInfo.InvariantCulture) & "#"


        ' Clears any earlier filter before applying the date range.
        bsHRActivities.RemoveFilter()
        bsHRActivities.Filter = strFilter

        LoadAppointments()
    End Sub

    ''' <summary>
    ''' Shows only rows whose AppType text is exactly "Training", the same text LoadAppointments
    ''' maps to label 1.
    ''' </summary>
    Private Sub rbFilterTraining_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterTraining.ItemClick

        cal_ViewOption = View_Train
        Dim strFilter As String

        strFilter = "AppType = 'Training'"

        bsHRActivities.RemoveFilter()
        bsHRActivities.Filter = strFilter

        LoadAppointments()
    End Sub

    ''' <summary>
    ''' Setting Filter replaces the previous filter expression, so only "Renewal" rows remain.
    ''' </summary>
    Private Sub rbFilterRenewals_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterRenewals.ItemClick

        cal_ViewOption = View_Renew
        Dim strFilter As String

        strFilter = "AppType = 'Renewal'"

        bsHRActivities.Filter = strFilter

        LoadAppointments()
    End Sub
  
    ''' <summary>
    ''' Keeps only rows whose type text is exactly "Vacation".
    ''' </summary>
    Private Sub rbFilterVacations_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterVacations.ItemClick

        cal_ViewOption = View_Vac
        Dim strFilter As String

        strFilter = "AppType = 'Vacation'"

        bsHRActivities.Filter = strFilter

        LoadAppointments()
    End Sub

    ''' <summary>
    ''' Keeps only rows whose type text is exactly "Leave".
    ''' </summary>
    Private Sub rbFilterLeaves_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFilterLeaves.ItemClick

        cal_ViewOption = View_Leaves
        Dim strFilter As String

        strFilter = "AppType = 'Leave'"

        bsHRActivities.Filter = strFilter

        LoadAppointments()
    End Sub

#End Region

    Private Sub SchedulerControl1_Click(sender As Object, e As System.EventArgs) Handles SchedulerControl1.Click

    End Sub

    ''' <summary>
    ''' Opens a blank entry with the employee selection button shown, because a new activity cannot
    ''' be saved without an employee.
    ''' </summary>
    Private Sub rbAddNew_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddNew.ItemClick
        EditActivity(True, True)

    End Sub
End Class
