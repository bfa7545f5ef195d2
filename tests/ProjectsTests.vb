Imports System.IO
Imports System.Reflection
Imports NUnit.Framework

Namespace Tests

    ''' <summary>
    ''' The Project Planner (009): its main form as ProjectPlanner.exe shows it (the default instance the
    ''' other forms read), worked through its ribbon items, with a timer answering its dialogs.
    ''' </summary>
    <TestFixture, Apartment(Threading.ApartmentState.STA)>
    Public Class ProjectsPlanner

        ''' <summary>
        ''' Fresh temporary folder for each test. It becomes the current directory, so files the
        ''' planner writes by relative path land there, and teardown deletes it.
        ''' </summary>
        Private WorkDir As String
        ''' <summary>
        ''' The working directory from before the test, put back in teardown.
        ''' </summary>
        Private OldDir As String
        ''' <summary>
        ''' The planner's default-instance main form. Every helper reaches controls and methods
        ''' through it, and Drive skips it when scanning open windows.
        ''' </summary>
        Private Designer As Form
        ''' <summary>
        ''' Covers private, protected and shared members as well as public ones, because the tests
        ''' read private fields, properties and methods by reflection.
        ''' </summary>
        Private Shared ReadOnly Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic
        ''' <summary>
        ''' The planner assembly, used to find its module and My types by full name, since those are
        ''' not reachable directly.
        ''' </summary>
        Private Shared ReadOnly Asm As Assembly = GetType(ProjectPlanner.ProjectDesigner).Assembly

        <SetUp>
        Public Sub OpenPlanner()
            ' Saved before switching so teardown can restore it.
            OldDir = Environment.CurrentDirectory
            ' The "N" format gives 32 hex digits with no hyphens, so each test gets a folder name
            ' of its own.
            WorkDir = Path.Combine(Path.GetTempPath(), "projects-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(WorkDir)
            ' From here on, relative paths resolve inside the temporary folder.
            Environment.CurrentDirectory = WorkDir
            ' Settings as already read (the planner uses no database).
            Asm.GetType("ProjectPlanner.mProjectPlanner").GetField("connMain", Flags).SetValue(Nothing, "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=MCMain.mdb")
            ' Reading the ProjectDesigner property of My.Forms creates the default instance when
            ' none exists. Designer is therefore the same object other planner forms reach through
            ' that property, not a second copy.
            Designer = CType(MyForms().GetType().GetProperty("ProjectDesigner", Flags).GetValue(MyForms()), Form)
            ' Shown so the form is visible and in Application.OpenForms, as it would be when the
            ' program runs.
            Designer.Show()
        End Sub

        <TearDown>
        Public Sub LeavePlanner()
            ' Closing the planner ends the process (FormClosed), so the form is only hidden and dropped.
            Designer.Hide()
            ' Clearing the backing field of the default instance makes the next SetUp's property
            ' read build a new form instead of returning this hidden one with the old test's
            ' state.
            MyForms().GetType().GetField("m_ProjectDesigner", Flags).SetValue(MyForms(), Nothing)
            ' Restored before deleting, so the folder is no longer the working directory when it
            ' is removed.
            Environment.CurrentDirectory = OldDir
            ' A delete failure, such as a file still held open, is swallowed so cleanup cannot
            ' fail the test.
            Try
                Directory.Delete(WorkDir, True)
            Catch
            End Try
        End Sub

        ''' <summary>
        ''' Fetches the shared My.Forms object through reflection on each call rather than caching
        ''' it.
        ''' </summary>
        Private Shared Function MyForms() As Object
            Return Asm.GetType("ProjectPlanner.My.MyProject").GetProperty("Forms", Flags).GetValue(Nothing)
        End Function

        ''' <summary>
        ''' Reads the private field named by the given name with an underscore in front, which is
        ''' where these forms hold their designer controls. A wrong name makes GetField return
        ''' Nothing, so the call fails with NullReferenceException.
        ''' </summary>
        Private Shared Function Part(o As Object, name As String) As Object
            Return o.GetType().GetField("_" & name, Flags).GetValue(o)
        End Function

        ''' <summary>
        ''' Re-read on every call, so it follows whichever sheet the spread has active at that
        ''' moment.
        ''' </summary>
        Private Function Sheet() As FarPoint.Win.Spread.SheetView
            Return CType(Part(Designer, "SS1"), FarPoint.Win.Spread.FpSpread).ActiveSheet
        End Function

        ''' <summary>
        ''' Bar items have a public PerformClick. Anything else is treated as a Control, and its
        ''' protected OnClick is invoked by reflection, which raises Click even on controls without
        ''' a public click method.
        ''' </summary>
        Private Shared Sub Click(o As Object, name As String)
            Dim p As Object = Part(o, name)
            If TypeOf p Is DevExpress.XtraBars.BarItem Then CType(p, DevExpress.XtraBars.BarItem).PerformClick() Else CType(p, Control).GetType().GetMethod("OnClick", Flags).Invoke(p, {EventArgs.Empty})
        End Sub

        ''' <summary>
        ''' Calls a designer method by name, private ones included, passing the arguments in order.
        ''' An exception inside it arrives wrapped in TargetInvocationException.
        ''' </summary>
        Private Function Run(name As String, ParamArray args() As Object) As Object
            Return Designer.GetType().GetMethod(name, Flags).Invoke(Designer, args)
        End Function

        ''' <summary>Runs the ribbon item while the timer answers each window in turn (by type name); returns what went wrong.</summary>
        Private Function Drive(item As String, ParamArray steps() As KeyValuePair(Of String, Action(Of Form))) As String
            ' Everything that went wrong, as text. An empty result is what every test asserts.
            Dim troubles As New List(Of String)
            ' Index of the step being waited for. Steps are matched strictly in order and each is
            ' used once.
            Dim nextStep As Integer = 0
            ' True from the moment an action is queued until it starts. This stops later ticks
            ' from matching the same window again before the action has run.
            Dim busy As Boolean = False
            ' Ticks since the last matched step. It drives the roughly nine-second give-up below.
            Dim waited As Integer = 0
            ' A forms timer ticks on the UI thread, and it keeps ticking while Click sits inside a
            ' modal dialog's message loop. That is what lets it answer dialogs that Click is
            ' blocked on.
            Using t As New Timer With {.Interval = 150}
                AddHandler t.Tick, Sub()
                                       If busy Then Return
                                       waited += 1
                                       ' Copied to a list because cancelling or closing a form
                                       ' changes Application.OpenForms during the loop.
                                       For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                           ' The main form and hidden windows never count as steps
                                           ' or as unexpected dialogs.
                                           If f Is Designer OrElse Not f.Visible Then Continue For
                                           ' Windows are matched by type name only, so the step
                                           ' key must be the window class name, not its caption.
                                           If nextStep < steps.Length AndAlso f.GetType().Name = steps(nextStep).Key Then
                                               Dim act As Action(Of Form) = steps(nextStep).Value
                                               nextStep += 1 : waited = 0 : busy = True
                                               ' Queued with BeginInvoke so the tick handler
                                               ' returns before the action runs. An action that
                                               ' opens another dialog then runs its modal loop
                                               ' outside the tick, and the timer can answer that
                                               ' dialog too.
                                               f.BeginInvoke(New MethodInvoker(Sub()
                                                                                   ' Cleared first so the timer can serve a further
                                                                                   ' dialog that the action opens.
                                                                                   busy = False
                                                                                   Try
                                                                                       act(f)
                                                                                   Catch ex As Exception
                                                                                       ' A failing action is recorded, and the dialog is
                                                                                       ' cancelled so its modal loop ends and Click can
                                                                                       ' return.
                                                                                       troubles.Add(ex.ToString())
                                                                                       f.DialogResult = DialogResult.Cancel
                                                                                   End Try
                                                                               End Sub))
                                               ' At most one step is served per tick.
                                               Return
                                           ElseIf f.Modal Then
                                               ' A modal window that is not the next step gets its
                                               ' child controls' texts recorded and is cancelled,
                                               ' so the run is not stuck. Unmatched non-modal
                                               ' windows are left open.
                                               troubles.Add("unexpected " & f.GetType().Name & ": " & String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text)))
                                               f.DialogResult = DialogResult.Cancel
                                           End If
                                       Next
                                       ' 61 ticks of 150 ms, about 9.2 seconds without a match,
                                       ' gives up on the pending step and skips all remaining
                                       ' ones. With no steps at all and Click still blocked that
                                       ' long, an entry with an empty name is added.
                                       If waited > 60 Then troubles.Add("never showed: " & If(nextStep < steps.Length, steps(nextStep).Key, "")) : waited = 0 : nextStep = steps.Length
                                   End Sub
                ' Started before Click because Click does not return until every dialog it opens
                ' has closed.
                t.Start()
                Click(Designer, item)
                t.Stop()
            End Using
            ' A step still pending when Click returned means its window never appeared.
            If nextStep < steps.Length Then troubles.Add("not reached: " & steps(nextStep).Key)
            ' Joined with line feeds, so an assertion failure shows one problem per line.
            Return String.Join(vbLf, troubles)
        End Function

        ''' <summary>
        ''' Bracketed because Step is a keyword in Visual Basic.
        ''' </summary>
        Private Shared Function [Step](name As String, act As Action(Of Form)) As KeyValuePair(Of String, Action(Of Form))
            Return New KeyValuePair(Of String, Action(Of Form))(name, act)
        End Function

        ''' <summary>
        ''' Answers the next message box window by clicking the button whose text, without its
        ''' mnemonic ampersand, equals the given word. When a list is passed, the box's texts are
        ''' added to it first, so a test can check what the box said.
        ''' </summary>
        Private Shared Function Answer(button As String, Optional seen As List(Of String) = Nothing) As KeyValuePair(Of String, Action(Of Form))
            Return [Step]("MessageBoxForm", Sub(f)
                                                If seen IsNot Nothing Then seen.Add(String.Join(" ", AllText(f)))
                                                For Each b As Button In AllControls(f).OfType(Of Button)()
                                                    ' "&Yes" becomes "Yes", so callers pass plain words.
                                                    If b.Text.Replace("&", "") = button Then b.PerformClick() : Return
                                                Next
                                                ' Caught by Drive, which records the message with
                                                ' the box's texts and cancels the box.
                                                Throw New Exception("no button " & button & " in: " & String.Join(" ", AllText(f)))
                                            End Sub)
        End Function

        ''' <summary>
        ''' The caption plus the value of every string field on the form, read by reflection, so
        ''' text held outside any control is still found.
        ''' </summary>
        Private Shared Function AllText(f As Form) As IEnumerable(Of String)
            Dim texts As New List(Of String) From {f.Text}
            ' Mono's message box draws its message itself and keeps it in a field.
            For Each fi As FieldInfo In f.GetType().GetFields(Flags).Where(Function(x) x.FieldType Is GetType(String))
                ' Fields holding Nothing add Nothing entries, which String.Join writes as empty
                ' text.
                texts.Add(CStr(fi.GetValue(f)))
            Next
            Return texts
        End Function

        ''' <summary>Fills the task editor as a user would and accepts.</summary>
        Private Shared Function EditTask(title As String, Optional startDate As Date = Nothing, Optional endDate As Date = Nothing,
                                         Optional startTime As String = Nothing, Optional endTime As String = Nothing) As KeyValuePair(Of String, Action(Of Form))
            ' An omitted Date is Date's default, 1/1/0001, so the comparisons with Nothing below
            ' leave a picker's own value in place when no date is given.
            Return [Step]("TaskEdit", Sub(f)
                                         CType(Part(f, "txtTitle"), TextBox).Text = title
                                         If startDate <> Nothing Then CType(Part(f, "dateStart"), DateTimePicker).Value = startDate
                                         If endDate <> Nothing Then CType(Part(f, "dateEnd"), DateTimePicker).Value = endDate
                                         ' The time has to equal a list item's text exactly,
                                         ' leading space included, for example " 7:00 AM".
                                         If startTime IsNot Nothing Then CType(Part(f, "cboStartTimes"), ComboBox).SelectedItem = startTime
                                         If endTime IsNot Nothing Then CType(Part(f, "cboEndTimes"), ComboBox).SelectedItem = endTime
                                         ' Percent is always set to 40, the value the tests later
                                         ' read beside the bar and in the report.
                                         CType(Part(f, "spinPercent"), NumericUpDown).Value = 40
                                         CType(Part(f, "btnAccept"), Button).PerformClick()
                                     End Sub)
        End Function

        ''' <summary>
        ''' The type is an index into cboProjectType. The tests use 0 for an hourly project and 1
        ''' for a project by days.
        ''' </summary>
        Private Shared Function NewProject(title As String, type As Integer, Optional sDate As Date = Nothing, Optional eDate As Date = Nothing,
                                           Optional sTime As String = Nothing, Optional eTime As String = Nothing) As KeyValuePair(Of String, Action(Of Form))
            Return [Step]("ProjectProperties", Sub(f)
                                                  CType(Part(f, "txTitle"), DevExpress.XtraEditors.TextEdit).Text = title
                                                  CType(Part(f, "cboProjectType"), DevExpress.XtraEditors.ComboBoxEdit).SelectedIndex = type
                                                  If sDate <> Nothing Then CType(Part(f, "dateStart"), DevExpress.XtraEditors.DateEdit).EditValue = sDate
                                                  If eDate <> Nothing Then CType(Part(f, "dateEnd"), DevExpress.XtraEditors.DateEdit).EditValue = eDate
                                                  If sTime IsNot Nothing Then CType(Part(f, "cboStartTimes"), DevExpress.XtraEditors.ComboBoxEdit).SelectedItem = sTime
                                                  If eTime IsNot Nothing Then CType(Part(f, "cboEndTimes"), DevExpress.XtraEditors.ComboBoxEdit).SelectedItem = eTime
                                                  ' Goes through Click, which handles both bar items
                                                  ' and controls.
                                                  Click(f, "btnAccept")
                                              End Sub)
        End Function

        ''' <summary>The timeline column whose key (row 0) is the text, or -1.</summary>
        Private Function KeyColumn(key As String) As Integer
            ' Timeline columns start at 20. For a day project from 3/1 to 3/10, row 0 holds the
            ' ten dates in columns 20 to 29 and ColumnCount is 30. The first matching column is
            ' returned.
            For c As Integer = 20 To Sheet.ColumnCount - 1
                If Sheet.GetText(0, c) = key Then Return c
            Next
            Return -1
        End Function

        ''' <summary>
        ''' A task's bar is drawn as image cells, so the first image cell from column 20 onward
        ''' marks where the bar starts. A row without a bar gives -1.
        ''' </summary>
        Private Function BarStart(row As Integer) As Integer
            For c As Integer = 20 To Sheet.ColumnCount - 1
                ' Sheet is read afresh on each pass through the loop.
                If TypeOf Sheet.Cells(row, c).CellType Is FarPoint.Win.Spread.CellType.ImageCellType Then Return c
            Next
            Return -1
        End Function

        ''' <summary>
        ''' The current culture's short date, the same text the sheet writes in its date header.
        ''' </summary>
        Private Shared Function Day(d As Date) As String
            Return FormatDateTime(d, DateFormat.ShortDate)
        End Function

        <Test>
        Public Sub StartReachesTheLaunchCheck()
            ' Cleared first, so the 20 ones checked at the end can only come from the startup
            ' handler.
            Dim rights As FieldInfo = Asm.GetType("ProjectPlanner.modProjectsPlanner").GetField("UserModRights", Flags)
            rights.SetValue(Nothing, Nothing)
            ' The True argument allows a non-public constructor.
            Dim app As Object = Activator.CreateInstance(Asm.GetType("ProjectPlanner.My.MyApplication"), True)
            ' The startup handler is called directly with no sender and no arguments, without
            ' starting the application.
            app.GetType().GetMethod("MyApplication_Startup", Flags).Invoke(app, {Nothing, Nothing})
            ' StrDup(20, "1") is "11111111111111111111".
            Assert.AreEqual(StrDup(20, "1"), rights.GetValue(Nothing))
        End Sub

        <Test>
        Public Sub NewProjectBuildsItsTimeline()
            ' A project by days from 3/1 to 3/10 has 10 days: columns 20 to 29, 30 columns in all,
            ' first date at column 20 and last at 29.
            Assert.AreEqual("", Drive("rbNewProject", NewProject("Boiler overhaul", 1, #3/1/2027#, #3/10/2027#)))
            ' Cell (1, 8) holds the project title.
            Assert.AreEqual("Boiler overhaul", Sheet.GetText(1, 8))
            Assert.AreEqual(30, Sheet.ColumnCount)
            Assert.AreEqual(Day(#3/1/2027#), Sheet.GetText(0, 20))
            Assert.AreEqual(Day(#3/10/2027#), Sheet.GetText(0, 29))
        End Sub

        <Test>
        Public Sub PropertiesShowDefaultTimesAndKeepTheFileName()
            Dim file As String = Path.Combine(WorkDir, "plan.ppr")
            ' Saving first gives the project a file name, which must still show in the status bar
            ' after the properties are accepted.
            Run("SaveTheFile", file)
            Dim startTime As Object = Nothing
            ' Ninety days ahead lengthens the timeline, so the last header column should show that
            ' date.
            Dim later As Date = DateAdd(DateInterval.Day, 90, Today)
            Assert.AreEqual("", Drive("rbProperties", [Step]("ProjectProperties", Sub(f)
                                                                                    ' Captured before anything changes, to see the
                                                                                    ' default start time the dialog offers.
                                                                                    startTime = CType(Part(f, "cboStartTimes"), DevExpress.XtraEditors.ComboBoxEdit).SelectedItem
                                                                                    CType(Part(f, "dateEnd"), DevExpress.XtraEditors.DateEdit).EditValue = later
                                                                                    Click(f, "btnAccept")
                                                                                End Sub)))
            ' The default item text keeps its leading space.
            Assert.AreEqual(" 6:00 AM", startTime)
            Assert.AreEqual(Day(later), Sheet.GetText(0, Sheet.ColumnCount - 1))
            Assert.AreEqual(file, CType(Part(Designer, "sbFileName"), DevExpress.XtraBars.BarStaticItem).Caption)
        End Sub

        <Test>
        Public Sub EditTaskDrawsItsBar()
            ' Row 5 is the first task row. The insert test shows the next task sits two rows
            ' lower, at 7.
            Sheet.SetActiveCell(5, 0)
            Dim s As Date = DateAdd(DateInterval.Day, 3, Today), e As Date = DateAdd(DateInterval.Day, 8, Today)
            Assert.AreEqual("", Drive("rbEditTask", EditTask("Drain tank", s, e)))
            Assert.AreEqual("Drain tank", Sheet.GetText(5, 0))
            ' The bar must start at the column headed by the task's start date.
            Assert.AreEqual(KeyColumn(Day(s)), BarStart(5))
            ' The cell right after the bar's first column shows the percent, 40 from EditTask.
            Assert.AreEqual("40", Sheet.Cells(5, BarStart(5) + 1).Text)
        End Sub

        <Test>
        Public Sub ShortenedBarLeavesTheLastColumnClear()
            Sheet.SetActiveCell(5, 0)
            ' Taken before the edits, while the timeline has its starting width.
            Dim last As Integer = Sheet.ColumnCount - 1
            Assert.AreEqual("", Drive("rbEditTask", EditTask("Paint", Today, DateAdd(DateInterval.Day, 60, Today))))
            ' A 60-day task reaches the last column.
            Assert.IsInstanceOf(Of FarPoint.Win.Spread.CellType.ImageCellType)(Sheet.Cells(5, last).CellType)
            Assert.AreEqual("", Drive("rbEditTask", EditTask("Paint", Today, DateAdd(DateInterval.Day, 5, Today))))
            ' Shortened to 5 days, the bar's old image cell in the last column must be cleared,
            ' not left behind.
            Assert.IsNull(Sheet.Cells(5, last).CellType)
        End Sub

        <Test>
        Public Sub InsertMoveAndDeleteTasks()
            Sheet.SetActiveCell(5, 0)
            Assert.AreEqual("", Drive("rbEditTask", EditTask("First", Today, DateAdd(DateInterval.Day, 2, Today))))
            ' Insert puts the new task at the active row 5 and pushes the first task down to row
            ' 7.
            Assert.AreEqual("", Drive("rbInsertTask", EditTask("Second", Today, DateAdd(DateInterval.Day, 4, Today))))
            Assert.AreEqual("Second|First", Sheet.GetText(5, 0) & "|" & Sheet.GetText(7, 0))
            Sheet.SetActiveCell(7, 0)
            ' No steps, so the timer only watches for unexpected dialogs while the move runs.
            Assert.AreEqual("", Drive("rbMoveTaskUp"))
            Assert.AreEqual("First|Second", Sheet.GetText(5, 0) & "|" & Sheet.GetText(7, 0))
            Dim file As String = Path.Combine(WorkDir, "plan.ppr")
            Run("SaveTheFile", file)
            Sheet.SetActiveCell(5, 0)
            ' Deleting asks for confirmation, answered Yes.
            Assert.AreEqual("", Drive("rbDeleteTask", Answer("Yes")))
            Assert.AreEqual("Second", Sheet.GetText(5, 0))
            ' Saved over the file that held both tasks, the project reopens with the one left.
            Run("SaveTheFile", file)
            Run("LoadFromFile", file)
            ' After reloading, row 7 is empty, so the deleted task was not kept in the overwritten
            ' file.
            Assert.AreEqual("Second|", Sheet.GetText(5, 0) & "|" & Sheet.GetText(7, 0))
        End Sub

        <Test>
        Public Sub HourlyProjectSavedAndOpenedInADayProject()
            ' Type 0 is hourly, with a working day from 6 AM to 5 PM.
            Assert.AreEqual("", Drive("rbNewProject", NewProject("Shutdown", 0, sTime:=" 6:00 AM", eTime:=" 5:00 PM")))
            Sheet.SetActiveCell(5, 0)
            Assert.AreEqual("", Drive("rbEditTask", EditTask("Lock out", startTime:=" 7:00 AM", endTime:=" 9:00 AM")))
            ' Hourly timelines are keyed by "HH:mm" text, so a 7:00 AM start falls under "07:00".
            Assert.AreEqual(KeyColumn("07:00"), BarStart(5))
            Dim file As String = Path.Combine(WorkDir, "shutdown.ppr")
            Run("SaveTheFile", file)
            ' A day project is active again before the hourly file is opened.
            Assert.AreEqual("", Drive("rbNewProject", NewProject("Other", 1, Today, DateAdd(DateInterval.Day, 10, Today))))
            Run("LoadFromFile", file)
            ' Trimmed because the title cell may carry padding after loading.
            Assert.AreEqual("Shutdown", Trim(Sheet.GetText(1, 8)))
            Assert.AreEqual("Lock out", Sheet.GetText(5, 0))
            ' The 07:00 key must lie beyond the first timeline column.
            Assert.IsTrue(KeyColumn("07:00") > 20)
            Assert.AreEqual(KeyColumn("07:00"), BarStart(5))
        End Sub

        <Test>
        Public Sub ExportsXmlExcelHtmlAndPdf()
            Sheet.SetActiveCell(5, 0)
            Assert.AreEqual("", Drive("rbEditTask", EditTask("Drain tank", Today, DateAdd(DateInterval.Day, 3, Today))))
            ' The extension selects the format SaveTheFile writes.
            For Each ext As String In {"xml", "xls", "html"}
                Run("SaveTheFile", Path.Combine(WorkDir, "plan." & ext))
            Next
            StringAssert.Contains("Drain tank", File.ReadAllText(Path.Combine(WorkDir, "plan.xml")))
            StringAssert.Contains("Drain tank", File.ReadAllText(Path.Combine(WorkDir, "plan.html")))
            ' ClosedXML opens only Office Open XML workbooks, so this succeeds only if the .xls
            ' file holds that format.
            Using wb As New ClosedXML.Excel.XLWorkbook(New FileStream(Path.Combine(WorkDir, "plan.xls"), FileMode.Open))
                Assert.IsTrue(wb.Worksheet(1).CellsUsed().Any(Function(c) c.GetString() = "Drain tank"))
            End Using
            Dim pdf As String = Path.Combine(WorkDir, "plan.pdf")
            ' The PDF path is set on the form's save dialog in advance. Drive's result is not
            ' asserted here.
            CType(Part(Designer, "SaveDialog"), SaveFileDialog).FileName = pdf
            Drive("rbSaveAsPDF")
            ' "%PDF" is the header every PDF file begins with.
            StringAssert.StartsWith("%PDF", File.ReadAllText(pdf))
            StringAssert.Contains("Drain tank", File.ReadAllText(pdf))
        End Sub

        <Test>
        Public Sub PageSetupAndPreview()
            Assert.AreEqual("", Drive("rbPrintSetup", [Step]("frmPageSetup", Sub(f)
                                                                                 CType(Part(f, "ckVertical"), DevExpress.XtraEditors.CheckEdit).Checked = False
                                                                                 CType(Part(f, "ckHorizontal"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                                                                 Click(f, "btnAccept")
                                                                             End Sub)))
            ' Horizontal only, matching the two check boxes just set.
            Assert.AreEqual(FarPoint.Win.Spread.Centering.Horizontal, Sheet.PrintInfo.Centering)
            Assert.AreEqual("", Drive("rbPrintSetup", [Step]("frmPageSetup", Sub(f)
                                                                                 CType(Part(f, "ckUseScaling"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                                                                 Click(f, "btnAccept")
                                                                             End Sub)))
            ' Reopened and accepted unchanged, which must not reset the scaling set before.
            Assert.AreEqual("", Drive("rbPrintSetup", [Step]("frmPageSetup", Sub(f) Click(f, "btnAccept"))))
            Assert.IsTrue(Sheet.PrintInfo.UseSmartPrint, "the setup opened again and accepted keeps the scaling")
            Dim pages As Integer = 0
            Assert.AreEqual("", Drive("rbPrintPreview", [Step]("PrintPreviewWindow", Sub(f)
                                                                                         ' PageCount is read by reflection because the test
                                                                                         ' holds the window only as a Form.
                                                                                         pages = CInt(f.GetType().GetProperty("PageCount").GetValue(f))
                                                                                         f.Close()
                                                                                     End Sub)))
            ' More than zero pages means the preview produced pages for the sheet.
            Assert.IsTrue(pages > 0)
        End Sub

        <Test>
        Public Sub ReportListsTheTasks()
            Sheet.SetActiveCell(5, 0)
            Assert.AreEqual("", Drive("rbEditTask", EditTask("Drain tank", Today, DateAdd(DateInterval.Day, 3, Today))))
            Dim shown As String = ""
            Assert.AreEqual("", Drive("rbReport", [Step]("PrjReport", Sub(f)
                                                                          Dim rep = CType(Part(f, "fp1"), FarPoint.Win.Spread.FpSpread).ActiveSheet
                                                                          ' Row 1 holds the setup line, row 8 the first task's
                                                                          ' title, and cell (11, 3) its percent.
                                                                          shown = rep.GetText(1, 0) & "|" & rep.GetText(8, 0) & "|" & rep.GetText(11, 3)
                                                                          Click(f, "rbClose")
                                                                      End Sub)))
            ' The project has no title of its own here, so the setup line reads "New Project".
            Assert.AreEqual("Setup: New Project|Drain tank|40", shown)
        End Sub

        <Test>
        Public Sub ReopenedProjectKeepsBlankFieldsBlank()
            Sheet.SetActiveCell(5, 0)
            ' The usual EditTask step is built first, then run inside a wrapper after the assignee
            ' and note boxes are emptied.
            Dim task = EditTask("Drain tank", Today, DateAdd(DateInterval.Day, 3, Today))
            Assert.AreEqual("", Drive("rbEditTask", [Step]("TaskEdit", Sub(f)
                                                                           For Each box As String In {"txtAssign1", "txtAssign2", "txtAssign3", "txtNotes1", "txtNotes2"}
                                                                               CType(Part(f, box), TextBox).Text = ""
                                                                           Next
                                                                           task.Value.Invoke(f)
                                                                       End Sub)))
            Dim file As String = Path.Combine(WorkDir, "plan.ppr")
            Run("SaveTheFile", file)
            Run("LoadFromFile", file)
            Dim shown As String = Nothing
            Assert.AreEqual("", Drive("rbReport", [Step]("PrjReport", Sub(f)
                                                                          Dim rep = CType(Part(f, "fp1"), FarPoint.Win.Spread.FpSpread).ActiveSheet
                                                                          ' The cells the report fills from the task's fields,
                                                                          ' with the title at (8, 0). All except the title
                                                                          ' must be empty.
                                                                          shown = String.Join("|", {rep.GetText(3, 1), rep.GetText(8, 0), rep.GetText(10, 1), rep.GetText(10, 3), rep.GetText(11, 1), rep.GetText(12, 1), rep.GetText(13, 1)})
                                                                          Click(f, "rbClose")
                                                                      End Sub)))
            ' Blank fields must stay blank after a save and reload rather than coming back with
            ' other text.
            Assert.AreEqual("|Drain tank|||||", shown)
            ' Moved down, the task leaves the first task row blank and keeps its title when reopened.
            Sheet.SetActiveCell(5, 0)
            ' No steps; only unexpected dialogs are watched for.
            Assert.AreEqual("", Drive("rbMoveTaskDown"))
            Run("SaveTheFile", file)
            Run("LoadFromFile", file)
            Assert.AreEqual("Drain tank", Sheet.GetText(7, 0))
        End Sub

        <Test>
        Public Sub HelpOpensTheGuideBesideTheProgram()
            Dim seen As New List(Of String)
            Assert.AreEqual("", Drive("rbHelp", Answer("OK", seen)))
            ' The guide is expected in a HelpFiles folder beside the planner assembly.
            Dim guide As String = Path.Combine(Path.GetDirectoryName(Asm.Location), "HelpFiles", "Project Planner.pdf")
            ' The message box shown by Help must name that path.
            StringAssert.Contains(guide, String.Join(" ", seen))
        End Sub

        <Test>
        Public Sub ExitAsksToSaveTheChangedProject()
            Dim file As String = Path.Combine(WorkDir, "plan.ppr")
            Run("SaveTheFile", file)
            Sheet.SetActiveCell(5, 0)
            Assert.AreEqual("", Drive("rbEditTask", EditTask("Drain tank", Today, DateAdd(DateInterval.Day, 3, Today))))
            Dim closing As Boolean = False
            ' Cancelled because closing this form ends the process. The flag records that closing
            ' was asked for.
            AddHandler Designer.FormClosing, Sub(s, e)
                                                 closing = True
                                                 e.Cancel = True
                                             End Sub
            Dim seen As New List(Of String)
            ' The first message box is answered Yes. The second is answered Yes too, and its text
            ' is recorded.
            Assert.AreEqual("", Drive("rbExit", Answer("Yes"), Answer("Yes", seen)))
            StringAssert.Contains("save the changes", String.Join(" ", seen))
            Assert.IsTrue(closing)
            ' IO.File is written out because Visual Basic ignores case, so File alone would name
            ' the local variable file.
            StringAssert.Contains("Drain tank", IO.File.ReadAllText(file))
        End Sub
    End Class
End Namespace
