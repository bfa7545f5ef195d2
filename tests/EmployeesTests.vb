Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports NUnit.Framework

Namespace Tests

    ''' <summary>
    ''' The Human Resources module (002 Employees): its main screen on a fresh MCMain database in a
    ''' temp working folder, worked through its own ribbon items, buttons and navigators. Dialogs are
    ''' answered by a timer as a user would.
    ''' </summary>
    <TestFixture, Apartment(Threading.ApartmentState.STA)>
    Public Class EmployeesModule

        Private WorkDir As String
        Private OldDir As String
        Private Conn As String
        ''' <summary>
        ''' The program's assembly, used to reach its internal settings class by reflection and, in
        ''' the help test, to find the folder the program sits in.
        ''' </summary>
        Private Shared ReadOnly Prog As Assembly = GetType(Employees.frmMainHR).Assembly

        <SetUp>
        Public Sub MakeDatabase()
            ' The current directory is process-wide, so it is saved here and restored in TearDown.
            OldDir = Environment.CurrentDirectory
            ' The "N" GUID format gives each test its own folder name, so runs never share a
            ' database.
            WorkDir = Path.Combine(Path.GetTempPath(), "hr-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(WorkDir)
            Environment.CurrentDirectory = WorkDir
            Conn = JetTestDb.ProgramDbs(WorkDir)("MCMain")
            ' The program's own settings and the lookups library take the main database as GetMCSet leaves it.
            zalsaRex.modLookups.connMain = Conn
            ' The generated settings class is not public, so its Default instance is read by
            ' reflection; Item(String) is the indexer by setting name.
            Dim settings As Object = Prog.GetType("Employees.My.MySettings").GetProperty("Default").GetValue(Nothing)
            ' Setting the connection string through the indexer changes it only in memory for this
            ' process; nothing is saved to the program's settings.
            settings.GetType().GetProperty("Item", {GetType(String)}).SetValue(settings, Conn, {"MCMainConnectionString"})
            ' Inserted in this order, these two rows are the ones the tests refer to as EmployID 1
            ' (active, Inactive 0) and EmployID 2 (inactive, Inactive 1).
            Exec("INSERT INTO Employees (Name, City, Inactive) VALUES (?, ?, ?)", "Ann Archer", "Leeds", 0)
            Exec("INSERT INTO Employees (Name, City, Inactive) VALUES (?, ?, ?)", "Bob Baker", "York", 1)
        End Sub

        <TearDown>
        Public Sub LeaveWorkFolder()
            ' Disposed from a copy made by ToList, because disposing a form removes it from
            ' OpenForms during the loop.
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                f.Dispose()
            Next
            Environment.CurrentDirectory = OldDir
            Try
                ' Delete throws if a file in the folder is still in use; the empty Catch keeps
                ' cleanup from failing the test.
                Directory.Delete(WorkDir, True)
            Catch
            End Try
        End Sub

        Private Sub Exec(ByVal sql As String, ByVal ParamArray values() As Object)
            ' The values fill the ? markers by position, so they must be given in the order the
            ' markers appear.
            JetTestDb.Exec(Conn, sql, values)
        End Sub

        Private Function Query(ByVal sql As String) As DataTable
            Return JetTestDb.Query(Conn, sql)
        End Function

        ''' <summary>The main screen, shown and loaded as the program starts it.</summary>
        Private Shared Function OpenMain() As Employees.frmMainHR
            Dim frm As New Employees.frmMainHR()
            ' Shown non-modally so the test keeps control, then DoEvents lets Load and the first
            ' bindings run before any source is read.
            frm.Show()
            Application.DoEvents()
            Return frm
        End Function

        ''' <summary>The type name of the window InputBox shows under Mono.</summary>
        Private Const InputBox As String = "Form"

        ''' <summary>
        ''' Answers windows in turn: each step waits for a visible window whose type name is its key
        ''' and acts on it. Any other modal window is noted and closed; a step missing for nine
        ''' seconds is noted and the run ends.
        ''' </summary>
        Private Class Driver
            Implements IDisposable
            ''' <summary>
            ''' 150 ms per tick with the 60-tick limit gives nine seconds of waiting: 60 × 150 =
            ''' 9000 ms.
            ''' </summary>
            Private WithEvents Tick As New Timer With {.Interval = 150}
            ''' <summary>
            ''' An ordered list because keys repeat, as when two message boxes follow each other.
            ''' </summary>
            Private ReadOnly Steps As New List(Of KeyValuePair(Of String, Action(Of Form)))
            Private NextStep As Integer
            ''' <summary>
            ''' Set between posting a step's action and its start, so the same window is not matched
            ''' again by a tick in between.
            ''' </summary>
            Private Busy As Boolean
            Private Waited As Integer
            Public ReadOnly Troubles As New List(Of String)

            Public Sub [On](ByVal key As String, ByVal act As Action(Of Form))
                Steps.Add(New KeyValuePair(Of String, Action(Of Form))(key, act))
                Tick.Start()
            End Sub

            Private Sub Tick_Tick(sender As Object, e As EventArgs) Handles Tick.Tick
                If Busy Then Return
                Waited += 1
                ' Once NextStep reaches the end, Skip below leaves no keys, so every modal window
                ' that shows afterwards is noted and cancelled, which lets the blocked click in
                ' the test return.
                If NextStep < Steps.Count AndAlso Waited > 60 Then
                    Troubles.Add("never showed: " & Steps(NextStep).Key)
                    NextStep = Steps.Count
                End If
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    ' Only visible modal windows are looked at, so the main screen opened with
                    ' Show is never matched or closed and the general "Form" key needs no extra
                    ' check.
                    If Not f.Visible OrElse Not f.Modal Then Continue For
                    Dim name As String = f.GetType().Name
                    ' A step matches by type name alone; the first modal window in OpenForms order
                    ' with that name is taken.
                    If NextStep < Steps.Count AndAlso name = Steps(NextStep).Key Then
                        Dim act As Action(Of Form) = Steps(NextStep).Value
                        NextStep += 1
                        Waited = 0
                        Busy = True
                        ' Posted so this handler returns first; a dialog the action opens runs its
                        ' own modal loop, in which ticks go on and later steps answer it.
                        f.BeginInvoke(New MethodInvoker(Sub()
                                                            ' Cleared before the action runs, so ticks while a
                                                            ' nested dialog is open are handled.
                                                            Busy = False
                                                            Try
                                                                act(f)
                                                            Catch ex As Exception
                                                                Troubles.Add(ex.ToString())
                                                                ' A failing step cancels its own window, so the code
                                                                ' that showed it returns and the test reaches its
                                                                ' asserts.
                                                                f.DialogResult = DialogResult.Cancel
                                                            End Try
                                                        End Sub))
                        ' One step per tick; other windows wait for the next tick.
                        Return
                    ElseIf Not Steps.Skip(NextStep).Any(Function(s) s.Key = name) Then
                        ' A window a later step waits for (the owner of a nested dialog) stays open.
                        Dim said As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                        Troubles.Add(name & ": " & f.Text & " " & If(said IsNot Nothing, CStr(said.GetValue(f)), String.Join(" ", AllControls(f).Select(Function(c) c.Text))))
                        ' Cancel closes the unexpected window so the code that showed it can go
                        ' on.
                        f.DialogResult = DialogResult.Cancel
                    End If
                Next
            End Sub

            Public Overrides Function ToString() As String
                ' Joined with line feeds; "" when nothing went wrong, which each test asserts.
                Return String.Join(vbLf, Troubles)
            End Function

            Public Sub Dispose() Implements IDisposable.Dispose
                ' Stopping the timer keeps this driver from acting on windows of later code once
                ' the Using block ends.
                Tick.Stop()
                Tick.Dispose()
            End Sub
        End Class

        Private Shared Function Row(ByVal bs As BindingSource) As DataRowView
            ' DirectCast throws if the source's current item is not a DataRowView, i.e. if it is
            ' not bound to a data table.
            Return DirectCast(bs.Current, DataRowView)
        End Function

        Private Shared Sub Navigate(ByVal frm As Form, ByVal navigator As String, ByVal button As String)
            ' The button is looked up by its name on the navigator's Buttons (such as "Append" or
            ' "EndEdit") and clicked the way a user would.
            Dim nav = DirectCast(Part(frm, navigator), DevExpress.XtraEditors.DataNavigator)
            nav.PerformClick(DirectCast(Part(nav.Buttons, button), DevExpress.XtraEditors.NavigatorButtonBase))
        End Sub

        ''' <summary>Runs a menu item whose report opens in the preview window, and returns the report text.</summary>
        Private Shared Function ReportOf(ByVal frm As Form, ByVal item As String, Optional ByVal before As Action(Of Driver) = Nothing) As String
            ' Stays Nothing if the preview never shows; the Troubles assert then fails with "never
            ' showed".
            Dim text As String = Nothing
            Using drv As New Driver()
                ' Steps added by the caller come before the preview step, so a dialog shown before
                ' the report (dates or options) is answered first.
                If before IsNot Nothing Then before(drv)
                drv.On("frmPrintPreview", Sub(f)
                                              Dim doc As Object = Part(f, "C1PrintDocument1")
                                              ' BodyText is non-public on the print document, so
                                              ' it is invoked by reflection to get the report's
                                              ' text.
                                              text = CStr(doc.GetType().GetMethod("BodyText", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(doc, Nothing))
                                              f.Close()
                                          End Sub)
                ' Returns only after the preview window is closed, because the report is shown
                ' modally from the click.
                Click(frm, item)
                ' Checked inside the Using block, before Dispose stops the timer.
                Assert.AreEqual("", drv.ToString())
            End Using
            Return text
        End Function

        Private Shared Sub SelectEmployee(ByVal frm As Form, ByVal name As String)
            Dim bs = Source(frm, "bsEmployees")
            ' The index is taken from the source's own list, so it matches the order the source
            ' shows, not the table's order.
            bs.Position = bs.List.Cast(Of DataRowView)().ToList().FindIndex(Function(r) r("Name").Equals(name))
            ' DoEvents lets the change of position reach the child sources before the test reads
            ' them.
            Application.DoEvents()
        End Sub

        <Test>
        Public Sub EmployeesStartLoadsEmployeesAndTheirChildRows()
            ' The child row belongs to EmployID 1, so only the first employee should show it.
            Exec("INSERT INTO Dependants (EmployID, Name) VALUES (?, ?)", 1, "Cleo Archer")
            Dim frm = OpenMain()
            Assert.AreEqual(2, Source(frm, "bsEmployees").Count)
            ' The grid's Table is its row view; both employees are listed there too.
            Assert.AreEqual(2, DirectCast(Part(frm, "GridControl1"), DevExpress.XtraGrid.GridControl).Table.Rows.Count, "rows shown in the lookup grid")
            SelectEmployee(frm, "Ann Archer")
            Assert.AreEqual(1, Source(frm, "bsDependants").Count)
            Assert.AreEqual("Cleo Archer", Row(Source(frm, "bsDependants"))("Name"))
            SelectEmployee(frm, "Bob Baker")
            ' The dependants source follows the employee position, so the second employee shows
            ' none.
            Assert.AreEqual(0, Source(frm, "bsDependants").Count)
        End Sub

        <Test>
        Public Sub EmployeesDeleteRemovesChildRowsAndSaveTheEmployee()
            Exec("INSERT INTO Dependants (EmployID, Name) VALUES (?, ?)", 1, "Cleo Archer")
            Exec("INSERT INTO Training (EmployID, Description) VALUES (?, ?)", 1, "First Aid")
            Dim frm = OpenMain()
            SelectEmployee(frm, "Ann Archer")
            Using drv As New Driver()
                ' The delete asks for confirmation first; Yes lets it go on.
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                Click(frm, "rbDBDelete")
                Assert.AreEqual("", drv.ToString())
            End Using
            ' The child rows are already gone from the database before any save.
            Assert.AreEqual(0, Query("SELECT * FROM Dependants").Rows.Count)
            Assert.AreEqual(0, Query("SELECT * FROM Training").Rows.Count)
            ' The employee row itself is removed only when the changes are saved.
            Click(frm, "rbSaveChanges")
            Assert.AreEqual("Bob Baker", String.Join("|", Query("SELECT Name FROM Employees ORDER BY Name").Rows.Cast(Of DataRow)().Select(Function(r) r(0))))
        End Sub

        <Test>
        Public Sub EmployeesAddressListReportsEveryEmployee()
            Exec("UPDATE Employees SET Address1 = ? WHERE Name = ?", "1 Kirk Gate", "Ann Archer")
            Dim frm = OpenMain()
            Dim text = ReportOf(frm, "rbRptAddress")
            ' The report lists every employee, the inactive one too, and carries the address set
            ' for the first.
            StringAssert.Contains("1 Kirk Gate", text)
            StringAssert.Contains("Bob Baker", text)
        End Sub

        ''' <summary>The General Items report compares StartDate with the picked dates as dates.</summary>
        <Test>
        Public Sub EmployeesGeneralItemsReportKeepsActivitiesInTheDateRange()
            ' Only the first activity's date lies inside the range picked below, so it alone must
            ' appear.
            Exec("INSERT INTO HRActivities (EmployID, AppType, StartDate, EndDate, Comments) VALUES (?, ?, ?, ?, ?)", 1, "General", #12/10/2026#, #12/10/2026#, "Inside")
            Exec("INSERT INTO HRActivities (EmployID, AppType, StartDate, EndDate, Comments) VALUES (?, ?, ?, ?, ?)", 2, "General", #3/1/2025#, #3/1/2025#, "Outside")
            Dim frm = OpenMain()
            ' The date range dialog comes before the preview, so its step is added first through
            ' the before argument.
            Dim text = ReportOf(frm, "rbRptGeneral", Sub(drv) drv.On("frmDateRange", Sub(f)
                                                                                        DirectCast(Part(f, "dateStart"), DevExpress.XtraEditors.DateEdit).EditValue = #12/1/2026#
                                                                                        DirectCast(Part(f, "dateEnd"), DevExpress.XtraEditors.DateEdit).EditValue = #12/31/2026#
                                                                                        Click(f, "btnAccept")
                                                                                    End Sub))
            StringAssert.Contains("Inside", text)
            StringAssert.DoesNotContain("Outside", text)
        End Sub

        ''' <summary>User field 8 is renamed by a double click, as fields 1-7 are.</summary>
        <Test>
        Public Sub EmployeesUserField8IsRenamedByDoubleClick()
            ' The special row for module 8000 and ParentID 1 holds the first employee's field
            ' titles, here only the eighth.
            Exec("INSERT INTO Special (ModuleNo, ParentID, Title8) VALUES (?, ?, ?)", 8000, 1, "Shoe size")
            Dim frm = OpenMain()
            SelectEmployee(frm, "Ann Archer")
            Dim lbl = Part(frm, "lblUser8")
            Using drv As New Driver()
                drv.On(InputBox, Sub(f) Answer(f, "Boot size"))
                ' The label is a layout item without a public click; its non-public RaiseClick is
                ' invoked with True, and the prompt that follows is answered by the driver.
                GetType(DevExpress.XtraLayout.BaseLayoutItem).GetMethod("RaiseClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(lbl, {True})
                Assert.AreEqual("", drv.ToString())
            End Using
            ' The new name is read back from the layout item's own text.
            Assert.AreEqual("Boot size", DirectCast(lbl, DevExpress.XtraLayout.LayoutControlItem).Text)
        End Sub

        <Test>
        Public Sub EmployeesAddIsSavedAsANewRow()
            Dim frm = OpenMain()
            Using drv As New Driver()
                ' The add asks for the new name in a prompt.
                drv.On(InputBox, Sub(f) Answer(f, "Cara Cole"))
                Click(frm, "rbAddNew")
                Assert.AreEqual("", drv.ToString())
            End Using
            ' The new row is written to the table at once, without a separate save.
            Assert.AreEqual("Ann Archer|Bob Baker|Cara Cole", String.Join("|", Query("SELECT Name FROM Employees ORDER BY Name").Rows.Cast(Of DataRow)().Select(Function(r) r(0))))
            ' The main source moves to the new row.
            Assert.AreEqual("Cara Cole", Row(Source(frm, "bsEmployees"))("Name"))
        End Sub

        <Test>
        Public Sub EmployeesFindMovesToThePickedEmployee()
            Dim frm = OpenMain()
            SelectEmployee(frm, "Ann Archer")
            Using drv As New Driver()
                drv.On("frmEmployeeLookup", Sub(f)
                                                Dim table = DirectCast(Part(f, "gridEmployees"), DevExpress.XtraGrid.GridControl).Table
                                                Assert.AreEqual(2, table.Rows.Count, "both employees listed")
                                                ' The current cell is set to the first cell of the
                                                ' row holding the wanted name, so Accept returns
                                                ' that employee.
                                                table.CurrentCell = table.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells.Cast(Of DataGridViewCell)().Any(Function(c) "Bob Baker".Equals(c.Value))).Cells(0)
                                                Click(f, "btnAccept")
                                            End Sub)
                Click(frm, "rbHRLookup")
                Assert.AreEqual("", drv.ToString())
            End Using
            ' After the lookup closes, the main source has moved to the picked employee.
            Assert.AreEqual("Bob Baker", Row(Source(frm, "bsEmployees"))("Name"))
        End Sub

        <Test>
        Public Sub EmployeesAutoReferenceIsBuiltFromTheName()
            ' The other employee already holds the first reference built from this name, so the
            ' button must take the next number: suffix 00001 is taken and 00002 is expected.
            Exec("UPDATE Employees SET Reference = ? WHERE Name = ?", zalsaRex.modLookups.CleanReference("Ann Archer") & "00001", "Bob Baker")
            Dim frm = OpenMain()
            SelectEmployee(frm, "Ann Archer")
            Click(frm, "btnAutoReference")
            Assert.AreEqual(zalsaRex.modLookups.CleanReference("Ann Archer") & "00002", DirectCast(Part(frm, "txtReference"), Control).Text)
        End Sub

        <Test>
        Public Sub EmployeesDependantIsAddedAndSaved()
            Dim frm = OpenMain()
            SelectEmployee(frm, "Ann Archer")
            Using drv As New Driver()
                drv.On("frmDependants", Sub(f)
                                            DirectCast(Part(f, "txtDepName"), Control).Text = "Dora Archer"
                                            DirectCast(Part(f, "cboGender"), Control).Text = "Female"
                                            Click(f, "btnAccept")
                                        End Sub)
                ' Append opens the dependant dialog, which the driver fills in and accepts.
                Navigate(frm, "dataDependants", "Append")
                Assert.AreEqual("", drv.ToString())
            End Using
            ' EndEdit writes the new row; its EmployID 1 comes from the current employee.
            Navigate(frm, "dataDependants", "EndEdit")
            Assert.AreEqual("1|Dora Archer|Female", String.Join("|", Query("SELECT EmployID, Name, Gender FROM Dependants").Rows(0).ItemArray))
        End Sub

        <Test>
        Public Sub EmployeesBenefitsAreSavedWithTheEmployee()
            Dim frm = OpenMain()
            SelectEmployee(frm, "Bob Baker")
            Dim tabs = DirectCast(Part(frm, "TabControl1"), DevExpress.XtraTab.XtraTabControl)
            ' The benefits page is selected and messages are pumped so the page is shown before
            ' its editors are typed into.
            tabs.SelectedTabPage = DirectCast(Part(frm, "tabBenifits"), DevExpress.XtraTab.XtraTabPage)
            Application.DoEvents()
            TypeInto(DirectCast(Part(frm, "txtPensionPlan"), Control), "Final Salary")
            TypeInto(DirectCast(Part(frm, "txtMedSelfPlan"), Control), "Gold")
            TypeInto(DirectCast(Part(frm, "dateCreditUnionEligible"), Control), "3/2/2026")
            Click(frm, "rbSaveChanges")
            ' Refresh reloads from the database, so the check after it reads what was saved; the
            ' employee is selected again since the reload may move the position.
            Click(frm, "rbRefresh")
            ' EmployID 2 shows the benefits row was made for the second employee, the one
            ' selected.
            Assert.AreEqual("2|Final Salary|Gold", String.Join("|", Query("SELECT EmployID, PensionPlan, MedicalPlan FROM Benefits").Rows(0).ItemArray))
            Assert.AreEqual(#3/2/2026#, CDate(Query("SELECT CreditEligible FROM Benefits").Rows(0)(0)))
            SelectEmployee(frm, "Bob Baker")
            Assert.AreEqual("Final Salary", DirectCast(Part(frm, "txtPensionPlan"), Control).Text)
        End Sub

        <Test>
        Public Sub EmployeesPrintPreviewShowsTheEmployee()
            Exec("UPDATE Employees SET JobTitle = ? WHERE Name = ?", "Fitter", "Ann Archer")
            Dim frm = OpenMain()
            SelectEmployee(frm, "Ann Archer")
            ' The print preview report is made for the current employee.
            Dim text = ReportOf(frm, "rbPrintPreview")
            StringAssert.Contains("Ann Archer", text)
            StringAssert.Contains("Fitter", text)
        End Sub

        <Test>
        Public Sub EmployeesComprehensiveReportHasTheTickedSections()
            Exec("INSERT INTO Training (EmployID, Description) VALUES (?, ?)", 1, "First Aid")
            Exec("INSERT INTO Dependants (EmployID, Name) VALUES (?, ?)", 1, "Cleo Archer")
            Dim frm = OpenMain()
            SelectEmployee(frm, "Ann Archer")
            ' Only training is ticked; the asserts check that the unticked dependants section is
            ' left out.
            Dim text = ReportOf(frm, "rbComprehensive", Sub(drv) drv.On("frmRptComplete", Sub(f)
                                                                                              DirectCast(Part(f, "ckTraining"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                                                                              Click(f, "btnAccept")
                                                                                          End Sub))
            StringAssert.Contains("First Aid", text)
            StringAssert.DoesNotContain("Cleo Archer", text)
        End Sub

        <Test>
        Public Sub EmployeesCalendarShowsTheActivities()
            ' Dated today, the activity is among the appointments the scheduler loads.
            Exec("INSERT INTO HRActivities (EmployID, AppType, StartDate, EndDate, StartTime, EndTime) VALUES (?, ?, ?, ?, ?, ?)", 2, "Leave", Date.Today, Date.Today, "8:00 AM", "4:00 PM")
            Dim frm = OpenMain()
            Dim subjects As String = Nothing
            Using drv As New Driver()
                drv.On("frmHRCalendar", Sub(f)
                                            Dim sc = DirectCast(Part(f, "SchedulerControl1"), DevExpress.XtraScheduler.SchedulerControl)
                                            subjects = String.Join("|", sc.Storage.Appointments.Select(Function(a) a.Subject))
                                            Click(f, "rbCloseScheduler")
                                        End Sub)
                Click(frm, "rbHRCalendar")
                Assert.AreEqual("", drv.ToString())
            End Using
            ' The subject is the employee's name and the activity type joined by a hyphen.
            Assert.AreEqual("Bob Baker-Leave", subjects)
            ' Checked after the calendar closes: the main window is enabled again.
            Assert.IsTrue(frm.Enabled, "the HR window takes input again")
        End Sub

        <Test>
        Public Sub EmployeesFiltersShowActiveAndInactive()
            Dim frm = OpenMain()
            ' The inactive filter leaves only the row with Inactive 1.
            Click(frm, "rbFilterInactive")
            Assert.AreEqual(1, Source(frm, "bsEmployees").Count)
            Assert.AreEqual("Bob Baker", Row(Source(frm, "bsEmployees"))("Name"))
            Click(frm, "rbFilterActive")
            ' The active filter leaves the other employee as the current row.
            Assert.AreEqual("Ann Archer", Row(Source(frm, "bsEmployees"))("Name"))
            Click(frm, "rbDefaultFilter")
            ' The default filter shows both again.
            Assert.AreEqual(2, Source(frm, "bsEmployees").Count)
        End Sub

        <Test>
        Public Sub EmployeesJobTitleComesFromItsQuickList()
            ' ItemType 8010 is the list the job title button reads; it has one item, which the
            ' driver accepts as it is.
            Exec("INSERT INTO QuickAssign (ItemType, QItem) VALUES (?, ?)", 8010, "Fitter")
            Dim frm = OpenMain()
            Using drv As New Driver()
                drv.On("frmQuickLook", Sub(f) Click(f, "btnAccept"))
                Click(frm, "btnJobTitle")
                Assert.AreEqual("", drv.ToString())
            End Using
            ' The accepted item lands in the job title box.
            Assert.AreEqual("Fitter", DirectCast(Part(frm, "cboJobTitle"), Control).Text)
        End Sub

        <Test>
        Public Sub EmployeesActivityIsAddedAndSaved()
            Dim frm = OpenMain()
            SelectEmployee(frm, "Ann Archer")
            Using drv As New Driver()
                drv.On("frmHRSchedule", Sub(f)
                                            DirectCast(Part(f, "cboActivityType"), Control).Text = "Vacation"
                                            DirectCast(Part(f, "txtComments"), Control).Text = "Beach"
                                            Click(f, "btnOK")
                                        End Sub)
                ' Append opens the activity dialog, which the driver fills in and closes with OK.
                Navigate(frm, "dataActivities", "Append")
                Assert.AreEqual("", drv.ToString())
            End Using
            ' EndEdit writes the new row.
            Navigate(frm, "dataActivities", "EndEdit")
            Dim dt = Query("SELECT EmployID, AppType, Comments, StartTime FROM HRActivities")
            Assert.AreEqual(1, dt.Rows.Count)
            ' StartTime is not filled in by the step, so the "8:00 AM" stored is a value the
            ' dialog or module supplies.
            Assert.AreEqual("1|Vacation|Beach|8:00 AM", String.Join("|", dt.Rows(0).ItemArray))
        End Sub

        <Test>
        Public Sub EmployeesTrainingIsSavedAtOnce()
            Dim frm = OpenMain()
            SelectEmployee(frm, "Bob Baker")
            Using drv As New Driver()
                drv.On("frmHRTraining", Sub(f)
                                            DirectCast(Part(f, "dateDate"), DevExpress.XtraEditors.DateEdit).EditValue = #3/2/2026#
                                            DirectCast(Part(f, "txtDescription"), Control).Text = "First Aid"
                                            DirectCast(Part(f, "txtCertificate"), Control).Text = "FA-1"
                                            Click(f, "btnOK")
                                        End Sub)
                ' Unlike dependants and activities, no EndEdit follows: the training row must
                ' already be in the table when queried below.
                Navigate(frm, "dataTraining", "Append")
                Assert.AreEqual("", drv.ToString())
            End Using
            Dim dt = Query("SELECT EmployID, Description, Certificate FROM Training")
            Assert.AreEqual(1, dt.Rows.Count)
            ' EmployID 2 is the employee selected before the append.
            Assert.AreEqual("2|First Aid|FA-1", String.Join("|", dt.Rows(0).ItemArray))
        End Sub

        <Test>
        Public Sub EmployeesNotesAreSavedWithTheEmployee()
            Dim frm = OpenMain()
            SelectEmployee(frm, "Ann Archer")
            Using drv As New Driver()
                drv.On("frmRichEditor", Sub(f)
                                            DirectCast(Part(f, "RichEdit"), RichTextBox).Text = "Prefers night shifts"
                                            Click(f, "rbSaveClose")
                                        End Sub)
                ' The notes editor opens for the current employee; its text returns to the main
                ' screen.
                Click(frm, "rbNotes")
                Assert.AreEqual("", drv.ToString())
            End Using
            ' The notes reach the database only on save.
            Click(frm, "rbSaveChanges")
            StringAssert.Contains("Prefers night shifts", CStr(Query("SELECT Notes FROM Employees WHERE Name = 'Ann Archer'").Rows(0)(0)))
        End Sub

        <Test>
        Public Sub EmployeesDocumentsAreFiledForHRAndForTheEmployee()
            Dim frm = OpenMain()
            SelectEmployee(frm, "Bob Baker")
            Using drv As New Driver()
                ' One driver serves two sessions: the general library first, then, once the first
                ' click has returned, the steps for the employee's documents are added after the
                ' used ones.
                drv.On("frmDocuments", Sub(f) Click(f, "rbAddTopFolder"))
                drv.On(InputBox, Sub(f) Answer(f, "Policies"))
                ' Closing the library itself ends the first click; there is no root window for
                ' this driver to close.
                drv.On("frmDocuments", Sub(f) f.Close())
                Click(frm, "rbGeneralDocs")
                drv.On("frmSingleEmployee", Sub(f) Navigate(f, "dataDocs", "Append"))
                drv.On("frmNewDoc", Sub(f)
                                        DirectCast(Part(f, "txtDocName"), Control).Text = "Contract"
                                        ' Index 2 leads to the attachment dialog, where the file
                                        ' path is given.
                                        DirectCast(Part(f, "RadioGroup1"), DevExpress.XtraEditors.RadioGroup).SelectedIndex = 2
                                        Click(f, "btnSelect")
                                    End Sub)
                drv.On("frmAttachments", Sub(f)
                                             DirectCast(Part(f, "txtAttachPath"), Control).Text = "/tmp/contract.pdf"
                                             Click(f, "btnOK")
                                         End Sub)
                drv.On("frmSingleEmployee", Sub(f) f.Close())
                Click(frm, "rbCurrentDocs")
                Assert.AreEqual("", drv.ToString())
            End Using
            ' The folder made from the main screen is filed under module 8000.
            Assert.AreEqual(1, Query("SELECT * FROM DocFolders WHERE Description = 'Policies' AND ModuleID = 8000").Rows.Count)
            ' For an employee's document, GrpCnt is 850 and FolderID holds the employee's ID (2),
            ' the same pair the docs delete test inserts by hand.
            Assert.AreEqual("Contract|850|2|/tmp/contract.pdf", String.Join("|", Query("SELECT Description, GrpCnt, FolderID, DocLink FROM Documents").Rows(0).ItemArray))
        End Sub

        <Test>
        Public Sub EmployeesSpecialFieldsAreAddedFromAGroup()
            ' A group template with no ParentID; appending copies it for the current employee.
            Exec("INSERT INTO Special (ModuleNo, GroupName, Title1) VALUES (?, ?, ?)", 8000, "Licences", "Licence no.")
            Dim frm = OpenMain()
            SelectEmployee(frm, "Bob Baker")
            Using drv As New Driver()
                ' The group list opens on the append; Accept takes its only group.
                drv.On("frmSpecialGroups", Sub(f) Click(f, "btnAccept"))
                Navigate(frm, "dataSpecial", "Append")
                Assert.AreEqual("", drv.ToString())
            End Using
            Assert.AreEqual(1, Source(frm, "bsSpecial").Count, "the employee's fields are shown")
            Assert.AreEqual("Licence no.", DirectCast(Part(frm, "lblUser1"), DevExpress.XtraLayout.LayoutControlItem).Text)
            ' The copy is filed under module 8000 with the employee's ID 2 as ParentID.
            Assert.AreEqual(1, Query("SELECT * FROM Special WHERE ModuleNo = 8000 AND ParentID = 2").Rows.Count)
        End Sub

        <Test>
        Public Sub EmployeesPhoneListReportsThePhones()
            Exec("UPDATE Employees SET MobilePhone = ? WHERE Name = ?", "07700 900123", "Bob Baker")
            Dim frm = OpenMain()
            StringAssert.Contains("07700 900123", ReportOf(frm, "rbRptPhoneList"))
        End Sub

        <Test>
        Public Sub EmployeesTrainingReportKeepsTheChosenCourse()
            ' Date is bracketed because it is a reserved word in Jet SQL.
            Exec("INSERT INTO Training (EmployID, Description, [Date]) VALUES (?, ?, ?)", 1, "First Aid", #3/2/2026#)
            Exec("INSERT INTO Training (EmployID, Description, [Date]) VALUES (?, ?, ?)", 2, "Forklift", #3/2/2026#)
            Dim frm = OpenMain()
            Dim text = ReportOf(frm, "rbRptTraining", Sub(drv) drv.On("frmRptTraining", Sub(f)
                                                                                            DirectCast(Part(f, "txtReportTitle"), Control).Text = "Courses"
                                                                                            ' All dates are kept, but descriptions are limited
                                                                                            ' to the one typed below, so only one course should
                                                                                            ' appear.
                                                                                            DirectCast(Part(f, "ckUasAllDates"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                                                                            DirectCast(Part(f, "ckUseAllDescriptions"), DevExpress.XtraEditors.CheckEdit).Checked = False
                                                                                            DirectCast(Part(f, "txtDescription"), Control).Text = "First Aid"
                                                                                            Click(f, "btnAccept")
                                                                                        End Sub))
            StringAssert.Contains("First Aid", text)
            StringAssert.DoesNotContain("Forklift", text)
        End Sub

        <Test>
        Public Sub EmployeesGridOptionsShowTheFilterRowAndResetTheLayout()
            ' The saved grid layout setting is read first so it can be put back at the end;
            ' "RELOAD" is the default when none exists.
            Dim before As String = GetSetting("Maintenance Coordinator", "HR", "MainGrid", "RELOAD")
            Dim frm = OpenMain()
            DirectCast(Part(frm, "ckFilterRow"), DevExpress.XtraEditors.CheckEdit).Checked = True
            ' Ticking the check box turns on the auto filter row of the main grid view.
            Assert.IsTrue(DirectCast(Part(frm, "GridView4"), DevExpress.XtraGrid.Views.Grid.GridView).OptionsView.ShowAutoFilterRow)
            Using drv As New Driver()
                ' The reset shows two boxes in turn: a question answered Yes, then a notice
                ' answered OK.
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.OK)
                Click(frm, "rbGridReset")
                Assert.AreEqual("", drv.ToString())
            End Using
            ' The reset marks the stored layout as "RESET"; the old value is then restored.
            Assert.AreEqual("RESET", GetSetting("Maintenance Coordinator", "HR", "MainGrid", ""))
            SaveSetting("Maintenance Coordinator", "HR", "MainGrid", before)
        End Sub

        <Test>
        Public Sub EmployeesHelpAndAboutLookBesideTheProgram()
            Dim said As New List(Of String)
            Dim frm = OpenMain()
            Using drv As New Driver()
                ' Help and About each show one message box, in the order clicked; the text is read
                ' from the box's non-public field.
                drv.On("MessageBoxForm", Sub(f)
                                             said.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                                             f.DialogResult = DialogResult.OK
                                         End Sub)
                drv.On("MessageBoxForm", Sub(f)
                                             said.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                                             f.DialogResult = DialogResult.OK
                                         End Sub)
                Click(frm, "rbHelp")
                Click(frm, "mnuAbout")
                Assert.AreEqual("", drv.ToString())
            End Using
            ' The help file is looked for beside the program's assembly.
            Dim dir As String = Path.GetDirectoryName(Prog.Location)
            ' Path.Combine builds the expected path with the platform's own separator.
            StringAssert.Contains(Path.Combine(dir, "HelpFiles", "Human Resources.pdf"), said(0))
            ' The About box reports the build.
            StringAssert.Contains("Last Build", said(1))
        End Sub

    End Class
End Namespace
