''' <summary>
''' Edits a Gantt-style project plan kept entirely in one spreadsheet sheet. Row 1 holds the project
''' properties, and task rows sit at odd indexes from 5, each followed by a thin spacer row. Columns
''' 2 to 15 hold task fields, and columns from 20 form a day or half-hour timeline keyed by the text
''' in hidden row 0. The shared PFile record carries one task at a time: GetTaskInfo loads a row
''' into it, the dialogs edit it, SaveTask writes it back and ShowTask draws its bar before setting
''' SSRow to -1. SetupProject must build the timeline before any task is drawn, because ShowTask
''' places bars by matching row 0 keys. Native files are random-access records, one for the
''' properties and one per titled task, and a change of date range is applied by saving to a
''' temporary file and loading it back.
''' </summary>
Public Class ProjectDesigner

    ''' <summary>
    ''' Set by edits, layout rebuilds and property changes, and cleared after a native save or a
    ''' load; ExitPlanner offers to save only while it is True.
    ''' </summary>
    Private DocChanged As Boolean = False
    ''' <summary>
    ''' Zoom in percent, kept between 20 and 240 in steps of 20 by the zoom buttons; the sheet
    ''' receives it divided by 100, so 100 gives a factor of 1.
    ''' </summary>
    Private ZoomFac As Int16 = 100
    Public Sub New()
        InitializeComponent()
        main()
    End Sub

    ''' <summary>
    ''' Builds the whole grid for a project: first the fixed layout, then the timeline columns.
    ''' DTypes 1 gives half-hour columns, any other value gives day columns, and 3 also hides
    ''' weekends. Column resizing is switched off and the sheet is protected only after every column
    ''' exists.
    ''' </summary>
    Private Sub SetupProject(SDate As Date, EDate As Date, DTypes As Int16)
        ProjectDefaults()
        If DTypes = 1 Then
            HourlyProject(SDate, EDate)
        Else
            DaysProject(SDate, EDate, DTypes)
        End If
        Dim C1 As FarPoint.Win.Spread.Column = SS1.ActiveSheet.Columns(0, SS1.ActiveSheet.ColumnCount - 1)
        C1.Resizable = False
        SS1.ActiveSheet.Protect = True
    End Sub

    ''' <summary>
    ''' Lays out the fixed part of the sheet that every other method assumes: 104 rows, rows 0 to 4
    ''' hidden for keys and properties, data columns 1 to 19 hidden, the task title visible in
    ''' column 0 and the timeline starting at column 20.
    ''' </summary>
    Private Sub ProjectDefaults()
        With SS1.ActiveSheet
            .RowCount = 104
            ' These locks only take effect while Protect is set. Column 1 and columns 4 to 10
            ' can't be typed into, while date columns 2 and 3 stay editable for the date pickers.
            .Cells(1, 1, 103, 1).Locked = True
            .Cells(0, 4, 103, 10).Locked = True
            .Protect = True
            .PrintInfo.Orientation = FarPoint.Win.Spread.PrintOrientation.Landscape
            .PrintInfo.Centering = FarPoint.Win.Spread.Centering.Both
            .PrintInfo.ShowBorder = False
            .PrintInfo.ShowColumnHeader = FarPoint.Win.Spread.PrintHeader.Show
            .PrintInfo.ShowRowHeader = FarPoint.Win.Spread.PrintHeader.Hide
            ' Header row 0 carries the month or AM/PM captions, which may span columns, and header
            ' row 1 carries each column's day number or time.
            .ColumnHeaderRowCount = 2
            .FrozenColumnCount = 1
            .FrozenRowCount = 2
            .RowHeaderVisible = False
            For x = 1 To 19
                .SetColumnVisible(x, False)
            Next
            .SetColumnWidth(0, 225)

            For x = 0 To 4
                .SetRowVisible(x, False)
            Next
            ' Columns from 18 onward, the timeline included, get a beige base colour; task rows
            ' later copy each timeline column's colour from row 4.
            .Cells(0, 18, .RowCount - 1, .ColumnCount - 1).BackColor = Color.Beige
            .ColumnHeader.Cells(1, 0).Text = "Task Description"
        End With
        ' Task rows have height 20 and each is followed by a 6-high spacer. The edit, insert,
        ' delete and move handlers use a height under 15 to recognise a row that is not a task
        ' row.
        For t = 5 To SS1.ActiveSheet.RowCount Step 2
            SS1.ActiveSheet.SetRowHeight(t, 20)
            SS1.ActiveSheet.SetRowHeight(t + 1, 6)
        Next
        ZoomFac = 100
        SS1.ZoomFactor = ZoomFac / 100
        ' Callers that build a project with no user edits yet, such as the Load handler and
        ' LoadFromFile, clear this flag again afterwards.
        DocChanged = True
    End Sub

    ''' <summary>
    ''' ExitPlanner finishes with Me.Close, which lands here, so closing the form by any route stops
    ''' the whole application.
    ''' </summary>
    Private Sub ProjectDesigner_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' End the Application
        End
    End Sub

    ''' <summary>
    ''' Applies the stored skin, then seeds the properties row with a default days project. It runs
    ''' from today to 60 days later, 6:00 AM to 5:00 PM, has type 2 and is titled New Project, and
    ''' the handler then builds its grid.
    ''' </summary>
    Private Sub ProjectDesigner_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        mProjectPlanner.GetMCSet()
        DevExpress.UserSkins.BonusSkins.Register()
        Dim LF As DevExpress.LookAndFeel.UserLookAndFeel
        LF = DevExpress.LookAndFeel.UserLookAndFeel.Default
        ' The skin name is read from the per-user settings under Maintenance Coordinator, falling
        ' back to the default look-and-feel's text.
        DefaultLookAndFeel1.LookAndFeel.SkinName = GetSetting("Maintenance Coordinator", "LookandFeel", "Skin", LF.ToString)

        Dim SDate As Date = FormatDateTime(Now, DateFormat.ShortDate)
        Dim EDate As Date = FormatDateTime(DateAdd(DateInterval.Day, 60, SDate), DateFormat.ShortDate)

        With SS1.ActiveSheet
            ' Properties row layout: column 2 start date, 3 end date, 4 start time, 5 end time, 6
            ' project type, 8 title, 9 notes. EditProperties, SaveToFile and ShowTheProject read
            ' these same cells back.
            .SetText(1, 2, SDate)
            .SetText(1, 3, EDate)
            .SetText(1, 4, " 6:00 AM")
            .SetText(1, 5, " 5:00 PM")
            .SetText(1, 6, 2)
            .SetText(1, 8, "New Project")
            .SetText(1, 9, "")
        End With
        PrjType = 2
        SetupProject(SDate, EDate, PrjType)
        ' ProjectDefaults marked the document as changed, but an untouched default project should
        ' not cause a save prompt on exit.
        DocChanged = False
        Activate()
    End Sub

    ''' <summary>
    ''' Adds one 20-wide column per calendar day from SDate to EDate inclusive, starting at column
    ''' 20. Each day's short date goes into hidden row 0 as the key ShowTask looks up, its day
    ''' number into header row 1, and month captions span header row 0.
    ''' </summary>
    Private Sub DaysProject(ByVal SDate As Date, ByVal EDate As Date, Optional ByVal DType As Int16 = 2)
        Dim MonthYear As String
        Dim DayNo As String
        Dim ColDate As String

        Dim SSC As FarPoint.Win.Spread.SpreadView = SS1.GetRootWorkbook
        Cursor = Cursors.WaitCursor

        ' Stepping back one day lets the loop add a day before using it, so the first column gets
        ' SDate itself. Example: for a start on the 1st and an end on the 3rd, SDate becomes the
        ' day before, T is 3, ColumnCount is 23, and columns 20 to 22 hold the three days.
        SDate = DateAdd(DateInterval.Day, -1, SDate)
        Dim T As Int32 = DateDiff(DateInterval.Day, SDate, EDate)
        SS1.ActiveSheet.ColumnCount = T + 20

        Dim DelimeterCol As Int32 = 20
        Dim HeaderStartCol As Int32 = 20

        For c = 20 To T + 19
            SDate = DateAdd(DateInterval.Day, 1, SDate)
            MonthYear = CStr(Format(SDate, "MMMM, yyyy"))
            DayNo = CStr(Format(SDate, "dd"))
            SS1.ActiveSheet.SetColumnWidth(c, 20)
            ColDate = FormatDateTime(SDate, DateFormat.ShortDate)
            ' Weekend columns are shaded in every row. For DType 3 they are also hidden, which
            ' leaves working days on view while the weekend date keys still exist for matching.
            If Weekday(SDate) = vbSaturday Or Weekday(SDate) = vbSunday Then
                SS1.ActiveSheet.Cells(0, c, SS1.ActiveSheet.RowCount - 1, c).BackColor = Color.Cornsilk
                If DType = 3 Then SS1.ActiveSheet.SetColumnVisible(c, False)
            End If
            If DateAndTime.Day(SDate) = 15 Then SS1.ActiveSheet.SetText(0, c, MonthYear)
            ' A month's header span starts at HeaderStartCol and is added once the next month's
            ' day 1 arrives, with length c minus HeaderStartCol. A first column after the 15th is
            ' labelled at once, and the final columns close whatever span is still open.
            If DateAndTime.Day(SDate) > 15 And DateAndTime.Day(SDate) > 15 And c = HeaderStartCol Then
                SS1.ActiveSheet.ColumnHeader.Cells(0, c).Text = MonthYear
            ElseIf DateAndTime.Day(SDate) = 1 And c > HeaderStartCol Then
                Dim T1 As Int32 = c - HeaderStartCol
                SS1.ActiveSheet.AddColumnHeaderSpanCell(0, HeaderStartCol, 1, T1)
                SS1.ActiveSheet.ColumnHeader.Cells(0, c).Text = MonthYear
                HeaderStartCol = c
            ElseIf c = T + 18 And DateAndTime.Day(SDate) < 24 Then
                Dim T1 As Int32 = SS1.ActiveSheet.ColumnCount - HeaderStartCol + 1
                SS1.ActiveSheet.AddColumnHeaderSpanCell(0, HeaderStartCol, 1, T1)
            ElseIf c = 20 And DateAndTime.Day(SDate) < 24 Then
                Dim T1 As Int32 = SS1.ActiveSheet.ColumnCount - HeaderStartCol + 1
                SS1.ActiveSheet.AddColumnHeaderSpanCell(0, HeaderStartCol, 1, T1)
                SS1.ActiveSheet.ColumnHeader.Cells(0, c).Text = MonthYear
            ElseIf c = T + 19 Then
                Dim T1 As Int32 = SS1.ActiveSheet.ColumnCount - HeaderStartCol + 1
                SS1.ActiveSheet.AddColumnHeaderSpanCell(0, HeaderStartCol, 1, T1)
            End If

            SS1.ActiveSheet.ColumnHeader.Cells(1, c).Text = DayNo

            ' This overwrites anything written to row 0 above, so every timeline column's row 0
            ' ends up holding its short date, the same form ShowTask compares against.
            SS1.ActiveSheet.SetText(0, c, ColDate)
        Next
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Adds one 40-wide column per half hour from SDate to EDate inclusive, starting at column 20.
    ''' Row 0 of each column gets the 24-hour HH:mm key that ShowTask matches.
    ''' </summary>
    Private Sub HourlyProject(ByVal SDate As Date, ByVal EDate As Date, Optional ByVal Military As Boolean = False)
        Dim sDay As String
        Dim sTime As String
        Dim TmpTime As String

        SDate = DateAdd(DateInterval.Minute, -30, SDate)
        ' Example: 6:00 AM to 5:00 PM moves SDate back to 5:30, giving 690 minutes; 690 / 30 - 1 =
        ' 22, so ColumnCount is 43 and columns 20 to 42 hold the 23 times 6:00 through 17:00.
        Dim T As Integer = (DateDiff(DateInterval.Minute, SDate, EDate) / 30) - 1
        SS1.ActiveSheet.ColumnCount = T + 21

        SS1.ActiveSheet.ClearColumnHeaderSpanCells()
        Dim C As Int32
        For C = 20 To T + 20
            SDate = DateAdd(DateInterval.Minute, 30, SDate)
            sDay = Format(SDate, "tt")
            sTime = Format(SDate, "hh:mm")
            TmpTime = Format(SDate, "HH:mm")
            SS1.ActiveSheet.SetColumnWidth(C, 40)
            ' SetupProject passes no third argument, so projects built there take the 12-hour
            ' branch, with AM/PM in header row 0 and hh:mm in row 1. The 24-hour branch captions
            ' each on-the-hour column Time and spans it over the following half hour, except at
            ' the last column.
            If Military = True Then
                If InStr(sTime, "00") > 0 Then
                    SS1.ActiveSheet.ColumnHeader.Cells(0, C).Text = "Time"
                    If C < T + 20 Then SS1.ActiveSheet.AddColumnHeaderSpanCell(0, C, 1, 2)
                End If
                SS1.ActiveSheet.ColumnHeader.Cells(1, C).Text = TmpTime
            Else
                SS1.ActiveSheet.ColumnHeader.Cells(0, C).Text = sDay
                SS1.ActiveSheet.ColumnHeader.Cells(1, C).Text = sTime
            End If
            ' The key is 24-hour HH:mm whichever header style is used, matching the format
            ' ShowTask builds from the task's times.
            SS1.ActiveSheet.Cells(0, C).Text = TmpTime
        Next
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Loads the active row into PFile, shows the task dialog on it, and on OK writes PFile back to
    ''' the row and redraws its bar. Spacer rows are refused with a beep.
    ''' </summary>
    Private Sub EditSelectedTask()
        Dim R As Integer = SS1.ActiveSheet.ActiveRowIndex
        Dim H As Int16 = SS1.ActiveSheet.GetRowHeight(R)
        If H < 15 Then
            Beep()
            Exit Sub
        End If
        GetTaskInfo(R)
        ' SSRow is set again because GetTaskInfo returns early without setting it when the title
        ' is blank; SaveTask and ShowTask both target this row.
        PFile.SSRow = R
        TaskEdit.ShowDialog()
        If TaskEdit.DialogResult = Windows.Forms.DialogResult.OK Then
            SaveTask()
            ShowTask()
        End If
        ' Disposing the default instance means the next use of TaskEdit creates a new form.
        TaskEdit.Dispose()
    End Sub

    ''' <summary>
    ''' Copies the PFile fields into the task's row, one column each from 0 to 14, in the layout
    ''' GetTaskInfo reads back. The target is PFile.SSRow unless a positive sRow is given, which
    ''' MoveTasks uses to write into a freshly inserted row.
    ''' </summary>
    Private Sub SaveTask(Optional ByVal sRow As Integer = -1)
        DocChanged = True

        Dim c As Integer = PFile.SSRow
        If sRow > 0 Then c = sRow

        With SS1.ActiveSheet
            'Set Task Title
            .Cells(c, 0).Text = PFile.Title

            '   StartDate
            .Cells(c, 2).Text = PFile.StartDate

            '   EndDate
            .Cells(c, 3).Text = PFile.EndDate

            '   StartTime
            .Cells(c, 4).Text = PFile.StartTime

            '  EndTIme
            .Cells(c, 5).Text = PFile.EndTime

            '   TypeOrColumns
            .Cells(c, 6).Text = PFile.TypeOrColumns

            '   PercentDone
            .Cells(c, 7).Text = PFile.PercentDone

            '   Notes1
            .Cells(c, 8).Text = PFile.Notes1

            '   Notes2
            .Cells(c, 9).Text = PFile.Notes2

            '   Assign1
            .Cells(c, 10).Text = PFile.Assign1

            '   Assign2
            .Cells(c, 11).Text = PFile.Assign2

            '   Assign3 
            .Cells(c, 12).Text = PFile.Assign3

            '  Picture
            .Cells(c, 13).Text = PFile.Graphic

            '   SSRow
            .Cells(c, 14).Text = c            '   SSRow

            ' The fill colour is stored as the background of hidden column 15 rather than as text;
            ' GetTaskInfo recovers it with ToArgb.
            .Cells(c, 15).BackColor = Color.FromArgb(PFile.FillColor)
        End With
    End Sub

    ''' <summary>
    ''' Draws PFile as a bar on row PFile.SSRow. It clears the task and spacer rows across the
    ''' timeline and finds the columns whose row 0 key equals the task's start and end. It then puts
    ''' the picture at both ends and a progress bar between them, and finally sets SSRow to -1.
    ''' </summary>
    Private Sub ShowTask()

        Dim StartPicCol As Long
        Dim EndPicCol As Long
        Dim NewProgress As Long
        Dim WorkDays As Long
        Dim Actual As Single
        Dim SDate As String
        Dim EDate As String
        Dim C1 As FarPoint.Win.Spread.Cell
        Dim TaskBarSpan As Int16
        Dim TaskBar As FarPoint.Win.Spread.CellType.ProgressCellType
        Dim ImgT As FarPoint.Win.Spread.CellType.ImageCellType

        Dim R As Long
        Dim DateCol As String
        Dim StartCol As Long
        Dim C As Long
        Dim Pic As Image

        ImgT = New FarPoint.Win.Spread.CellType.ImageCellType
        TaskBar = New FarPoint.Win.Spread.CellType.ProgressCellType
        ' The picture is looked up in ImageActions by the Graphic number kept in column 13.
        Pic = ImageActions.Images(PFile.Graphic)

        'Setup ImgT
        ImgT.Style = FarPoint.Win.RenderStyle.Stretch
        ' Black pixels within a tolerance of 20 are drawn transparent, so the cell colour shows
        ' around the picture.
        ImgT.TransparencyColor = Color.Black
        ImgT.TransparencyTolerance = 20

        ' Keys are built in the formats the layout methods wrote into row 0: HH:mm times for type
        ' 1 and short dates otherwise.
        If PrjType = 1 Then
            SDate = Format(TimeValue(PFile.StartTime), "HH:mm")
            EDate = Format(TimeValue(PFile.EndTime), "HH:mm")
        Else
            SDate = FormatDateTime(PFile.StartDate, DateFormat.ShortDate)
            EDate = FormatDateTime(PFile.EndDate, DateFormat.ShortDate)
        End If

        R = PFile.SSRow

        ' Rows below 5 are the hidden key and properties rows, and -1 marks a task already drawn;
        ' both leave the sheet untouched.
        If R < 5 Then Exit Sub
        StartPicCol = SS1.ActiveSheet.ColumnCount - 1

        'prepare grid
        If R > 4 Then
            ' Clears the task row and its spacer from column 20 to the last column, then removes
            ' old bar spans and restores each column's row 4 colour. This way a moved or edited
            ' task leaves no trace of its earlier bar.
            SS1.ActiveSheet.ClearRange(R, 20, 2, StartPicCol - 19, False)
        End If

        For C = 20 To StartPicCol
            SS1.ActiveSheet.Cells(R, C, R + 1, C).ColumnSpan = 1
            SS1.ActiveSheet.Cells(R, C, R + 1, C).BackColor = SS1.ActiveSheet.Cells(4, C).BackColor
        Next

        'Calculate start and End Columns for Progress Bar
        StartCol = 20
        ' If no key matches, the bar starts at column 20 or runs to the last column. The search
        ' stops at the first end match, so a start key found later is never used.
        EndPicCol = (SS1.ActiveSheet.ColumnCount - 1)
        For C = 20 To SS1.ActiveSheet.ColumnCount - 1
            DateCol = SS1.ActiveSheet.GetText(0, C)
            If DateCol = SDate Then StartCol = C
            If DateCol = EDate Then
                EndPicCol = C
                Exit For
            End If
        Next

        TaskBarSpan = 0
        With SS1.ActiveSheet
            .Cells(R, 0).Text = Trim(PFile.Title)
            .Cells(R, StartCol, R, EndPicCol).ForeColor = Color.Black
            .Cells(R, StartCol, R, EndPicCol).Text = "XXXX"

            'calculate progress positions

            If (EndPicCol - StartCol) > 1 Then
                ' With the ends more than one column apart, the progress cell fills the gap
                ' between the two picture cells. Example: a start at column 25 and an end at 30
                ' give a span of 4 over columns 26 to 29.
                TaskBarSpan = EndPicCol - 1 - StartCol
                C1 = .Cells(R, StartCol + 1)
            Else
                ' With the ends on the same or adjacent columns, both cells take the fill colour.
                ' The picture cell type set below then replaces the progress type on the start
                ' cell.
                .Cells(R, StartCol, R, EndPicCol).BackColor = Color.FromArgb(PFile.FillColor)
                TaskBarSpan = EndPicCol - StartCol
                C1 = .Cells(R, StartCol)
            End If

            'Set up Progress Bar
            TaskBar.FillColor = Color.FromArgb(PFile.FillColor)
            TaskBar.FillColor2 = Color.FromArgb(PFile.FillColor)
            TaskBar.GradientMode = Drawing2D.LinearGradientMode.Vertical
            TaskBar.Style = FarPoint.Win.ProgressStyle.Continuous

            C1.ColumnSpan = TaskBarSpan
            C1.BackColor = Color.FromArgb(PFile.FillColor)

            C1.CellType = TaskBar

            ' The bar's value is PercentDone converted to a number.
            C1.Text = Val(PFile.PercentDone)
            C1.CellPadding.All = 4
            .Cells(R, StartCol).CellType = ImgT
            .Cells(R, EndPicCol).CellType = ImgT
            .Cells(R, StartCol).Value = Pic
            .Cells(R, EndPicCol).Value = Pic
            ' Reset so a later call does not draw the same record again; ShowTheProject relies on
            ' this to skip blank rows.
            PFile.SSRow = -1
            If PFile.PercentDone > 0 Then
                WorkDays = EndPicCol - StartCol + 1
                Actual = PFile.PercentDone / 100
                NewProgress = Fix(WorkDays * Actual)
                If NewProgress > 0 Then

                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Loads row R into PFile from the columns SaveTask writes. For R above 1 with a blank title,
    ''' only Title is cleared and every other field, SSRow included, keeps its previous value. Row 1
    ''' is never cut short by this check, which is how SaveToFile captures the properties row.
    ''' </summary>
    Private Sub GetTaskInfo(ByVal R As Int32)
        Dim StartCol As Int32
        Dim EndCol As Int32
        Dim DateCol As String
        Dim FillC As Color
        Dim C As Int32
        With SS1.ActiveSheet
            If Trim(SS1.ActiveSheet.GetText(R, 0)) = "" And R > 1 Then
                PFile.Title = ""
                Exit Sub
            End If
            Try
                PFile.Title = .GetText(R, 0)

                ' A date that doesn't parse leaves the previous StartDate or EndDate in place.
                If IsDate(.GetText(R, 2)) Then PFile.StartDate = DateValue(.GetText(R, 2))
                If IsDate(.GetText(R, 3)) Then PFile.EndDate = DateValue(.GetText(R, 3))


                PFile.StartTime = .GetText(R, 4)

                PFile.EndTime = .GetText(R, 5)

                ' Val gives 0 for empty or non-numeric text in the numeric fields.
                PFile.TypeOrColumns = Val(.GetText(R, 6))

                PFile.PercentDone = Val(.GetText(R, 7))

                PFile.Notes1 = (.GetText(R, 8))

                PFile.Notes2 = (.GetText(R, 9))

                PFile.Assign1 = .GetText(R, 10)

                PFile.Assign2 = .GetText(R, 11)

                PFile.Assign3 = .GetText(R, 12)

                PFile.Graphic = Val(.GetText(R, 13))

                PFile.SSRow = R
                PFile.FillColor = .Cells(R, 15).BackColor.ToArgb
            Catch ex As Exception
                'Do nothing, but print error for devoolping purposes
                MessageBox.Show(ErrorToString(), "GetTaskInfo Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try

        End With

    End Sub

    ''' <summary>
    ''' Runs the properties dialog and, on OK, wipes the sheet, stores the new properties in row 1
    ''' and builds the grid from them. Type 1 takes its range from the start and end time lists, and
    ''' other types take it from the two date editors.
    ''' </summary>
    Private Sub NewProject()
        Dim SDate As Date
        Dim EDate As Date

        ProjectProperties.txTitle.Text = "New Project"
        ProjectProperties.ShowDialog()
        If ProjectProperties.DialogResult = Windows.Forms.DialogResult.OK Then
            SS1.ActiveSheet.Reset()
            SaveProjectProperties()

            ' The type is the list index plus one, so the first entry is the hourly type 1.
            Dim PType As Int16 = ProjectProperties.cboProjectType.SelectedIndex + 1
            PrjType = PType
            If PType = 1 Then
                SDate = ProjectProperties.cboStartTimes.SelectedItem
                EDate = ProjectProperties.cboEndTimes.SelectedItem
            Else
                SDate = ProjectProperties.dateStart.EditValue
                EDate = ProjectProperties.dateEnd.EditValue
            End If
            SetupProject(SDate, EDate, PType)
            ' An empty caption names no existing file, so the next Save goes through Save As.
            sbFileName.Caption = ""
            DocChanged = True
        End If
        ProjectProperties.Dispose()
    End Sub

    ''' <summary>
    ''' Writes every dialog value into the properties row, whichever project type is chosen, using
    ''' the cell layout the Load handler seeds.
    ''' </summary>
    Private Sub SaveProjectProperties()
        'Set Title
        With SS1.ActiveSheet
            .SetText(1, 2, ProjectProperties.dateStart.EditValue)
            .SetText(1, 3, ProjectProperties.dateEnd.EditValue)
            .SetText(1, 4, ProjectProperties.cboStartTimes.SelectedItem)
            .SetText(1, 5, ProjectProperties.cboEndTimes.SelectedItem)
            .SetText(1, 6, ProjectProperties.cboProjectType.SelectedIndex + 1)
            .SetText(1, 8, ProjectProperties.txTitle.Text)
            .SetText(1, 9, ProjectProperties.txNotes.Text)
        End With
    End Sub

    ''' <summary>
    ''' Fills the properties dialog from row 1, enabling only the group that matches the project
    ''' type, and on OK stores the result back in row 1. A blank title in row 1 column 8 means no
    ''' project is set up, and the method stops there.
    ''' </summary>
    Private Sub EditProperties()
        Dim PrjTyp As Int16
        Dim SDate As Date
        Dim EDate As Date
        Dim StartDate1 As Date
        Dim EndDate1 As Date

        With SS1.ActiveSheet
            PrjTyp = Val(.GetText(1, 6))

            If Trim(.GetText(1, 8)) = "" Then
                MessageBox.Show("No Project Currently setup. Action Aborted", "Project Properties", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            ' The old dates are kept to detect a change. Only dates are compared, so editing just
            ' the times of an hourly project leaves the columns as they are.
            SDate = DateValue(.GetText(1, 2))
            EDate = DateValue(.GetText(1, 3))
            With ProjectProperties
                .cboProjectType.SelectedIndex = PrjTyp - 1
                If PrjTyp = 1 Then
                    .grpHourly.Enabled = True
                    .grpDays.Enabled = False
                Else
                    .grpHourly.Enabled = False
                    .grpDays.Enabled = True
                End If
                .dateStart.DateTime = DateValue(SS1.ActiveSheet.GetText(1, 2))
                .dateEnd.DateTime = DateValue(SS1.ActiveSheet.GetText(1, 3))


                .dateStart.EditValue = SS1.ActiveSheet.GetText(1, 2)
                .dateEnd.EditValue = SS1.ActiveSheet.GetText(1, 3)
                .cboStartTimes.SelectedText = SS1.ActiveSheet.GetText(1, 4)
                .cboEndTimes.SelectedText = SS1.ActiveSheet.GetText(1, 5)
                .txTitle.Text = SS1.ActiveSheet.GetText(1, 8)
                .txNotes.Text = SS1.ActiveSheet.GetText(1, 9)
                .ShowDialog()
            End With

            If ProjectProperties.DialogResult = Windows.Forms.DialogResult.OK Then
                Cursor = Cursors.WaitCursor
                SaveProjectProperties()
                StartDate1 = ProjectProperties.dateStart.EditValue
                EndDate1 = ProjectProperties.dateEnd.EditValue
                ' A changed date range rebuilds the timeline and redraws every task through
                ' NewDateRangeSelected.
                If EndDate1 <> EDate Or StartDate1 <> SDate Then NewDateRangeSelected()
                Cursor = Cursors.Default
                DocChanged = True
            End If

        End With
        ProjectProperties.Dispose()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid for a new range by a round trip through a native file. SaveTheFile stores
    ''' row 1, which already holds the new dates, together with every titled task. LoadFromFile then
    ''' resets the sheet, builds columns from those dates and redraws each task, after which the
    ''' temporary file is deleted.
    ''' </summary>
    Private Sub NewDateRangeSelected()
        ' The .ppr extension sends SaveTheFile down the native SaveToFile branch.
        Dim FName As String = AppPath() & "\TempFile.ppr"
        Dim OldName As String = sbFileName.Caption
        SaveTheFile(FName)
        LoadFromFile(FName)
        Kill(FName)
        ' Both the save and the load set the caption to the temporary path, so the user's file
        ' name is put back here.
        sbFileName.Caption = OldName
    End Sub

    Private Sub rbNewProject_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbNewProject.ItemClick
        PrjIsNew = True
        NewProject()

    End Sub

    Private Sub rbProperties_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbProperties.ItemClick
        PrjIsNew = False
        EditProperties()
    End Sub

    Private Sub rbEditTask_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbEditTask.ItemClick
        EditSelectedTask()
    End Sub

    Private Sub rbInsertTask_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbInsertTask.ItemClick
        ' Inserts an empty task row and spacer above the active task, sized and coloured like the
        ' rows ProjectDefaults builds, then opens the editor on the new row, which is now the
        ' active row.
        Dim R As Integer = SS1.ActiveSheet.ActiveRowIndex
        Dim H As Int16 = SS1.ActiveSheet.GetRowHeight(R)
        If H < 15 Then
            Beep()
            Exit Sub
        End If
        SS1.ActiveSheet.AddRows(R, 2)
        SS1.ActiveSheet.SetRowHeight(R, 20)
        SS1.ActiveSheet.SetRowHeight(R + 1, 6)
        ' Row 4 holds each timeline column's base colour, weekend shading included.
        For c = 20 To SS1.ActiveSheet.ColumnCount - 1
            SS1.ActiveSheet.Cells(R, c, R + 1, c).BackColor = SS1.ActiveSheet.Cells(4, c).BackColor
        Next
        DocChanged = True
        ' GetTaskInfo finds the new row's title blank and clears only PFile.Title before the
        ' dialog opens.
        EditSelectedTask()
    End Sub

    ''' <summary>
    ''' Removes the active task and its spacer after a Yes; No and Cancel both leave the sheet
    ''' unchanged.
    ''' </summary>
    Private Sub rbDeleteTask_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbDeleteTask.ItemClick
        Dim Response As Int32
        Dim R As Integer = SS1.ActiveSheet.ActiveRowIndex
        Dim H As Int16 = SS1.ActiveSheet.GetRowHeight(R)
        If H < 15 Then
            Beep()
            Exit Sub
        End If
        Response = MessageBox.Show("Do you want to delete the selected task?",
                     "Delete Task",
                        MessageBoxButtons.YesNoCancel,
                       MessageBoxIcon.Question)
        ' The DialogResult value for Yes equals vbYes (6), so comparing through the Int32 works.
        If Response = vbYes Then
            SS1.ActiveSheet.RemoveRows(R, 2)
            DocChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Writes the native format, a random-access file of fixed-length PFile records. Record 1 is
    ''' the properties row read through GetTaskInfo(1). Each later record is one titled task row,
    ''' numbered in order and carrying its sheet row in SSRow.
    ''' </summary>
    Private Sub SaveToFile(ByVal FName As String)
        Dim Length As Long
        Dim H As Integer
        Dim I As Integer
        ' Len of the structure is the record length; LoadFromFile divides the file length by the
        ' same value to count records.
        Length = Len(PFile)
        H = FreeFile()
        Try
            ' Random access writes over the old records and keeps any beyond them, so the old file goes first.
            If IO.File.Exists(FName) Then Kill(FName)
            FileOpen(H, FName, OpenMode.Random, , , Length)
        Catch errcode As Exception
            MessageBox.Show(ErrorToString(),
                          "Save Project",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
            FileClose(H)
            Exit Sub
        End Try

        'save the Spreads
        Try
            PFile.SSRow = 1
            GetTaskInfo(1)
            I = 1
            FilePut(H, PFile, I)

            For K As Integer = 5 To SS1.ActiveSheet.RowCount - 1 Step 2
                GetTaskInfo(K)
                ' SSRow is set here because GetTaskInfo skips it for blank rows, and blank rows
                ' are then left out. Example: tasks on rows 5 and 9 become records 2 and 3 with
                ' SSRow 5 and 9.
                PFile.SSRow = K
                If Trim(PFile.Title) = "" Then
                Else
                    I = I + 1
                    FilePut(H, PFile, I)
                End If
            Next
            ' Only a completed native save clears the changed flag.
            DocChanged = False
            FileClose(H)
        Catch errcode As Exception
            MessageBox.Show(ErrorToString(),
                        "Save Project",
                          MessageBoxButtons.OK,
                          MessageBoxIcon.Error)
            FileClose(H)
        End Try
    End Sub

    ''' <summary>
    ''' Reads a native file back; the record count is the file length divided by the record length,
    ''' truncated. The sheet is reset and given the fixed layout, record 1 restores the properties
    ''' row, and each further record goes to the row stored in its SSRow. ShowTheProject then builds
    ''' the timeline and draws every task.
    ''' </summary>
    Private Sub LoadFromFile(FName)

        Dim Length As Long
        Dim H As Integer
        Dim lSize As Integer
        Dim rRecs As Integer
        Dim i As Integer
        Length = Len(PFile)
        H = FreeFile()
        Try
            FileOpen(H, FName, OpenMode.Random, , , Length)
            lSize = CInt(LOF(H))
            rRecs = Fix(lSize / Length)
        Catch errcode As Exception
            MessageBox.Show(ErrorToString(),
                          "Open Project",
                           MessageBoxButtons.OK,
                           MessageBoxIcon.Error)
            ' An open failure returns before the sheet is reset, so the current project stays on
            ' screen.
            Exit Sub
        End Try

        SS1.Reset()
        ProjectDefaults()
        ' Example: a three-record file gives rRecs 3; record 1 fills row 1, and records 2 and 3 go
        ' to their saved rows, such as 5 and 9.
        FileGet(H, PFile, 1)
        StoreRecordsFromLoad(1)
        For i = 2 To rRecs
            FileGet(H, PFile, i)
            StoreRecordsFromLoad(PFile.SSRow)
        Next
        FileClose(H)
        ' ProjectDefaults set the flag, but a freshly loaded file has no unsaved changes.
        DocChanged = False
        ShowTheProject()
        sbFileName.Caption = FName
    End Sub

    ''' <summary>
    ''' Places the record held in PFile onto the sheet. RowNo 1 goes to the properties row, and a
    ''' record whose SSRow is above 1 goes through SaveTask to the row named by PFile.SSRow.
    ''' </summary>
    Private Sub StoreRecordsFromLoad(ByVal RowNo As Int64)
        On Error GoTo L1
        ' Mono writes a blank fixed-length string of the record as Chr(0) characters, read back here.
        With PFile
            .StartTime = Replace(.StartTime, Chr(0), "")
            .EndTime = Replace(.EndTime, Chr(0), "")
            .Notes1 = Replace(.Notes1, Chr(0), "")
            .Notes2 = Replace(.Notes2, Chr(0), "")
            .Assign1 = Replace(.Assign1, Chr(0), "")
            .Assign2 = Replace(.Assign2, Chr(0), "")
            .Assign3 = Replace(.Assign3, Chr(0), "")
        End With
        ' Record 1 was saved from row 1, whose title and notes columns landed in Notes1 and Notes2
        ' and whose type column landed in TypeOrColumns, so each is mapped back to the cell it
        ' came from.
        If RowNo = 1 Then
            With SS1.ActiveSheet

                'Type of Project
                .SetText(1, 6, PFile.TypeOrColumns)

                '   StartDate
                .SetText(1, 2, PFile.StartDate)

                '   EndDate
                .SetText(1, 3, PFile.EndDate)

                '   StartTime
                .SetText(1, 4, PFile.StartTime)

                '  EndTIme
                .SetText(1, 5, PFile.EndTime)

                'Project Title
                .SetText(1, 8, PFile.Notes1)

                '   Notes2
                .SetText(1, 9, PFile.Notes2)

            End With
        ElseIf PFile.SSRow > 1 Then
            SaveTask()
        End If
        Exit Sub

L1:
        MessageBox.Show(ErrorToString(),
                     "Store Record Error",
                       MessageBoxButtons.OK,
                       MessageBoxIcon.Warning)
        ' Resume Next carries on after the failing statement, so a bad field shows a warning and
        ' the rest of the record is still placed.
        Resume Next
    End Sub

    ''' <summary>
    ''' FileType preselects the dialog filter: 1 native, 2 XML, 3 Excel, 4 HTML. The format itself
    ''' is decided later by the chosen name, not by the filter.
    ''' </summary>
    Private Sub SaveFileAS(Optional ByVal FileType As Int16 = 1)
        With SaveDialog
            .AddExtension = True
            .Filter = "Native Format (ppr)|*.ppr|XML (xml)|*.xml|Excel (xls)|*.xls|Web Page (html)|*.html"
            .FilterIndex = FileType
        End With
        If SaveDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            SaveTheFile(SaveDialog.FileName)
        Else
            Exit Sub
        End If
    End Sub

    Private Sub SaveTheFile(ByVal SaveFileName As String)
        Try
            Cursor = Cursors.WaitCursor

            ' The format depends on which extension appears anywhere in the name: .html first,
            ' then .xls, then .xml, and anything else, .ppr included, gets the native record file.
            ' InStr returns a position, and any non-zero position counts as True.
            If InStr(SaveFileName, ".html") Then
                SS1.ActiveSheet.SaveHtml(SaveFileName)
            ElseIf InStr(SaveFileName, ".xls") Then
                SS1.SaveExcel(SaveFileName, FarPoint.Win.Spread.Model.IncludeHeaders.BothCustomOnly)
            ElseIf InStr(SaveFileName, ".xml") Then
                SS1.Save(SaveFileName, False)
            Else
                SaveToFile(SaveFileName)
            End If

            ' The caption is the current file path used by Save and by the exit prompt, so it now
            ' names the file just written, whatever its format.
            sbFileName.Caption = SaveFileName
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ErrorToString(), "Saving File Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the timeline from the properties row and draws every task row. Hourly projects take
    ''' their range from the time strings in columns 4 and 5, converted to Date, and other types use
    ''' the dates in columns 2 and 3.
    ''' </summary>
    Private Sub ShowTheProject()
        Dim StartDate1 As Date
        Dim EndDate1 As Date
        PrjType = Val(SS1.ActiveSheet.GetText(1, 6))
        If PrjType = 1 Then

            StartDate1 = SS1.ActiveSheet.GetText(1, 4)
            EndDate1 = SS1.ActiveSheet.GetText(1, 5)
        Else
            StartDate1 = SS1.ActiveSheet.GetText(1, 2)
            EndDate1 = SS1.ActiveSheet.GetText(1, 3)
        End If
        SetupProject(StartDate1, EndDate1, PrjType)

        ' The row of the last loaded record is cleared, or a blank first row would draw it untitled.
        PFile.SSRow = -1
        ' A task row is drawn only if GetTaskInfo set SSRow to it; a blank row leaves SSRow at -1,
        ' because ShowTask resets it after each draw.
        For R As Int32 = 5 To SS1.ActiveSheet.RowCount - 1 Step 2
            GetTaskInfo(R)
            If Trim(PFile.SSRow) > 4 Then
                ShowTask()
            End If
        Next

    End Sub

    Private Sub rbSaveAsProject_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveAsProject.ItemClick
        SaveFileAS(1)
    End Sub

    ''' <summary>
    ''' FileName is cleared first so a cancelled dialog leaves it empty, which is the test for
    ''' whether to load; filter 2 lists .ppr files.
    ''' </summary>
    Private Sub OpenFile()
        Try
            With OpenDialog
                .FileName = ""
                .Filter = "All Files|*.*|DALTATO Projects|*.ppr"
                .FilterIndex = 2
                .ShowDialog()
            End With
            If OpenDialog.FileName <> "" Then
                Cursor = Cursors.WaitCursor
                LoadFromFile(OpenDialog.FileName)
                DocChanged = False
                sbFileName.Caption = OpenDialog.FileName
                Cursor = Cursors.Default
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description,
                            "Error Opening File",
                              MessageBoxButtons.OK,
                              MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    Private Sub rbOpen_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbOpen.ItemClick

        OpenFile()

    End Sub

    ''' <summary>
    ''' Prints or previews sheet 0 with a new PrintInfo: landscape, centred horizontally, the
    ''' project title as header and page numbering as footer. With PrintPDF the user picks a file,
    ''' and the same print goes to PDF without a preview.
    ''' </summary>
    Private Sub SetPrintInfo(ByVal pntPreview As Boolean,
                             Optional ByVal pntColor As Boolean = True,
                             Optional ByVal PrintPDF As Boolean = False)

        '-----------------------------------------------------------------------------
        'Print code goes in here
        '-----------------------------------------------------------------------------
        Dim P = New FarPoint.Win.Spread.PrintInfo
        Dim Header As String
        Dim PrjTitle As String
        Dim BaseHeader As String

        If PrintPDF = True Then
            Try
                With SaveDialog
                    .Filter = "PDF|*.pdf"
                    .FilterIndex = 0
                    .ShowDialog()
                End With
                If SaveDialog.FileName <> "" Then
                    Me.SS1.Save(SaveDialog.FileName, False)
                    Cursor = Cursors.Default
                    With P
                        .PdfFileName = SaveDialog.FileName
                        .PrintToPdf = True
                    End With
                    Cursor = Cursors.WaitCursor
                End If
            Catch ex As Exception
                Cursor = Cursors.Default
                MessageBox.Show(Err.Description,
                                "Error Opening File",
                                  MessageBoxButtons.OK,
                                  MessageBoxIcon.Error)
                Exit Sub
            End Try

        End If
        Cursor = Cursors.WaitCursor
        ' The header joins Spread print codes for an 18-point Arial font with the project title
        ' from row 1 column 8; /c centres the text and /n ends the line. In the footer, /p is the
        ' page number and /pc the page count.
        BaseHeader = "/fn""Arial""/fz""18""/fb1/fi0/fu1/fk0/fs1/c"
        PrjTitle = SS1.ActiveSheet.GetText(1, 8)
        Header = BaseHeader & "/f1" & PrjTitle & "/n"
        Try
            With P
                .UseSmartPrint = False
                .Centering = FarPoint.Win.Spread.Centering.Horizontal
                .Header = Header
                .JobName = SS1.ActiveSheet.GetText(1, 8)
                .Footer = "This is Page /p/nof /pc Pages"
                .PrintNotes = FarPoint.Win.Spread.PrintNotes.None
                .PrintShapes = False
                .ShowShadows = False
                .Orientation = FarPoint.Win.Spread.PrintOrientation.Landscape
                .ShowColumnHeader = FarPoint.Win.Spread.PrintHeader.Show
                .ShowRowHeader = FarPoint.Win.Spread.PrintHeader.Hide
                .ShowGrid = True
                .ShowPrintDialog = True
                .AbortMessage = "Do you want to cancel the printing?"
                ' PDF output never shows a preview; otherwise pntPreview chooses between
                ' previewing and printing.
                If PrintPDF = True Then
                    .Preview = False
                Else
                    .Preview = pntPreview
                End If
            End With

            ' The new PrintInfo takes the place of whatever print settings the sheet held.
            SS1.Sheets(0).PrintInfo = P
            SS1.PrintSheet(0)
            If PrintPDF = True Then
                MessageBox.Show("The PDF file was saved" & vbCrLf & SaveDialog.FileName,
                                "Save as PDF",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            Cursor = Cursors.Default
            Dim errorMsg As String = "An error occurred while trying to print the current document." + vbCrLf + vbCrLf + Err.Description
            MessageBox.Show(errorMsg,
                            "Printing Error",
                          MessageBoxButtons.OK,
                          MessageBoxIcon.Error)
        End Try
        For t As Int16 = 1 To 20000
        Next
        Cursor = Cursors.Default
    End Sub

    Private Sub rbPrintPreview_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintPreview.ItemClick
        SetPrintInfo(True)
    End Sub

    Private Sub rbPrint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrint.ItemClick
        SetPrintInfo(False)
    End Sub

    ''' <summary>
    ''' Shows or hides columns 2, 3 and 10 (start, finish and assignment) and keeps the ribbon check
    ''' in step. When showing, the start and finish cells of each odd row from 1 get a date picker
    ''' limited to the project's dates from row 1.
    ''' </summary>
    Private Sub ViewDatePickers(ByRef ShowPickers As Boolean)
        Dim dt As New FarPoint.Win.Spread.CellType.DateTimeCellType
        Dim EDate As Date
        Dim StartDate1 As Date
        StartDate1 = SS1.ActiveSheet.GetText(1, 2)
        EDate = SS1.ActiveSheet.GetText(1, 3)
        With dt
            .DateSeparator = "/"
            .DropDownButton = True
            .DateTimeFormat = FarPoint.Win.Spread.CellType.DateTimeFormat.UserDefined
            .MaximumDate = EDate
            .MinimumDate = StartDate1
        End With

        rbViewDatePicker.Checked = ShowPickers

        If ShowPickers = True Then
            SS1.ActiveSheet.ColumnHeader.Cells(1, 2).Text = "Start"
            SS1.ActiveSheet.ColumnHeader.Cells(1, 3).Text = "Finish"
            SS1.ActiveSheet.ColumnHeader.Cells(1, 10).Text = "Assignment"
            With SS1.ActiveSheet
                .SetColumnVisible(2, True)
                .SetColumnVisible(3, True)
                .SetColumnVisible(10, True)
                .SetColumnWidth(2, 80)
                .SetColumnWidth(3, 80)
                .SetColumnWidth(10, 160)
            End With
            ' Odd rows from 1 cover the properties row and every task row, since tasks sit at odd
            ' indexes.
            For R = 1 To SS1.ActiveSheet.RowCount - 1 Step 2
                SS1.ActiveSheet.Cells(R, 2, R, 3).CellType = dt
            Next
        Else
            With SS1.ActiveSheet
                .SetColumnVisible(2, False)
                .SetColumnVisible(3, False)
                .SetColumnVisible(10, False)
            End With
        End If
    End Sub

    Private Sub rbViewDatePicker_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbViewDatePicker.ItemClick
        ' Row 1 column 6 holds the project type, and type 1 is hourly, whose tasks are placed by
        ' time rather than by date.
        If SS1.ActiveSheet.GetText(1, 6) = 1 Then
            MessageBox.Show("This feature is not available for Hourly Projects.", "Show Date Pickers", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' The visibility of column 2 serves as the toggle state.
        If SS1.ActiveSheet.GetColumnVisible(2) Then
            ViewDatePickers(False)
        Else
            ViewDatePickers(True)
        End If

    End Sub

    ''' <summary>
    ''' The report dialog is shown modally and then disposed, so the next report opens a new
    ''' instance.
    ''' </summary>
    Private Sub rbReport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbReport.ItemClick
        Cursor = Cursors.WaitCursor
        PrjReport.ShowDialog()
        PrjReport.Dispose()
        Cursor = Cursors.Default
    End Sub

    Private Sub rbSaveAsExcel_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveAsExcel.ItemClick
        SaveFileAS(3)
    End Sub

    Private Sub rbSaveHTML_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveHTML.ItemClick
        SaveFileAS(4)
    End Sub

    ''' <summary>
    ''' Prints sheet 0 to the chosen PDF file with a new default PrintInfo, which takes the place of
    ''' the sheet's print settings.
    ''' </summary>
    Private Sub rbSaveAsPDF_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveAsPDF.ItemClick
        With SaveDialog
            .Filter = "PDF|*.pdf"
            .FilterIndex = 0
            .ShowDialog()
        End With
        If SaveDialog.FileName = "" Then
            Exit Sub
        End If
        Cursor = Cursors.Default
        Dim PrintInfo As New FarPoint.Win.Spread.PrintInfo()
        PrintInfo.PrintToPdf = True
        PrintInfo.PdfFileName = SaveDialog.FileName
        Try
            SS1.Sheets(0).PrintInfo = PrintInfo
            SS1.PrintSheet(0)
        Catch exc As Exception
            ' For this one exception message, the same print is tried once more; any other error
            ' is only reported.
            If exc.Message = "Font 'C:\Windows\ehome\malgunmc.ttf' cannot be found." Then
                SS1.Sheets(0).PrintInfo = PrintInfo
                SS1.PrintSheet(0)
            Else
                MessageBox.Show(exc.Message, "Save PDF", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The caption holds the current file path; when it names no existing file, as after a new
    ''' project, Save becomes Save As in native format.
    ''' </summary>
    Private Sub rbSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSave.ItemClick
        Dim FName As String = sbFileName.Caption
        If Not IO.File.Exists(FName) Then
            SaveFileAS(1)
            Exit Sub
        End If
        SaveTheFile(FName)
    End Sub

    ''' <summary>
    ''' Confirms the exit, then asks whether to save if the project changed: Cancel aborts, No
    ''' closes without saving, and Yes saves to the current file or through Save As. Closing reaches
    ''' the FormClosed handler, which ends the application.
    ''' </summary>
    Private Sub ExitPlanner()
        ' With On Error Resume Next, a failing statement is skipped and the method carries on
        ' towards closing.
        On Error Resume Next
        Dim Reply As Int32
        Dim FName As String
        Reply = MessageBox.Show("Do you want to exit the Project Planner?",
                                "Exit Project Planner",
                                MessageBoxButtons.YesNoCancel,
                                MessageBoxIcon.Question)
        If Reply <> vbYes Then Exit Sub
        If DocChanged Then
            Reply = MessageBox.Show("The project has changed. Do you want to save the changes?",
                        "Exit Planner",
                        MessageBoxButtons.YesNoCancel,
                        MessageBoxIcon.Question)
            If Reply = vbCancel Then Exit Sub

            If Reply = vbYes Then
                FName = sbFileName.Caption
                If Not IO.File.Exists(FName) Then
                    ' Cancelling this Save As still lets the form close.
                    SaveFileAS(1)
                Else
                    SaveTheFile(FName)
                End If
            End If
        End If
        Me.Close()
    End Sub

    Private Sub rbExit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExit.ItemClick

        ExitPlanner()

    End Sub

    ''' <summary>
    ''' Gives the sheet's print settings a header with the project title when the header is empty,
    ''' sets the page footer, then opens the page setup dialog.
    ''' </summary>
    Private Sub rbPrintSetup_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintSetup.ItemClick
        Dim BaseHeader As String
        Dim Header As String
        Dim PrjTitle As String
        Dim Pinfo As New FarPoint.Win.Spread.PrintInfo()
        BaseHeader = "/fn""Arial""/fz""18""/fb1/fi0/fu1/fk0/fs1/c"
        PrjTitle = SS1.ActiveSheet.GetText(1, 8)
        Header = BaseHeader & "/f1" & PrjTitle & "/n"

        Pinfo = SS1.ActiveSheet.PrintInfo

        If Trim(Pinfo.Header) = "" Then Pinfo.Header = Header
        Pinfo.Footer = "This is Page /p/nof /pc Pages"

        frmPageSetup.ShowDialog()
        frmPageSetup.Dispose()
    End Sub

    ''' <summary>
    ''' Double-clicks in columns 1 to 3, where the date pickers live, are left to the grid;
    ''' elsewhere, the timeline included, they open the task editor for the row.
    ''' </summary>
    Private Sub SS1_CellDoubleClick1(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.CellClickEventArgs) Handles SS1.CellDoubleClick
        Dim C As Int32 = SS1.ActiveSheet.ActiveColumnIndex
        If C < 1 Or C > 3 Then EditSelectedTask()
    End Sub

    ''' <summary>
    ''' After an edit in columns 2 to 17, the row is read back into PFile and its bar redrawn, so a
    ''' changed date moves the bar at once. The active cell first moves to hidden column 19 and
    ''' returns to the edited cell only in that case.
    ''' </summary>
    Private Sub SS1_EditChange1(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.EditorNotifyEventArgs) Handles SS1.EditChange
        Dim R As Int32 = SS1.ActiveSheet.ActiveRowIndex
        Dim C As Int32 = SS1.ActiveSheet.ActiveColumnIndex
        SS1.ActiveSheet.SetActiveCell(R, 19)
        If C > 1 And C < 18 Then
            SS1.ActiveSheet.SetActiveCell(R, C)
            GetTaskInfo(R)
            ShowTask()
        End If
    End Sub

    ''' <summary>
    ''' Moves the active task one place up or down. It inserts a fresh task row and spacer at the
    ''' target, writes the task's PFile copy there, removes the original pair and redraws the moved
    ''' task. Neighbouring tasks simply shift with their cells.
    ''' </summary>
    Private Sub MoveTasks(ByVal MoveUp As Boolean)
        Dim R As Int32 = SS1.ActiveSheet.ActiveRowIndex
        Dim R1 As Int32 = R
        Dim H As Int16 = SS1.ActiveSheet.GetRowHeight(R)
        If H < 15 Then
            Beep()
            Exit Sub
        End If
        GetTaskInfo(R)
        If MoveUp = True Then
            ' The first task row is 5, so a task there cannot move up.
            If R < 7 Then Exit Sub
            ' Example from row 9: two rows go in at 7, pushing the task above to 9 and this one to
            ' 11. The task is written to 7, and rows 11 and 12 are removed.
            R = R - 2
            SS1.ActiveSheet.ActiveRowIndex = R
            SS1.ActiveSheet.AddRows(R, 2)
            SS1.ActiveSheet.SetRowHeight(R, 20)
            SS1.ActiveSheet.SetRowHeight(R + 1, 6)
            For c = 20 To SS1.ActiveSheet.ColumnCount - 1
                SS1.ActiveSheet.Cells(R, c, R + 1, c).BackColor = SS1.ActiveSheet.Cells(4, c).BackColor
            Next

            SS1.ActiveSheet.SetActiveCell(R, 15)
            SaveTask(R)
            R = SS1.ActiveSheet.ActiveRowIndex
            PFile.SSRow = R
            SS1.ActiveSheet.RemoveRows(R1 + 2, 2)
        Else
            ' Example from row 9: the next task sits at 11, so two rows go in at 13 and the task
            ' is written there. Removing rows 9 and 10 shifts it up to 11, which is why SSRow is
            ' set to 11 rather than 13 before drawing.
            R = R + 4
            SS1.ActiveSheet.ActiveRowIndex = R
            SS1.ActiveSheet.AddRows(R, 2)
            SS1.ActiveSheet.SetRowHeight(R, 20)
            SS1.ActiveSheet.SetRowHeight(R + 1, 6)
            For c = 20 To SS1.ActiveSheet.ColumnCount - 1
                SS1.ActiveSheet.Cells(R, c, R + 1, c).BackColor = SS1.ActiveSheet.Cells(4, c).BackColor
            Next
            R = R - 2
            SS1.ActiveSheet.SetActiveCell(R, 15)
            SaveTask(R + 2)
            R = SS1.ActiveSheet.ActiveRowIndex
            PFile.SSRow = R
            SS1.ActiveSheet.RemoveRows(R1, 2)
        End If
        ShowTask()
    End Sub

    Private Sub rbMoveTaskUp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbMoveTaskUp.ItemClick
        MoveTasks(True)
    End Sub

    Private Sub rbMoveTaskDown_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbMoveTaskDown.ItemClick
        MoveTasks(False)
    End Sub

    Private Sub rbZoomIn_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbZoomIn.ItemClick
        ' Wraps around: 240 + 20 gives 260, which is past 240, so the zoom restarts at 20.
        ZoomFac = ZoomFac + 20
        If ZoomFac > 240 Then ZoomFac = 20
        SS1.ZoomFactor = ZoomFac / 100
    End Sub

    Private Sub rbZoomOut_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbZoomOut.ItemClick
        ' Wraps the other way: 20 - 20 gives 0, which is below 20, so the zoom restarts at 240.
        ZoomFac = ZoomFac - 20
        If ZoomFac < 20 Then ZoomFac = 240
        SS1.ZoomFactor = ZoomFac / 100
    End Sub

    ''' <summary>
    ''' The zoom group's caption button restores 100 percent.
    ''' </summary>
    Private Sub rgZoom_CaptionButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Ribbon.RibbonPageGroupEventArgs) Handles rgZoom.CaptionButtonClick
        ZoomFac = 100
        SS1.ZoomFactor = ZoomFac / 100
    End Sub

    Private Sub rbHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbHelp.ItemClick
        ' Opens the manual in the HelpFiles folder under the application path.
        LaunchApp(IO.Path.Combine(AppPath(), "HelpFiles", "Project Planner.pdf"))
    End Sub

    Private Sub rbBrowseHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBrowseHelp.ItemClick
        ' The browse dialog starts in HelpFiles with PDF files listed, and the file chosen on OK
        ' goes to LaunchApp.
        With OpenDialog
            .CheckPathExists = True
            .InitialDirectory = IO.Path.Combine(AppPath(), "HelpFiles")
            .FileName = "*.pdf"
            .Filter = "All Files (*.*)|*.*|PDF (*.pdf)|*.pdf"
            .FilterIndex = 2
        End With
        If OpenDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            LaunchApp(OpenDialog.FileName)
        End If
    End Sub
End Class
