Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports NUnit.Framework

Namespace Tests

    ''' <summary>
    ''' The Safety module (019 BellaVel): its main window and screens on fresh BellaVel, MCMain and
    ''' MCWork databases in a temp working folder, worked through their own ribbon items and
    ''' buttons. Dialogs are answered by a timer as a user would.
    ''' </summary>
    <TestFixture, Apartment(Threading.ApartmentState.STA)>
    Public Class SafetyModule

        ''' <summary>
        ''' Path of the fresh temporary folder made for each test. It becomes the current directory,
        ''' so preview exports written with Environment.CurrentDirectory land inside it, and
        ''' teardown deletes it with everything in it.
        ''' </summary>
        Private WorkDir As String
        ''' <summary>
        ''' Current directory as it was before the test. Teardown restores it before deleting
        ''' WorkDir, so the folder being removed is no longer the process's current directory.
        ''' </summary>
        Private OldDir As String
        ''' <summary>
        ''' Connection string of this test's BellaVel database. Exec and Query run against it; the
        ''' main and work databases are reached through the program's own connection fields instead.
        ''' </summary>
        Private Conn As String

        ''' <summary>
        ''' NUnit runs this before every test, so each test starts from new databases holding
        ''' exactly one incident. Tests that insert rows with IncidentID 1, or that expect two
        ''' incidents after adding one, depend on this single seed row being first in a fresh table.
        ''' </summary>
        <SetUp>
        Public Sub MakeDatabases()
            OldDir = Environment.CurrentDirectory
            ' The "N" format gives 32 hex digits with no hyphens, so each test gets its own folder
            ' name and leftovers from another run never clash.
            WorkDir = Path.Combine(Path.GetTempPath(), "safety-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(WorkDir)
            ' Made current before the databases are created and before any form opens, so any
            ' relative path the program or the tests use resolves inside the temporary folder.
            Environment.CurrentDirectory = WorkDir
            ' ProgramDbs returns a map from database name to connection string. The keys BellaVel,
            ' MCMain and MCWork are read below; a missing key throws KeyNotFoundException.
            Dim c As Dictionary(Of String, String) = JetTestDb.ProgramDbs(WorkDir, "BellaVel")
            Conn = c("BellaVel")
            ' The program's module-level connection fields are pointed at the temporary databases
            ' before any window is opened. Every screen the test later shows then reads and writes
            ' these copies.
            BellaVel.modGeneralFunctions.connSafety = Conn
            BellaVel.modGeneralFunctions.connMain = c("MCMain")
            BellaVel.modGeneralFunctions.connWork = c("MCWork")
            ' The seed incident, with every coded column set to 0. The four values bind in order
            ' to the four ? placeholders. In the fresh table it receives IncidentID 1, which later
            ' inserts into Witness, Associate and Compensation refer to.
            Exec("INSERT INTO Incidents (Reference, EmployName, IncDate, Location, IncType, WorkStatus, TreatmentType, JobProcedures, Serverity, Probability) VALUES (?, ?, ?, ?, 0, 0, 0, 0, 0, 0)",
                 "INC-1", "Ann Smith", New Date(2026, 3, 2), "Yard")
        End Sub

        ''' <summary>
        ''' NUnit runs this after every test, including failed ones, so windows left open by a
        ''' failed step are still cleaned up.
        ''' </summary>
        <TearDown>
        Public Sub LeaveWorkFolder()
            ' ToList takes a snapshot first, because disposing a form removes it from
            ' Application.OpenForms and would change the collection during the loop.
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                ' Disposing the main window as well means My.Forms builds a new default instance
                ' for the next test's OpenMain, since its getter replaces a disposed form.
                f.Dispose()
            Next
            Environment.CurrentDirectory = OldDir
            ' A failure to delete the folder, for example while a database file is still held
            ' open, is swallowed so that cleanup never turns into a test failure.
            Try
                Directory.Delete(WorkDir, True)
            Catch
            End Try
        End Sub

        ''' <summary>
        ''' Runs a statement on the BellaVel database; the values fill the ? placeholders in the
        ''' order given.
        ''' </summary>
        Private Sub Exec(ByVal sql As String, ByVal ParamArray values() As Object)
            JetTestDb.Exec(Conn, sql, values)
        End Sub

        ''' <summary>
        ''' Reads straight from the BellaVel database, so asserts see what was saved rather than
        ''' what a screen's bound rows hold.
        ''' </summary>
        Private Function Query(ByVal sql As String) As DataTable
            Return JetTestDb.Query(Conn, sql)
        End Function

        ''' <summary>
        ''' Fetches a form's or screen's BindingSource by its member name and casts it. The cast
        ''' throws if that member holds some other type.
        ''' </summary>
        Private Shared Function Source(ByVal frm As Object, ByVal name As String) As BindingSource
            Return DirectCast(Part(frm, name), BindingSource)
        End Function

        ''' <summary>Brings the tab page that holds a field to the front, as a user does before typing.</summary>
        Private Shared Sub ShowPageOf(ByVal box As Control)
            ' Walks up the parent chain from the field until it meets the tab page that contains
            ' it.
            Dim c As Control = box
            While c IsNot Nothing AndAlso Not TypeOf c Is DevExpress.XtraTab.XtraTabPage
                c = c.Parent
            End While
            ' A field that sits on no tab page is already reachable, so nothing is changed.
            If c Is Nothing Then Return
            ' The page's parent is taken to be its XtraTabControl; selecting the page there makes
            ' it the visible one.
            DirectCast(c.Parent, DevExpress.XtraTab.XtraTabControl).SelectedTabPage = DirectCast(c, DevExpress.XtraTab.XtraTabPage)
            ' Lets the tab switch be painted and handled before the caller types or clicks.
            Application.DoEvents()
        End Sub

        ''' <summary>Types into a bound field and leaves it, which writes the text to its row.</summary>
        Private Shared Sub TypeInto(ByVal box As Control, ByVal text As String)
            ' A field on a hidden tab page is shown first, as a user would have to do.
            ShowPageOf(box)
            ' Setting Text changes only the control; its bound row does not change yet.
            box.Text = text
            ' WriteValue pushes each binding's value into its data source, as leaving the field
            ' would. A save that follows then finds the typed text in the row.
            For Each b As Binding In box.DataBindings
                b.WriteValue()
            Next
        End Sub

        ''' <summary>
        ''' Answers windows in turn: each step waits for a visible modal window whose type name is
        ''' its key and acts on it. Any other modal window is noted and closed; a step missing for
        ''' nine seconds is noted and the run ends.
        ''' </summary>
        Private Class Driver
            Implements IDisposable
            ''' <summary>
            ''' A Windows Forms timer ticks on the UI thread and keeps firing inside each modal
            ''' window's message loop, so it can answer a dialog while the test's ShowDialog call is
            ''' still blocked. At 150 ms a tick, 60 idle ticks come to the nine seconds in the
            ''' summary.
            ''' </summary>
            Private WithEvents Tick As New Timer With {.Interval = 150}
            ''' <summary>
            ''' The steps in the order they must happen. Each key is a window's type name, and the
            ''' same key may appear several times, as with the repeated input prompts.
            ''' </summary>
            Private ReadOnly Steps As New List(Of KeyValuePair(Of String, Action(Of Form)))
            ''' <summary>
            ''' Index of the step now due. Setting it to Steps.Count ends the run, after which every
            ''' modal window is treated as unexpected.
            ''' </summary>
            Private NextStep As Integer
            ''' <summary>
            ''' True while a matched step's action is queued or running. Ticks return at once
            ''' meanwhile, so no second step starts and the window being answered is not judged
            ''' unexpected.
            ''' </summary>
            Private Busy As Boolean
            ''' <summary>
            ''' Ticks since the last step matched; reset to zero each time one does.
            ''' </summary>
            Private Waited As Integer
            Public ReadOnly Troubles As New List(Of String)

            ''' <summary>
            ''' Adding a step also starts the timer. Calling Start on a timer that is already
            ''' running leaves it running, so later steps simply join the list.
            ''' </summary>
            Public Sub [On](ByVal key As String, ByVal act As Action(Of Form))
                Steps.Add(New KeyValuePair(Of String, Action(Of Form))(key, act))
                Tick.Start()
            End Sub

            Private Sub Tick_Tick(sender As Object, e As EventArgs) Handles Tick.Tick
                If Busy Then Return
                ' Counted only on ticks that are not busy, so a slow action does not use up the
                ' wait for the next window.
                Waited += 1
                ' With steps still due and more than 60 idle ticks (about nine seconds at 150 ms),
                ' the due step is noted as never shown. The run then ends, so every window after
                ' it is closed rather than left to hang the test.
                If NextStep < Steps.Count AndAlso Waited > 60 Then
                    Troubles.Add("never showed: " & Steps(NextStep).Key)
                    NextStep = Steps.Count
                End If
                ' A snapshot, because answering a window can close it or open others while the
                ' loop runs.
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    ' Only visible modal windows count. The main window and any hidden form are
                    ' passed over.
                    If Not f.Visible OrElse Not f.Modal Then Continue For
                    Dim name As String = f.GetType().Name
                    ' Only the step now due can match, so the order of On calls is the order the
                    ' windows must appear. Two prompts with the same key are answered in turn.
                    If NextStep < Steps.Count AndAlso name = Steps(NextStep).Key Then
                        Dim act As Action(Of Form) = Steps(NextStep).Value
                        ' Advanced before the action is queued, so a later tick that still sees
                        ' this window open cannot match it a second time.
                        NextStep += 1
                        Waited = 0
                        Busy = True
                        ' BeginInvoke runs the action from the message loop after this tick
                        ' returns. An action that clicks something opening another modal window
                        ' therefore does not block inside the tick handler.
                        f.BeginInvoke(New MethodInvoker(Sub()
                                                            Try
                                                                act(f)
                                                            Catch ex As Exception
                                                                ' A failing action is noted and its window
                                                                ' cancelled, so ShowDialog returns and the test
                                                                ' reaches its assert on Troubles instead of waiting.
                                                                Troubles.Add(ex.ToString())
                                                                f.DialogResult = DialogResult.Cancel
                                                            Finally
                                                                ' Cleared even after a failure; otherwise every
                                                                ' later tick would return early and the run would
                                                                ' stall.
                                                                Busy = False
                                                            End Try
                                                        End Sub))
                        ' At most one step is started per tick.
                        Return
                    ElseIf NextStep < Steps.Count AndAlso Steps.Any(Function(st) st.Key = name) Then
                        ' A window a step answers, waiting behind the one now due.
                        Continue For
                    Else
                        ' Any other window is noted by its type name, caption and the texts of the
                        ' controls AllControls returns, which usually gives the message it showed.
                        ' Setting DialogResult on a modal form closes it.
                        Troubles.Add(name & ": " & f.Text & " " & String.Join(" ", AllControls(f).Select(Function(c) c.Text)))
                        f.DialogResult = DialogResult.Cancel
                    End If
                Next
            End Sub

            ''' <summary>
            ''' Joins the noted troubles one per line; the tests pass this as the failure message of
            ''' Assert.IsEmpty.
            ''' </summary>
            Public Overrides Function ToString() As String
                Return String.Join(vbLf, Troubles)
            End Function

            ''' <summary>
            ''' Stops the timer at the end of each Using block, so its steps cannot act on windows
            ''' of a later part of the test.
            ''' </summary>
            Public Sub Dispose() Implements IDisposable.Dispose
                Tick.Stop()
                Tick.Dispose()
            End Sub
        End Class

        ''' <summary>The main window as the program starts it, showing the incident register.</summary>
        Private Shared Function OpenMain() As BellaVel.frmBellaVel
            ' The default instance, which the program starts and its screens call back.
            Dim forms = GetType(BellaVel.frmBellaVel).Assembly.GetType("BellaVel.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Nothing)
            ' MyProject.Forms is reached by reflection with nonpublic flags, since the program
            ' does not expose it to other assemblies. Its frmBellaVel member is the same instance
            ' the program's own screens refer to.
            Dim frm = DirectCast(Part(forms, "frmBellaVel"), BellaVel.frmBellaVel)
            ' Show rather than ShowDialog, so the call returns and the test goes on driving the
            ' window itself.
            frm.Show()
            ' Lets load and show handlers run, so the incident register is in place and filled
            ' before the test looks at it.
            Application.DoEvents()
            Return frm
        End Function

        ''' <summary>
        ''' The incident register screen held by the main window; most incident tests work through
        ''' its ribbon items and fields.
        ''' </summary>
        Private Shared Function Register(ByVal frm As BellaVel.frmBellaVel) As BellaVel.ucIncidents
            Return DirectCast(Part(frm, "ucIncidents"), BellaVel.ucIncidents)
        End Function

        ''' <summary>Opens a group of the navigation bar and returns the screen it shows.</summary>
        Private Shared Function ShowGroup(Of T As Control)(ByVal frm As BellaVel.frmBellaVel, ByVal group As String) As T
            ' The window's navigation bar; its groups are matched by Name, and First throws if no
            ' group has that name.
            Dim nav = DirectCast(Part(frm, "NavBarControl1"), DevExpress.XtraNavBar.NavBarControl)
            nav.ActiveGroup = nav.Groups.Cast(Of DevExpress.XtraNavBar.NavBarGroup)().First(Function(g) g.Name = group)
            ' Lets the group change be handled, which swaps the screen inside GroupControl1.
            Application.DoEvents()
            ' Single throws if GroupControl1 holds no screen of type T, or more than one. A screen
            ' left behind by an earlier group therefore also fails here.
            Return DirectCast(Part(frm, "GroupControl1"), Control).Controls.OfType(Of T)().Single()
        End Function

        ''' <summary>The type name of the window InputBox shows under Mono.</summary>
        Private Const InputBox As String = "Form"

        ''' <summary>Clicks a button later, so that a window it opens can be answered by the next step.</summary>
        Private Shared Sub ClickLater(ByVal f As Form, ByVal name As String)
            ' A button clicked directly inside a step would open its window while Busy is still
            ' set, and the driver would never answer it. Queued with BeginInvoke, the click runs
            ' after the step's Finally has cleared Busy, so the next step can answer what it
            ' opens.
            f.BeginInvoke(New MethodInvoker(Sub() Click(f, name)))
        End Sub

        ''' <summary>Types into the grid cell being edited and leaves it.</summary>
        Private Shared Sub TypeInCell(ByVal grid As DataGridView, ByVal text As String)
            ' The grid must already be editing a cell, as after an add button; otherwise
            ' EditingControl is Nothing and this line throws.
            grid.EditingControl.Text = text
            ' Marks the cell as changed, so EndEdit commits the typed text into the cell's value
            ' instead of dropping it.
            grid.NotifyCurrentCellDirty(True)
            grid.EndEdit()
        End Sub

        ''' <summary>Reads the print preview's document as text and closes the preview.</summary>
        Private Shared Function PreviewText(ByVal f As Form) As String
            ' Reads the document of the preview window named by the caller's step.
            Dim doc = DirectCast(Part(f, "C1PrintDocument1"), C1.C1Preview.C1PrintDocument)
            ' Every call writes the same file in the working folder, replacing the one before; the
            ' text is read back only after the window is closed.
            Dim file = Path.Combine(Environment.CurrentDirectory, "preview.txt")
            doc.Export(file)
            f.Close()
            Return IO.File.ReadAllText(file)
        End Function

        ''' <summary>
        ''' The window's first screen, checked on the seed data alone.
        ''' </summary>
        <Test>
        Public Sub SafetyStartShowsIncidentRegister()
            Dim frm = OpenMain()
            Dim reg = Register(frm)
            Dim group = DirectCast(Part(frm, "GroupControl1"), Control)
            ' The group panel's caption names the register, and the register is one of its child
            ' controls.
            Assert.AreEqual("Incident Reports", group.Text)
            Assert.IsTrue(group.Controls.Contains(reg))
            ' Exactly one row: the seed incident, which is also current.
            Assert.AreEqual(1, Source(reg, "bsIncidents").Count)
            Assert.AreEqual("INC-1", DirectCast(Source(reg, "bsIncidents").Current, DataRowView)("Reference"))
        End Sub

        ''' <summary>
        ''' Edits made in the register are written to the database, including a long text entered
        ''' through a separate editor window.
        ''' </summary>
        <Test>
        Public Sub SafetyIncidentEditIsSaved()
            Dim reg = Register(OpenMain())
            TypeInto(DirectCast(Part(reg, "txtLocation"), Control), "Loading bay")
            ' A long text goes through the text editor.
            Using drv As New Driver
                drv.On("frmRichEditor", Sub(f)
                                            DirectCast(Part(f, "RichEdit"), Control).Text = "Slipped on oil"
                                            f.DialogResult = DialogResult.OK
                                        End Sub)
                ' The details button sits on a tab page that has to be shown before it is clicked.
                ShowPageOf(DirectCast(Part(reg, "btnEditDetails"), Control))
                ' The click returns only after the editor window closes, because the driver
                ' answers it OK inside its modal loop.
                Click(reg, "btnEditDetails")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            ' Saved through the ribbon; the query below then checks the database, not the bound
            ' row.
            Click(reg, "rbSaveChanges")
            Dim row = Query("SELECT Location, Description FROM Incidents").Rows(0)
            Assert.AreEqual("Loading bay", row("Location"))
            Assert.AreEqual("Slipped on oil", row("Description"))
        End Sub
        <Test>
        Public Sub SafetyIncidentAddedThroughWizard()
            Dim reg = Register(OpenMain())
            Using drv As New Driver
                drv.On("frmIncidentWiz", Sub(f)
                                             ' Through every page of the wizard, as a user steps through it.
                                             For page As Integer = 1 To DirectCast(Part(f, "TabControl"), DevExpress.XtraTab.XtraTabControl).TabPages.Count
                                                 Click(f, "btnNext")
                                                 Application.DoEvents()
                                             Next
                                             TypeInto(DirectCast(Part(f, "txtEmployeeName"), Control), "Bob Jones")
                                             Click(f, "btnAccept")
                                         End Sub)
                Click(reg, "rbAddNew")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            ' IncidentID ascends with each insert, so row 0 is the seed and row 1 is the incident
            ' the wizard added.
            Dim rows = Query("SELECT Reference, EmployName, IncDate FROM Incidents ORDER BY IncidentID")
            Assert.AreEqual(2, rows.Rows.Count)
            Assert.AreEqual("Bob Jones", rows.Rows(1)("EmployName"))
            ' The wizard gives the new incident a reference of its own.
            Assert.IsNotEmpty(rows.Rows(1)("Reference").ToString())
            Assert.AreEqual(Today, CDate(rows.Rows(1)("IncDate")).Date, "the wizard dates a new incident today")
            ' The register moves to the new incident once the wizard closes.
            Assert.AreEqual(rows.Rows(1)("Reference"), DirectCast(Source(reg, "bsIncidents").Current, DataRowView)("Reference"), "the new incident is current")
        End Sub

        ''' <summary>
        ''' Deleting an incident also removes its witness and associate reports.
        ''' </summary>
        <Test>
        Public Sub SafetyIncidentDeleteTakesItsReports()
            ' Both child rows name IncidentID 1, the seed incident that the register shows as
            ' current.
            Exec("INSERT INTO Witness (IncidentID, WitnessName) VALUES (1, 'Cy')")
            Exec("INSERT INTO Associate (IncidentID, Cause) VALUES (1, 'Wet floor')")
            Dim reg = Register(OpenMain())
            Using drv As New Driver
                ' The delete asks for confirmation; the step answers Yes, as a user would.
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                Click(reg, "rbDBDelete")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Assert.AreEqual(0, Query("SELECT * FROM Incidents").Rows.Count)
            Assert.AreEqual(0, Query("SELECT * FROM Witness").Rows.Count)
            Assert.AreEqual(0, Query("SELECT * FROM Associate").Rows.Count)
        End Sub
        ''' <summary>
        ''' The incident report preview shows the employee, the location, the causes and the
        ''' actions, even with only the seed's coded values.
        ''' </summary>
        <Test>
        Public Sub SafetyIncidentPreviewShowsTheReport()
            ' Filled with no WHERE clause, so it sets the single seed row.
            Exec("UPDATE Incidents SET ImmediateCause = 'Oil on the floor', CorrectiveAction = 'Mop rota'")
            Dim reg = Register(OpenMain())
            Dim text As String = ""
            Using drv As New Driver
                ' Exports and reads the text inside the step, because the window is closed once
                ' the step is done.
                drv.On("frmPrintPreview", Sub(f)
                                              Dim doc = DirectCast(Part(f, "C1PrintDocument1"), C1.C1Preview.C1PrintDocument)
                                              Dim file = Path.Combine(Environment.CurrentDirectory, "incident.txt")
                                              doc.Export(file)
                                              text = IO.File.ReadAllText(file)
                                              f.Close()
                                          End Sub)
                Click(reg, "rbPrintPreview")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            StringAssert.Contains("Ann Smith", text)
            StringAssert.Contains("Yard", text)
            ' The seed's probability code is 0; the test expects it to print as this word.
            StringAssert.Contains("Frequent", text, "the probability shows though no work assignment is named")
            StringAssert.Contains("Oil on the floor", text, "the causes show though no treatment is recorded")
            StringAssert.Contains("Mop rota", text)
        End Sub

        ''' <summary>
        ''' The filter wizard limits the register, first by incident type over all dates and then by
        ''' a date range read in a day-first culture.
        ''' </summary>
        <Test>
        Public Sub SafetyIncidentFilterWizardLimitsTheRegister()
            ' A second incident of type 1, dated three days after the seed, which is of type 0.
            Exec("INSERT INTO Incidents (Reference, EmployName, IncDate, IncType, WorkStatus, TreatmentType, JobProcedures, Serverity, Probability) VALUES ('INC-2', 'Di', #2026-03-05#, 1, 0, 0, 0, 0, 0)")
            Dim reg = Register(OpenMain())
            ' Reloads the register from the database before the filter is applied.
            reg.RefreshData()
            Using drv As New Driver
                drv.On("frmIncReport", Sub(f)
                                           ' With all dates allowed, the type at index 2 of the
                                           ' list keeps only the second incident.
                                           DirectCast(Part(f, "cboIncidentTypes"), DevExpress.XtraEditors.ComboBoxEdit).SelectedIndex = 2
                                           DirectCast(Part(f, "ckUseAllDates"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                           Click(f, "btnAccept")
                                       End Sub)
                Click(reg, "rbFilterWizard")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            ' The BindingSource is read after the wizard closes; its Count gives the rows the
            ' filter left.
            Dim bs = Source(reg, "bsIncidents")
            Assert.AreEqual(1, bs.Count)
            Assert.AreEqual("INC-2", DirectCast(bs(0), DataRowView)("Reference"))
            Dim culture = Threading.Thread.CurrentThread.CurrentCulture
            ' The thread's culture becomes day-first for the second run, so the chosen dates have
            ' to reach the query without being read month-first.
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
            Try
                Using drv As New Driver
                    drv.On("frmIncReport", Sub(f)
                                               ' The range is two days around the second incident
                                               ' and ends before the seed's date, so a correctly
                                               ' applied filter leaves one row.
                                               DirectCast(Part(f, "dateStart"), DevExpress.XtraEditors.DateEdit).EditValue = New Date(2026, 3, 4)
                                               DirectCast(Part(f, "dateEnd"), DevExpress.XtraEditors.DateEdit).EditValue = New Date(2026, 3, 6)
                                               Click(f, "btnAccept")
                                           End Sub)
                    Click(reg, "rbFilterWizard")
                    Assert.IsEmpty(drv.Troubles, drv.ToString())
                End Using
            Finally
                ' Restored in Finally, so later tests run in the culture they started with even if
                ' the wizard step fails.
                Threading.Thread.CurrentThread.CurrentCulture = culture
            End Try
            Assert.AreEqual(1, bs.Count, "day-first regional dates: 4 to 6 March")
            Assert.AreEqual("INC-2", DirectCast(bs(0), DataRowView)("Reference"))
        End Sub
        ''' <summary>
        ''' An associate report added from the register is tied to the incident the register shows.
        ''' </summary>
        <Test>
        Public Sub SafetyAssociateReportIsAddedToTheIncident()
            Dim frm = OpenMain()
            ' The ribbon item swaps the group panel to the associate report screen, which is then
            ' found by type.
            Click(Register(frm), "rbEmployeeReport")
            Dim group = DirectCast(Part(frm, "GroupControl1"), Control)
            Dim rep = group.Controls.OfType(Of BellaVel.ucAssociate)().Single()
            Assert.AreEqual("Associate Report", group.Text)
            Using drv As New Driver
                ' Adding a record asks for confirmation, answered Yes.
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                Click(rep, "rbAddRecord")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            TypeInto(DirectCast(Part(rep, "txtCause"), Control), "Wet floor")
            Click(rep, "rbDBSaveChanges")
            Dim rows = Query("SELECT IncidentID, Cause FROM Associate")
            Assert.AreEqual(1, rows.Rows.Count)
            ' The saved row names IncidentID 1, the seed incident that was current.
            Assert.AreEqual(1, CInt(rows.Rows(0)("IncidentID")))
            Assert.AreEqual("Wet floor", rows.Rows(0)("Cause"))
        End Sub
        ''' <summary>
        ''' Opening workers compensation from an incident makes its claim row, copied from the
        ''' incident, even when the claim window is cancelled.
        ''' </summary>
        <Test>
        Public Sub SafetyClaimIsOpenedFromTheIncident()
            Dim reg = Register(OpenMain())
            Using drv As New Driver
                drv.On("frmClaimEdit", Sub(f) f.DialogResult = DialogResult.Cancel)
                Click(reg, "rbWorkersComp")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Dim rows = Query("SELECT IncidentID, Name, IncReference FROM Compensation")
            Assert.AreEqual(1, rows.Rows.Count)
            ' The claim takes the employee name and the reference of the seed incident.
            Assert.AreEqual("Ann Smith", rows.Rows(0)("Name"))
            Assert.AreEqual("INC-1", rows.Rows(0)("IncReference"))
        End Sub

        ''' <summary>
        ''' Each activity added in the claim window asks for its memo and then its amount, with one
        ''' prompt each.
        ''' </summary>
        <Test>
        Public Sub SafetyClaimActivitiesAreSavedWithOnePromptEach()
            Dim reg = Register(OpenMain())
            ' The append is queued with BeginInvoke, so its prompts open after the step's Busy
            ' flag is cleared and the driver can answer them.
            Dim append As Action(Of Form) = Sub(f)
                                                Dim nav = DirectCast(Part(f, "dataClaims"), DevExpress.XtraEditors.DataNavigator)
                                                f.BeginInvoke(New MethodInvoker(Sub() nav.PerformClick(nav.Buttons.Append)))
                                            End Sub
            Using drv As New Driver
                ' Three rounds of three steps each: append in the claim window, then the memo
                ' prompt, then the amount prompt. A second prompt for the same value would match
                ' no due step, so the run would time out and note it.
                For Each activity As String() In {({"X-ray", "120"}), ({"Physio", "80"}), ({"Brace", "45"})}
                    drv.On("frmClaimEdit", append)
                    drv.On(InputBox, Sub(f) Answer(f, activity(0)))
                    drv.On(InputBox, Sub(f) Answer(f, activity(1)))
                Next
                ' The last step cancels the claim window; ClickLater lets any window that closing
                ' opens be answered too.
                drv.On("frmClaimEdit", Sub(f) ClickLater(f, "btnCancel"))
                Click(reg, "rbWorkersComp")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            ' The inner join keeps only costs whose claim row exists; ordering by CostID follows
            ' the order the activities were entered.
            Dim rows = Query("SELECT CompCosts.ClaimID, recMemo, Amount FROM CompCosts INNER JOIN Compensation ON CompCosts.ClaimID = Compensation.ClaimID ORDER BY CostID")
            Assert.AreEqual("X-ray 120|Physio 80|Brace 45", String.Join("|", rows.Rows.Cast(Of DataRow)().Select(Function(r) r("recMemo") & " " & r("Amount"))))
        End Sub

        <Test>
        Public Sub SafetyClaimScreenAddsPaymentsAndAttachmentsWithOnePromptEach()
            ' A claim for the seed incident, so the claims screen has a current row to add to.
            Exec("INSERT INTO Compensation (IncidentID, Name, ClaimNo, Completed) VALUES (1, 'Ann Smith', 'WC-7', False)")
            Dim claims = ShowGroup(Of BellaVel.ucCompensation)(OpenMain(), "barCompensation")
            Using drv As New Driver
                ' Steps are queued in the same order the navigator clicks below make the windows
                ' appear: two payment prompt pairs, then two attachment windows.
                For Each payment As String() In {({"X-ray", "120"}), ({"Physio", "80"})}
                    drv.On(InputBox, Sub(f) Answer(f, payment(0)))
                    drv.On(InputBox, Sub(f) Answer(f, payment(1)))
                Next
                For Each link As String In {"xray.pdf", "physio.pdf"}
                    drv.On("frmAttachments", Sub(f)
                                                 DirectCast(Part(f, "txtAttachPath"), Control).Text = link
                                                 Click(f, "btnOK")
                                             End Sub)
                Next
                ' These clicks come from the test itself rather than from a step, so they need no
                ' BeginInvoke; each returns once the driver has answered the windows it opened.
                For Each navigator As String In {"dataClaims", "dataClaims", "dataAttachments", "dataAttachments"}
                    Dim nav = DirectCast(Part(claims, navigator), DevExpress.XtraEditors.DataNavigator)
                    nav.PerformClick(nav.Buttons.Append)
                Next
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Dim costs = Query("SELECT recMemo, Amount FROM CompCosts ORDER BY CostID")
            Assert.AreEqual("X-ray 120|Physio 80", String.Join("|", costs.Rows.Cast(Of DataRow)().Select(Function(r) r("recMemo") & " " & r("Amount"))))
            Dim links = Query("SELECT Link, ParentID FROM Attachments ORDER BY AttachID")
            ' Each link is stored with ParentID 1, the claim inserted above.
            Assert.AreEqual("xray.pdf 1|physio.pdf 1", String.Join("|", links.Rows.Cast(Of DataRow)().Select(Function(r) r("Link") & " " & r("ParentID"))))
        End Sub

        ''' <summary>
        ''' An activity whose amount prompt got text that is not a number is left out of the total,
        ''' both in the claim window and on the claims screen.
        ''' </summary>
        <Test>
        Public Sub SafetyClaimTotalLeavesOutAnActivityWithoutAmount()
            Dim frm = OpenMain()
            Dim total As String = ""
            Using drv As New Driver
                ' The second activity's amount prompt is answered with a word, not a number.
                For Each activity As String() In {({"X-ray", "120"}), ({"Phone call", "New"})}
                    drv.On("frmClaimEdit", Sub(f)
                                               Dim nav = DirectCast(Part(f, "dataClaims"), DevExpress.XtraEditors.DataNavigator)
                                               f.BeginInvoke(New MethodInvoker(Sub() nav.PerformClick(nav.Buttons.Append)))
                                           End Sub)
                    drv.On(InputBox, Sub(f) Answer(f, activity(0)))
                    drv.On(InputBox, Sub(f) Answer(f, activity(1)))
                Next
                drv.On("frmClaimEdit", Sub(f)
                                           ' Updating the total opens no window, so it is clicked
                                           ' directly and its result read at once.
                                           Click(f, "btnUpdateTotal")
                                           total = DirectCast(Part(f, "txtClaimAmount"), Control).Text
                                           ClickLater(f, "btnCancel")
                                       End Sub)
                Click(Register(frm), "rbWorkersComp")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            ' Only the 120 of the first activity counts, shown with two decimals.
            Assert.AreEqual("120.00", total)
            ' The claims screen opened afterwards finds the same claim and must work out the same
            ' total.
            Dim claims = ShowGroup(Of BellaVel.ucCompensation)(frm, "barCompensation")
            Click(claims, "btnUpdateTotal")
            Assert.AreEqual("120.00", DirectCast(Part(claims, "txtClaimAmount"), Control).Text, "the claims screen's total")
        End Sub

        ''' <summary>
        ''' Removing payments is written to the database from the claim window, whether it is closed
        ''' or ended with EndEdit, and from the claims screen's navigator.
        ''' </summary>
        <Test>
        Public Sub SafetyRemovedPaymentsAreSaved()
            Exec("INSERT INTO Compensation (IncidentID, Name, ClaimNo, Completed) VALUES (1, 'Ann Smith', 'WC-7', False)")
            For Each memo As String In {"X-ray", "Physio"}
                ' Two payments on claim 1, each of amount 10 and dated today.
                Exec("INSERT INTO CompCosts (ClaimID, RecDate, recMemo, Amount) VALUES (1, ?, ?, 10)", Today, memo)
            Next
            Dim remove As Action(Of Form) = Sub(f)
                                                Dim nav = DirectCast(Part(f, "dataClaims"), DevExpress.XtraEditors.DataNavigator)
                                                ' Queued, so the confirmation the removal asks for
                                                ' opens after the step ends and can be answered.
                                                f.BeginInvoke(New MethodInvoker(Sub() nav.PerformClick(nav.Buttons.Remove)))
                                            End Sub
            ' Stays -1 if the step that reads the count never runs, which fails the assert below.
            Dim left As Integer = -1
            Dim frm = OpenMain()
            ' The claim window: a removal is saved on Close, and the last one by EndEdit.
            Using drv As New Driver
                drv.On("frmClaimEdit", remove)
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                drv.On("frmClaimEdit", Sub(f) ClickLater(f, "btnCancel"))
                Click(Register(frm), "rbWorkersComp")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            ' One of the two payments is gone after cancelling the window.
            Assert.AreEqual(1, Query("SELECT * FROM CompCosts").Rows.Count, "saved on Close")
            Using drv As New Driver
                drv.On("frmClaimEdit", remove)
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                drv.On("frmClaimEdit", Sub(f)
                                           Dim nav = DirectCast(Part(f, "dataClaims"), DevExpress.XtraEditors.DataNavigator)
                                           nav.PerformClick(nav.Buttons.EndEdit)
                                           ' Counted while the window is still open, so the result
                                           ' shows what EndEdit alone wrote.
                                           left = Query("SELECT * FROM CompCosts").Rows.Count
                                           ClickLater(f, "btnCancel")
                                       End Sub)
                Click(Register(frm), "rbWorkersComp")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Assert.AreEqual(0, left, "the only payment's removal is saved by EndEdit")
            ' The claims screen's navigator, the same way.
            Exec("INSERT INTO CompCosts (ClaimID, RecDate, recMemo, Amount) VALUES (1, ?, 'Crutches', 10)", Today)
            Dim claims = ShowGroup(Of BellaVel.ucCompensation)(frm, "barCompensation")
            Using drv As New Driver
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                Dim nav = DirectCast(Part(claims, "dataClaims"), DevExpress.XtraEditors.DataNavigator)
                ' Clicked from the test itself; the confirmation is answered by this block's
                ' single step.
                nav.PerformClick(nav.Buttons.Remove)
                nav.PerformClick(nav.Buttons.EndEdit)
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Assert.AreEqual(0, Query("SELECT * FROM CompCosts").Rows.Count, "the claims screen's EndEdit")
        End Sub

        ''' <summary>
        ''' When the database refuses an organization delete, the user is told and the organization
        ''' stays listed and stored.
        ''' </summary>
        <Test>
        Public Sub SafetyRefusedOrganizationDeleteIsShownAndKept()
            Exec("INSERT INTO Compensation (IncidentID, Name, ClaimNo, Completed) VALUES (1, 'Ann Smith', 'WC-7', False)")
            Exec("INSERT INTO Organizations (Organization, OrganizationType) VALUES ('Acme Insurance', 0)")
            Dim claims = ShowGroup(Of BellaVel.ucCompensation)(OpenMain(), "barCompensation")
            Dim said As String = "", shown As Integer = -1
            Using drv As New Driver
                drv.On("frmOrganizations", Sub(f)
                                               ' Another user changes it meanwhile, so the database refuses this user's delete.
                                               Exec("UPDATE Organizations SET PhoneNo = '555 0100'")
                                               Dim nav = DirectCast(Part(f, "dataOrganizations"), DevExpress.XtraEditors.DataNavigator)
                                               f.BeginInvoke(New MethodInvoker(Sub() nav.PerformClick(nav.Buttons.Remove)))
                                           End Sub)
                ' The first message confirms the delete; the second reports the failure and its
                ' text is kept.
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                drv.On("MessageBoxForm", Sub(f)
                                             ' The message text is read from the message window's
                                             ' private field msgbox_text by reflection.
                                             said = CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
                                             f.DialogResult = DialogResult.OK
                                         End Sub)
                drv.On("frmOrganizations", Sub(f)
                                               ' Rows still shown in the window after the refusal.
                                               shown = Source(f, "bsOrganizations").Count
                                               ClickLater(f, "btnCancel")
                                           End Sub)
                ' An EditorButton passed to PerformClick acts as a press of the box's button,
                ' which opens the organizations window.
                DirectCast(Part(claims, "txtInsCarrier"), DevExpress.XtraEditors.ButtonEdit).PerformClick(New DevExpress.XtraEditors.Controls.EditorButton())
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            ' ADO.NET's concurrency error names the DeleteCommand, so seeing that word shows the
            ' refusal was passed on to the user.
            StringAssert.Contains("DeleteCommand", said, "the refusal is shown")
            Assert.AreEqual(1, shown, "the refused organization stays listed")
            Assert.AreEqual(1, Query("SELECT * FROM Organizations").Rows.Count)
        End Sub

        ''' <summary>
        ''' The claims group shows its caption and lists the one stored claim.
        ''' </summary>
        <Test>
        Public Sub SafetyClaimsListShowsTheClaims()
            Exec("INSERT INTO Compensation (IncidentID, Name, ClaimNo, Completed) VALUES (1, 'Ann Smith', 'WC-7', False)")
            Dim frm = OpenMain()
            Dim claims = ShowGroup(Of BellaVel.ucCompensation)(frm, "barCompensation")
            Assert.AreEqual("Workers Compensation Claims", DirectCast(Part(frm, "GroupControl1"), Control).Text)
            Assert.AreEqual(1, Source(claims, "bsCompensation").Count)
        End Sub
        ''' <summary>
        ''' The inspections screen lists only the inspections that are not completed.
        ''' </summary>
        <Test>
        Public Sub SafetyInspectionsListShowsOpenInspections()
            ' One inspection with status 0, and one with status 2 that the screen should filter
            ' out.
            Exec("INSERT INTO Inspections (Reference, Description, StartDate, Status, Generated, RecurranceInfo) VALUES ('INS-1', 'Fire exits', ?, 0, False, 'None')", Today.AddDays(-10))
            Exec("INSERT INTO Inspections (Reference, Description, StartDate, Status, Generated, RecurranceInfo) VALUES ('INS-0', 'Ladders', ?, 2, False, 'None')", Today.AddDays(-40))
            Dim frm = OpenMain()
            Dim nav = DirectCast(Part(frm, "NavBarControl1"), DevExpress.XtraNavBar.NavBarControl)
            ' A driver with no steps: any modal window that opens while the group changes is noted
            ' and closed, which fails the test.
            Using drv As New Driver
                nav.ActiveGroup = nav.Groups.Cast(Of DevExpress.XtraNavBar.NavBarGroup)().First(Function(g) g.Name = "barInspections")
                Application.DoEvents()
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Dim group = DirectCast(Part(frm, "GroupControl1"), Control)
            Assert.AreEqual("Safety Inspections", group.Text)
            Dim list = group.Controls.OfType(Of BellaVel.ucInspections)().Single()
            Dim bs = Source(list, "bsInspections")
            Assert.AreEqual(1, bs.Count, "completed inspections are filtered out")
            Assert.AreEqual("INS-1", DirectCast(bs(0), DataRowView)("Reference"))
        End Sub
        ''' <summary>
        ''' A task added through the task editor is stored, listed and printed with normal priority.
        ''' </summary>
        <Test>
        Public Sub SafetyTaskIsAddedThroughTheTaskEditor()
            Dim tasks = ShowGroup(Of BellaVel.ucTasksList)(OpenMain(), "barTaskList")
            Using drv As New Driver
                drv.On("frmTaskEdit", Sub(f)
                                          TypeInto(DirectCast(Part(f, "txtSubject"), Control), "Replace guard rail")
                                          Click(f, "btnOK")
                                      End Sub)
                ' The editor is answered by typing a subject and clicking OK, which saves the
                ' task.
                Click(tasks, "rbAddNew")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Dim rows = Query("SELECT Subject, Completed FROM SafetyTasks")
            Assert.AreEqual(1, rows.Rows.Count)
            Assert.AreEqual("Replace guard rail", rows.Rows(0)("Subject"))
            ' The list screen shows the new task without being reloaded by the test.
            Assert.AreEqual(1, Source(tasks, "bsSafetyTasks").Count)
            Dim text As String = ""
            Using drv As New Driver
                drv.On("frmPrintPreview", Sub(f) text = PreviewText(f))
                Click(tasks, "rbPreview")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            StringAssert.Contains("Replace guard rail", text, "the task is printed")
            StringAssert.Contains("Normal", text, "a new task has normal priority")
        End Sub

        ''' <summary>
        ''' A witness report added from the register is tied to the seed incident and printed.
        ''' </summary>
        <Test>
        Public Sub SafetyWitnessReportIsAddedToTheIncident()
            Dim frm = OpenMain()
            Click(Register(frm), "rbWitnessReports")
            Dim group = DirectCast(Part(frm, "GroupControl1"), Control)
            Dim rep = group.Controls.OfType(Of BellaVel.ucWitness)().Single()
            Assert.AreEqual("Witness Report", group.Text)
            Using drv As New Driver
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                ' Adding asks for confirmation, answered Yes; the name is typed after the window
                ' closes.
                Click(rep, "rbAddNew")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            TypeInto(DirectCast(Part(rep, "txtWitnessName"), Control), "Cy Young")
            Click(rep, "rbSaveChanges")
            Dim rows = Query("SELECT IncidentID, WitnessName FROM Witness")
            Assert.AreEqual(1, rows.Rows.Count)
            Assert.AreEqual(1, CInt(rows.Rows(0)("IncidentID")))
            Assert.AreEqual("Cy Young", rows.Rows(0)("WitnessName"))
            Dim text As String = ""
            Using drv As New Driver
                drv.On("frmPrintPreview", Sub(f) text = PreviewText(f))
                Click(rep, "rbPrintPreview")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            StringAssert.Contains("Cy Young", text, "the witness report is printed")
        End Sub

        ''' <summary>
        ''' An insurance carrier made in the organizations window is stored and picked for the claim
        ''' by name and ID.
        ''' </summary>
        <Test>
        Public Sub SafetyInsuranceCarrierIsAddedAndPickedForTheClaim()
            Exec("INSERT INTO Compensation (IncidentID, Name, ClaimNo, Completed) VALUES (1, 'Ann Smith', 'WC-7', False)")
            Dim claims = ShowGroup(Of BellaVel.ucCompensation)(OpenMain(), "barCompensation")
            Using drv As New Driver
                drv.On("frmOrganizations", Sub(f)
                                               Dim nav = DirectCast(Part(f, "dataOrganizations"), DevExpress.XtraEditors.DataNavigator)
                                               ' Append starts a new row, the name is typed into
                                               ' it, and EndEdit commits it before OK picks it.
                                               nav.PerformClick(nav.Buttons.Append)
                                               TypeInto(DirectCast(Part(f, "txtOrganization"), Control), "Acme Insurance")
                                               nav.PerformClick(nav.Buttons.EndEdit)
                                               Click(f, "btnOK")
                                           End Sub)
                Dim box = DirectCast(Part(claims, "txtInsCarrier"), DevExpress.XtraEditors.ButtonEdit)
                box.PerformClick(New DevExpress.XtraEditors.Controls.EditorButton())
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Click(claims, "rbSaveChanges")
            Dim orgs = Query("SELECT UniqueID, Organization, OrganizationType FROM Organizations")
            Assert.AreEqual(1, orgs.Rows.Count)
            Assert.AreEqual("Acme Insurance", orgs.Rows(0)("Organization"))
            ' The new organization is stored with type 0, which the test names as an insurance
            ' carrier.
            Assert.AreEqual(0, CInt(orgs.Rows(0)("OrganizationType")), "an insurance carrier")
            Dim claim = Query("SELECT InsCarrier, CarrierID FROM Compensation").Rows(0)
            Assert.AreEqual("Acme Insurance", claim("InsCarrier"))
            ' The claim's CarrierID matches the organization's own key.
            Assert.AreEqual(CInt(orgs.Rows(0)("UniqueID")), CInt(claim("CarrierID")))
        End Sub

        ''' <summary>
        ''' Each quick-assign list gets a new entry, which is picked into the incident and saved
        ''' both in the list table and in the incident's field.
        ''' </summary>
        <Test>
        Public Sub SafetyQuickAssignEntriesAreAddedAndPicked()
            Dim reg = Register(OpenMain())
            ' The button of each list, the box that shows the pick, the incident's field, the list's ItemType and the entry.
            Dim picks = {({"txtInjuries", "txtInjuries", "Injuries", "1502", "Sprained wrist"}), ({"txtPosition", "txtPosition", "JobTitle", "1508", "Fitter"}),
                         ({"btnRootCause", "cboRootCause", "RootCause", "1504", "Wet floor"})}
            ' For each list, four steps: add new, name the entry, OK, and confirm.
            For Each pick In picks
                Using drv As New Driver
                    ' The add button opens a prompt, so it is clicked later to let the driver
                    ' answer it.
                    drv.On("frmIssueAssign", Sub(f) ClickLater(f, "btnAddNew"))
                    drv.On(InputBox, Sub(f) Answer(f, pick(4)))
                    drv.On("frmIssueAssign", Sub(f) ClickLater(f, "btnOK"))
                    drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                    ' The root cause list opens from a plain button; the others open from the
                    ' button of a ButtonEdit box.
                    If pick(0) = "btnRootCause" Then
                        Click(reg, pick(0))
                    Else
                        DirectCast(Part(reg, pick(0)), DevExpress.XtraEditors.ButtonEdit).PerformClick(New DevExpress.XtraEditors.Controls.EditorButton())
                    End If
                    Assert.IsEmpty(drv.Troubles, drv.ToString())
                End Using
                ' The box shows the picked entry as soon as the windows close; the message names
                ' the button used.
                Assert.AreEqual(pick(4), DirectCast(Part(reg, pick(1)), Control).Text, pick(0))
            Next
            Click(reg, "rbSaveChanges")
            Dim row = Query("SELECT * FROM Incidents").Rows(0)
            For Each pick In picks
                ' ItemType is joined into the SQL as the numeral from the table above, which finds
                ' each list's stored entry.
                Assert.AreEqual(pick(4), Query("SELECT QItem FROM QuickAssign WHERE ItemType = " & pick(3)).Rows(0)(0), pick(3))
                Assert.AreEqual(pick(4), row(pick(2)), pick(2))
            Next
        End Sub

        ''' <summary>An employee in the main database, as the employee lookups list them.</summary>
        Private Sub AddEmployee()
            ' Goes to the main database, where employee lookups read; the five values fill the
            ' placeholders in order.
            JetTestDb.Exec(BellaVel.modGeneralFunctions.connMain, "INSERT INTO Employees (Name, Reference, Crew, JobTitle, HireDate) VALUES (?, ?, ?, ?, ?)", "Bob Jones", "E-7", "Night", "Fitter", "3/1/2020")
            ' The lookup module keeps its own connection field, which is pointed at the same
            ' temporary main database.
            zalsaRex.modLookups.connMain = BellaVel.modGeneralFunctions.connMain
        End Sub

        ''' <summary>
        ''' Each signature button picks the only employee, fills its box, and sets the matching date
        ''' field to today where there is one.
        ''' </summary>
        <Test>
        Public Sub SafetySignaturesArePickedFromTheEmployees()
            AddEmployee()
            Dim reg = Register(OpenMain())
            ' The button, the box that shows the name, the name's field and the date's field.
            Dim signs = {({"btnInvestigated", "txtInvestigated", "InvestigateBy", "InvestDate"}), ({"btnTeamLeader", "txtTeamLeader", "Supervisor", "SuperDate"}),
                         ({"btnEmployee", "txtEmployee", "Employee", "EmployDate"}), ({"btnCoordinator", "txtCoordinator", "Coordinator", "CoordDate"}),
                         ({"btnManager", "txtManager", "PlantManager", "ManagerDate"}), ({"btnMadeAssignment", "txtMadeAssignment", "MadeAssignment", ""}),
                         ({"txtWitness", "txtWitness", "Witness", ""})}
            For Each sign In signs
                Using drv As New Driver
                    ' With one employee in the list, Accept picks that employee.
                    drv.On("frmEmployLook", Sub(f) Click(f, "btnAccept"))
                    ' The witness opens from the button of a ButtonEdit box; the others from plain
                    ' buttons.
                    If sign(0) = "txtWitness" Then
                        DirectCast(Part(reg, sign(0)), DevExpress.XtraEditors.ButtonEdit).PerformClick(New DevExpress.XtraEditors.Controls.EditorButton())
                    Else
                        Click(reg, sign(0))
                    End If
                    Assert.IsEmpty(drv.Troubles, drv.ToString())
                End Using
                Assert.AreEqual("Bob Jones", DirectCast(Part(reg, sign(1)), Control).Text, sign(0))
            Next
            Click(reg, "rbSaveChanges")
            Dim row = Query("SELECT * FROM Incidents").Rows(0)
            For Each sign In signs
                Assert.AreEqual("Bob Jones", row(sign(2)), sign(2))
                ' An empty fourth entry means that field has no date to check.
                If sign(3) <> "" Then Assert.AreEqual(Today, CDate(row(sign(3))).Date, sign(3))
            Next
        End Sub

        ''' <summary>
        ''' Picking the injured employee fills name, reference, shift and position, and saves those
        ''' along with the employee's ID and hire date.
        ''' </summary>
        <Test>
        Public Sub SafetyInjuredEmployeeIsPickedFromTheEmployees()
            AddEmployee()
            Dim reg = Register(OpenMain())
            Using drv As New Driver
                drv.On("frmEmployLook", Sub(f) Click(f, "btnAccept"))
                Click(reg, "btnEmployeeLookup")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            ' Shown at once in the four boxes, in this order.
            Assert.AreEqual("Bob Jones|E-7|Night|Fitter", String.Join("|", {"txtEmployeeName", "txtReference", "txtShift", "txtPosition"}.Select(Function(n) DirectCast(Part(reg, n), Control).Text)))
            Click(reg, "rbSaveChanges")
            Dim row = Query("SELECT EmployName, EmployRef, EmployID, Shift, JobTitle, HireDate FROM Incidents").Rows(0)
            ' ItemArray follows the SELECT column order; dates are written as yyyy-MM-dd so the
            ' result does not depend on the culture. The ID is 1 because this is the first row in
            ' a fresh Employees table.
            Assert.AreEqual("Bob Jones|E-7|1|Night|Fitter|2020-03-01", String.Join("|", row.ItemArray.Select(Function(v) If(TypeOf v Is Date, CDate(v).ToString("yyyy-MM-dd"), v.ToString()))))
        End Sub

        <Test>
        Public Sub SafetyAssetIsPickedForTheIncident()
            ' One in-service asset in the main database, for the asset lookup.
            JetTestDb.Exec(BellaVel.modGeneralFunctions.connMain, "INSERT INTO Equipment (Description, Reference, Inservice) VALUES ('Forklift 3', 'F-3', True)")
            zalsaRex.modLookups.connMain = BellaVel.modGeneralFunctions.connMain
            Dim reg = Register(OpenMain())
            Using drv As New Driver
                drv.On("frmAssetsLook", Sub(f)
                                            ' The first, and only, asset row is made current
                                            ' before Accept.
                                            Source(f, "bsAssets").Position = 0
                                            Click(f, "btnAccept")
                                        End Sub)
                DirectCast(Part(reg, "txtEquipment"), DevExpress.XtraEditors.ButtonEdit).PerformClick(New DevExpress.XtraEditors.Controls.EditorButton())
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Assert.AreEqual("Forklift 3", DirectCast(Part(reg, "txtEquipment"), Control).Text)
            Click(reg, "rbSaveChanges")
            Dim row = Query("SELECT EquipID, EquipName FROM Incidents").Rows(0)
            ' The incident stores the asset's key as read from the main database.
            Assert.AreEqual(JetTestDb.Query(BellaVel.modGeneralFunctions.connMain, "SELECT EquipID FROM Equipment").Rows(0)(0), row("EquipID"))
            Assert.AreEqual("Forklift 3", row("EquipName"))
        End Sub

        ''' <summary>
        ''' Moving to the first incident shows its fields, its reference and position, and disables
        ''' the move-first item.
        ''' </summary>
        <Test>
        Public Sub SafetyMoveFirstShowsTheFirstIncident()
            Exec("INSERT INTO Incidents (Reference, EmployName, IncDate, Location, IncType, WorkStatus, TreatmentType, JobProcedures, Serverity, Probability) VALUES (?, ?, ?, ?, 0, 0, 0, 0, 0, 0)",
                 "INC-2", "Cy Young", New Date(2026, 3, 3), "Shop")
            Dim reg = Register(OpenMain())
            ' Moving last shows the second incident's employee, so the later move back can be
            ' seen.
            Click(reg, "rbDBMoveLast")
            Assert.AreEqual("Cy Young", DirectCast(Part(reg, "txtEmployeeName"), Control).Text)
            Click(reg, "rbDBMoveFirst")
            Assert.AreEqual("Ann Smith|Yard", DirectCast(Part(reg, "txtEmployeeName"), Control).Text & "|" & DirectCast(Part(reg, "txtLocation"), Control).Text)
            ' The two bar labels show the reference and the position among the two incidents.
            Assert.AreEqual("INC-1|Record 1 of 2", DirectCast(Part(reg, "lblCurrentRecord"), DevExpress.XtraBars.BarItem).Caption & "|" & DirectCast(Part(reg, "lblRecordxOFx"), DevExpress.XtraBars.BarItem).Caption)
            Assert.IsFalse(DirectCast(Part(reg, "rbDBMoveFirst"), DevExpress.XtraBars.BarItem).Enabled, "already on the first")
        End Sub

        ''' <summary>
        ''' An employee picked for the second incident shows in its box straight away.
        ''' </summary>
        <Test>
        Public Sub SafetyEmployeePickShowsAtOnce()
            ' An employee with only a name, enough for the lookup to list.
            JetTestDb.Exec(BellaVel.modGeneralFunctions.connMain, "INSERT INTO Employees (Name) VALUES (?)", "Bob Jones")
            zalsaRex.modLookups.connMain = BellaVel.modGeneralFunctions.connMain
            Exec("INSERT INTO Incidents (Reference, EmployName, IncDate, Location, IncType, WorkStatus, TreatmentType, JobProcedures, Serverity, Probability) VALUES (?, ?, ?, ?, 0, 0, 0, 0, 0, 0)",
                 "INC-2", "Cy Young", New Date(2026, 3, 3), "Shop")
            Dim reg = Register(OpenMain())
            ' The second incident, as picked in the register's grid.
            Source(reg, "bsIncidents").Position = 1
            Using drv As New Driver
                drv.On("frmEmployLook", Sub(f) Click(f, "btnAccept"))
                Click(reg, "btnInvestigated")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Assert.AreEqual("Bob Jones", DirectCast(Part(reg, "txtInvestigated"), Control).Text)
        End Sub

        ''' <summary>
        ''' Xlib calls from the native X11 library, used to ask the display which window is on top
        ''' at a point.
        ''' </summary>
        Private Declare Function XOpenDisplay Lib "libX11.so.6" (ByVal name As IntPtr) As IntPtr
        Private Declare Function XCloseDisplay Lib "libX11.so.6" (ByVal display As IntPtr) As Integer
        Private Declare Function XTranslateCoordinates Lib "libX11.so.6" (ByVal display As IntPtr, ByVal src As IntPtr, ByVal dest As IntPtr, ByVal x As Integer, ByVal y As Integer, ByRef destX As Integer, ByRef destY As Integer, ByRef child As IntPtr) As Boolean

        ''' <summary>What a user sees in the middle of a panel: the control whose window is on top there on the display.</summary>
        Private Shared Function SeenIn(ByVal panel As Control) As Control
            ' A zero pointer opens the default display, the one named by the DISPLAY environment
            ' variable.
            Dim display As IntPtr = XOpenDisplay(IntPtr.Zero)
            Dim x, y As Integer
            Dim child As IntPtr
            ' The frame window on top there, then its inner window, which is the control's handle under Mono.
            XTranslateCoordinates(display, panel.Handle, panel.Handle, panel.Width \ 2, panel.Height \ 2, x, y, child)
            ' A second translation into that child window gives the window nested inside it at the
            ' same point.
            XTranslateCoordinates(display, panel.Handle, child, panel.Width \ 2, panel.Height \ 2, x, y, child)
            ' The display is closed once the window handle has been read.
            XCloseDisplay(display)
            ' Maps the native window handle back to the control that owns it.
            Return Control.FromHandle(child)
        End Function

        ''' <summary>
        ''' Each navigation group shows its own screen on top of the display, including when a group
        ''' is shown a second time.
        ''' </summary>
        <Test>
        Public Sub SafetyGroupsEachShowTheirScreen()
            Dim frm = OpenMain()
            Dim nav = DirectCast(Part(frm, "NavBarControl1"), DevExpress.XtraNavBar.NavBarControl)
            Dim group = DirectCast(Part(frm, "GroupControl1"), Control)
            ' Each group of the navigation bar and the screen it shows, the register shown twice.
            For Each shown As String() In {({"barCompensation", "ucCompensation"}), ({"barIncidents", "ucIncidents"}), ({"barInspections", "ucInspections"}),
                                           ({"barTaskList", "ucTasksList"}), ({"barIncidents", "ucIncidents"}), ({"barCompensation", "ucCompensation"})}
                nav.ActiveGroup = nav.Groups.Cast(Of DevExpress.XtraNavBar.NavBarGroup)().First(Function(g) g.Name = shown(0))
                Application.DoEvents()
                ' Checks what is seen on the display, not just membership in Controls, so a screen
                ' hidden behind another fails.
                Assert.AreEqual(shown(1), SeenIn(group).GetType().Name, shown(0))
            Next
        End Sub

        ''' <summary>
        ''' The help item of two screens looks for the safety help file in the program's folder and
        ''' names that path in the error.
        ''' </summary>
        <Test>
        Public Sub SafetyHelpIsLookedForInTheProgramFolder()
            Dim frm = OpenMain()
            Dim said As New List(Of String)
            ' The register, and then the inspections screen, each have their own help item.
            For Each screen As Control In {Register(frm), ShowGroup(Of BellaVel.ucInspections)(frm, "barInspections")}
                Using drv As New Driver
                    drv.On("MessageBoxForm", Sub(f)
                                                 said.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                                                 f.DialogResult = DialogResult.OK
                                             End Sub)
                    Click(screen, "rbHelp")
                    Assert.IsEmpty(drv.Troubles, drv.ToString())
                End Using
            Next
            ' The expected path: the folder holding the program's assembly, then HelpFiles, then
            ' the PDF name.
            Dim help As String = Path.Combine(Path.GetDirectoryName(GetType(BellaVel.frmBellaVel).Assembly.Location), "HelpFiles", "Safety Management.pdf")
            Assert.AreEqual(2, said.Count)
            For Each text As String In said
                ' The path follows a line break at the end of the message text.
                StringAssert.EndsWith(vbCrLf & help, text, "no help file ships: the launch error names the file looked for")
            Next
        End Sub

        ''' <summary>
        ''' Generating recurring inspections adds the weekly copies up to the chosen range, lists
        ''' and previews them, and gives each its own reference.
        ''' </summary>
        <Test>
        Public Sub SafetyRecurringInspectionsAreGenerated()
            Dim list = ShowGroup(Of BellaVel.ucInspections)(OpenMain(), "barInspections")
            ' A weekly inspection that started 21 days ago.
            Exec("INSERT INTO Inspections (Reference, Description, StartDate, Status, Generated, RecurranceInfo) VALUES ('INS-1', 'Fire exits', ?, 0, False, 'Weekly')", Today.AddDays(-21))
            Dim shown As Integer = -1
            Dim text As String = ""
            Using drv As New Driver
                ' Generate opens the date range window, so it is clicked later.
                drv.On("frmInspectGenerate", Sub(f) ClickLater(f, "btnGenerate"))
                drv.On("frmDateRange", Sub(f)
                                           DirectCast(Part(f, "dateStart"), DevExpress.XtraEditors.DateEdit).EditValue = Today
                                           ' The range runs from today to 14 days ahead.
                                           DirectCast(Part(f, "dateEnd"), DevExpress.XtraEditors.DateEdit).EditValue = Today.AddDays(14)
                                           Click(f, "btnOK")
                                       End Sub)
                drv.On("frmInspectGenerate", Sub(f)
                                                 ' Inspections the window lists after generating,
                                                 ' read before the preview is opened.
                                                 shown = Source(f, "bsInspections").Count
                                                 ClickLater(f, "btnPreviewSelected")
                                             End Sub)
                drv.On("frmPrintPreview", Sub(f) text = PreviewText(f))
                drv.On("frmInspectGenerate", Sub(f) f.DialogResult = DialogResult.Cancel)
                Click(list, "rbGenerate")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            ' Weekly from three weeks back: each of the four runs, a month further past the chosen
            ' start, adds the next week's copy.
            Dim rows = Query("SELECT Reference, StartDate, Generated, Status, Description FROM Inspections ORDER BY StartDate")
            ' For i from 0 to 4, the dates are today plus 7i minus 21: days -21, -14, -7, 0 and
            ' +7.
            Assert.AreEqual(5, rows.Rows.Count)
            For i As Integer = 0 To 4
                Assert.AreEqual(Today.AddDays(7 * i - 21), CDate(rows.Rows(i)("StartDate")).Date)
                ' The first four rows are marked Generated; the +7 copy is not.
                Assert.AreEqual(i < 4, CBool(rows.Rows(i)("Generated")), "each one but the last has its copy")
                Assert.AreEqual("Fire exits", rows.Rows(i)("Description"))
            Next
            Assert.AreEqual(5, rows.Rows.Cast(Of DataRow)().Select(Function(r) r("Reference").ToString()).Distinct().Count(), "each copy has its own reference")
            ' Of the five, only today's and the one at +7 fall within the range from today to 14
            ' days ahead.
            Assert.AreEqual(2, shown, "the window lists the inspections of the chosen dates, past their start")
            StringAssert.Contains("Fire exits", text, "a copy without a checklist is previewed")
        End Sub

        ''' <summary>
        ''' A checklist is built with one group and one item, chosen for an inspection, then deleted
        ''' along with its groups and items.
        ''' </summary>
        <Test>
        Public Sub SafetyChecklistIsBuiltAndDeleted()
            Exec("INSERT INTO Inspections (Reference, Description, StartDate, Status, Generated, RecurranceInfo) VALUES ('INS-1', 'Fire exits', ?, 0, False, 'None')", Today)
            Dim list = ShowGroup(Of BellaVel.ucInspections)(OpenMain(), "barInspections")
            Using drv As New Driver
                ' Steps in order: append in the list window, the name prompt, OK in the list
                ' window, then the items window.
                drv.On("frmInspectList", Sub(f)
                                             Dim nav = DirectCast(Part(f, "dataControl"), DevExpress.XtraEditors.DataNavigator)
                                             f.BeginInvoke(New MethodInvoker(Sub() nav.PerformClick(nav.Buttons.Append)))
                                         End Sub)
                drv.On(InputBox, Sub(f) Answer(f, "Fire safety"))
                drv.On("frmInspectList", Sub(f) ClickLater(f, "btnOK"))
                drv.On("frmInspectItems", Sub(f)
                                              ' Adding a group puts its grid cell in edit mode,
                                              ' which TypeInCell needs.
                                              Click(f, "btnAddGroup")
                                              TypeInCell(DirectCast(Part(f, "gridGroups"), DataGridView), "Exits")
                                              Click(f, "btnAddItem")
                                              TypeInCell(DirectCast(Part(f, "gridItems"), DataGridView), "Exit signs lit")
                                              ' Saved first; cancelling then closes the window.
                                              Click(f, "btnSave")
                                              f.DialogResult = DialogResult.Cancel
                                          End Sub)
                Click(list, "rbEditInspection")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Assert.AreEqual("Fire safety", Query("SELECT Description FROM InspectList").Rows(0)(0))
            ' The join pairs the one group with its one item.
            Dim saved = Query("SELECT InspectGroups.ListID, InspectGroups.Description AS GroupName, InspectItems.Description AS Item FROM InspectGroups INNER JOIN InspectItems ON InspectItems.GroupID = InspectGroups.GroupID")
            Assert.AreEqual(1, saved.Rows.Count)
            Assert.AreEqual("Exits", saved.Rows(0)("GroupName"))
            Assert.AreEqual("Exit signs lit", saved.Rows(0)("Item"))
            ' The checklist is chosen for the inspection.
            Using drv As New Driver
                drv.On("frmInspectList", Sub(f) ClickLater(f, "btnOK"))
                ' The selection button sits on a tab page, which is shown first.
                ShowPageOf(DirectCast(Part(list, "btnSelectInspections"), Control))
                Click(list, "btnSelectInspections")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            ' Saving writes the chosen list's ID and name to the inspection.
            Click(list, "rbSaveChanges")
            Dim chosen = Query("SELECT ListID, ListName FROM Inspections").Rows(0)
            Assert.AreEqual("Fire safety", chosen("ListName"))
            ' The inspection's ListID is the same as the groups' ListID.
            Assert.AreEqual(saved.Rows(0)("ListID"), chosen("ListID"))
            ' Deleting the checklist takes its groups and their items.
            Using drv As New Driver
                drv.On("frmInspectList", Sub(f)
                                             Dim nav = DirectCast(Part(f, "dataControl"), DevExpress.XtraEditors.DataNavigator)
                                             ' Queued, so the delete confirmation opens after the
                                             ' step ends and can be answered.
                                             f.BeginInvoke(New MethodInvoker(Sub() nav.PerformClick(nav.Buttons.Remove)))
                                         End Sub)
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                drv.On("frmInspectList", Sub(f) ClickLater(f, "btnCancel"))
                Click(list, "rbEditInspection")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            ' All three tables are empty: the checklist, its groups and their items.
            Assert.AreEqual(0, Query("SELECT * FROM InspectList").Rows.Count)
            Assert.AreEqual(0, Query("SELECT * FROM InspectGroups").Rows.Count)
            Assert.AreEqual(0, Query("SELECT * FROM InspectItems").Rows.Count)
        End Sub

        ''' <summary>
        ''' The inspection report, and then the filter wizard, select inspections by status.
        ''' </summary>
        <Test>
        Public Sub SafetyInspectionReportAndFilterWizardSelectByStatus()
            ' One inspection with status 0 and one with status 2, both dated today.
            Exec("INSERT INTO Inspections (Reference, Description, StartDate, Status, Generated, RecurranceInfo) VALUES ('INS-1', 'Fire exits', ?, 0, False, 'None')", Today)
            Exec("INSERT INTO Inspections (Reference, Description, StartDate, Status, Generated, RecurranceInfo) VALUES ('INS-0', 'Ladders', ?, 2, False, 'None')", Today)
            Dim list = ShowGroup(Of BellaVel.ucInspections)(OpenMain(), "barInspections")
            Dim text As String = ""
            Using drv As New Driver
                drv.On("frmInspectRpt", Sub(f)
                                            ' Status index 1 with all dates prints the status-0
                                            ' inspection and not the status-2 one.
                                            DirectCast(Part(f, "cboStatus"), DevExpress.XtraEditors.ComboBoxEdit).SelectedIndex = 1
                                            DirectCast(Part(f, "ckUseAllDates"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                            Click(f, "btnAccept")
                                        End Sub)
                drv.On("frmPrintPreview", Sub(f) text = PreviewText(f))
                Click(list, "rbInspectReport")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            StringAssert.Contains("Fire exits", text)
            StringAssert.DoesNotContain("Ladders", text, "only the ready inspections")
            Using drv As New Driver
                drv.On("frmInspectRpt", Sub(f)
                                            ' Status index 3 leaves the register with only the
                                            ' status-2 inspection.
                                            DirectCast(Part(f, "cboStatus"), DevExpress.XtraEditors.ComboBoxEdit).SelectedIndex = 3
                                            DirectCast(Part(f, "ckUseAllDates"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                            Click(f, "btnAccept")
                                        End Sub)
                Click(list, "rbFilterWizard")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            Dim bs = Source(list, "bsInspections")
            Assert.AreEqual(1, bs.Count, "the completed inspections")
            Assert.AreEqual("INS-0", DirectCast(bs(0), DataRowView)("Reference"))
        End Sub

        ''' <summary>
        ''' The report wizard charts incidents by type and prints the chart's report.
        ''' </summary>
        <Test>
        Public Sub SafetyReportWizardChartsIncidentsByType()
            ' A second incident of type 6, dated today; the seed is of type 0.
            Exec("INSERT INTO Incidents (Reference, EmployName, IncDate, IncType, WorkStatus, TreatmentType, JobProcedures, Serverity, Probability) VALUES ('INC-2', 'Di', ?, 6, 0, 0, 0, 0, 0)", Today)
            Dim reg = Register(OpenMain())
            Dim points As New List(Of DevExpress.XtraCharts.SeriesPoint)
            Dim text As String = ""
            Using drv As New Driver
                drv.On("frmIncReport", Sub(f)
                                           ' Sort index 1 with all dates leads to the by-type
                                           ' chart.
                                           DirectCast(Part(f, "cboSorts"), DevExpress.XtraEditors.ComboBoxEdit).SelectedIndex = 1
                                           DirectCast(Part(f, "ckUseAllDates"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                           Click(f, "btnAccept")
                                       End Sub)
                drv.On("frmChart", Sub(f)
                                       ' The points are copied before the chart is closed, so they
                                       ' stay after the window is gone.
                                       points.AddRange(DirectCast(Part(f, "Chart1"), DevExpress.XtraCharts.ChartControl).Series(0).Points)
                                       ' Closing the chart is followed by the preview, which the
                                       ' next step answers.
                                       Click(f, "rbClose")
                                   End Sub)
                drv.On("frmPrintPreview", Sub(f) text = PreviewText(f))
                Click(reg, "rbReportWizard")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            ' Eight points, one per type; the seed counts as First Aid and the type-6 incident as
            ' Hazard ID, one each.
            Assert.AreEqual(8, points.Count, "every incident type")
            Assert.AreEqual(1.0, points.Single(Function(p) p.Argument = "First Aid").Value)
            Assert.AreEqual(1.0, points.Single(Function(p) p.Argument = "Hazard ID").Value, "type 6 as the incident screens enter it")
            StringAssert.Contains("Incidents by Types", text)
            StringAssert.Contains("Hazard ID", text)
        End Sub

        ''' <summary>
        ''' The fields report groups incidents by location, first over all dates and then over its
        ''' default dates.
        ''' </summary>
        <Test>
        Public Sub SafetyFieldsReportGroupsIncidentsByLocation()
            ' A second incident in the same location, dated today.
            Exec("INSERT INTO Incidents (Reference, EmployName, IncDate, Location, IncType, WorkStatus, TreatmentType, JobProcedures, Serverity, Probability) VALUES ('INC-2', 'Di', ?, 'Yard', 1, 0, 0, 0, 0, 0)", Today)
            Dim reg = Register(OpenMain())
            Dim points As New List(Of DevExpress.XtraCharts.SeriesPoint)
            Dim text As String = ""
            Using drv As New Driver
                drv.On("frmFieldsReport", Sub(f)
                                              DirectCast(Part(f, "listFields"), ListBox).SelectedIndex = 1
                                              DirectCast(Part(f, "ckUseAllDates"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                              Click(f, "btnAccept")
                                          End Sub)
                drv.On("frmChart", Sub(f)
                                       points.AddRange(DirectCast(Part(f, "Chart1"), DevExpress.XtraCharts.ChartControl).Series(0).Points)
                                       Click(f, "rbClose")
                                   End Sub)
                drv.On("frmPrintPreview", Sub(f) text = PreviewText(f))
                Click(reg, "rbRptIncidentFields")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            ' One point for the yard, counting both incidents.
            Assert.AreEqual(1, points.Count, "both incidents were in the yard")
            Assert.AreEqual("Yard", points(0).Argument)
            Assert.AreEqual(2.0, points(0).Value)
            StringAssert.Contains("Incidents by Locations", text)
            points.Clear()
            Using drv As New Driver
                ' All-dates is left unchecked this time, so the window's default dates apply.
                drv.On("frmFieldsReport", Sub(f)
                                              DirectCast(Part(f, "listFields"), ListBox).SelectedIndex = 1
                                              Click(f, "btnAccept")
                                          End Sub)
                drv.On("frmChart", Sub(f)
                                       points.AddRange(DirectCast(Part(f, "Chart1"), DevExpress.XtraCharts.ChartControl).Series(0).Points)
                                       Click(f, "rbClose")
                                   End Sub)
                ' The preview is only closed; its text is not needed here.
                drv.On("frmPrintPreview", Sub(f) f.Close())
                Click(reg, "rbRptIncidentFields")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            ' Only today's incident falls within the default dates; the seed incident is left out.
            Assert.AreEqual(1.0, points.Single().Value, "the default dates take in today's incident from midnight")
        End Sub

        ''' <summary>
        ''' The claim reports chart the costs within a date range and list the open claims.
        ''' </summary>
        <Test>
        Public Sub SafetyClaimReportsListOpenClaimsAndChartCosts()
            ' An open claim on the seed incident, opened today, with one cost of 120.
            Exec("INSERT INTO Compensation (IncidentID, Name, ClaimNo, Completed, DateOpen) VALUES (1, 'Ann Smith', 'WC-7', False, ?)", Today)
            Exec("INSERT INTO CompCosts (ClaimID, RecDate, recMemo, Amount) VALUES (1, ?, 'X-ray', 120)", Today)
            Dim claims = ShowGroup(Of BellaVel.ucCompensation)(OpenMain(), "barCompensation")
            Dim points As New List(Of DevExpress.XtraCharts.SeriesPoint)
            Using drv As New Driver
                drv.On("frmDateRange", Sub(f)
                                           ' The range runs from yesterday to tomorrow, which
                                           ' takes in today's claim and cost.
                                           DirectCast(Part(f, "dateStart"), DevExpress.XtraEditors.DateEdit).EditValue = Today.AddDays(-1)
                                           DirectCast(Part(f, "dateEnd"), DevExpress.XtraEditors.DateEdit).EditValue = Today.AddDays(1)
                                           Click(f, "btnOK")
                                       End Sub)
                drv.On("frmChart", Sub(f)
                                       points.AddRange(DirectCast(Part(f, "Chart1"), DevExpress.XtraCharts.ChartControl).Series(0).Points)
                                       Click(f, "rbClose")
                                   End Sub)
                drv.On("frmPrintPreview", Sub(f) f.Close())
                Click(claims, "rbRptClaimCosts")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            ' Summed over all points, so the check holds however the chart divides the costs.
            Assert.AreEqual(120.0, points.Sum(Function(p) p.Value))
            Dim text As String = ""
            Using drv As New Driver
                drv.On("frmDateRange", Sub(f)
                                           DirectCast(Part(f, "dateStart"), DevExpress.XtraEditors.DateEdit).EditValue = Today.AddDays(-1)
                                           DirectCast(Part(f, "dateEnd"), DevExpress.XtraEditors.DateEdit).EditValue = Today.AddDays(1)
                                           Click(f, "btnOK")
                                       End Sub)
                drv.On("frmPrintPreview", Sub(f) text = PreviewText(f))
                Click(claims, "rbRptOpenClaims")
                Assert.IsEmpty(drv.Troubles, drv.ToString())
            End Using
            ' The open claims preview lists the claim opened within the range.
            StringAssert.Contains("WC-7", text, "the claim opened in the dates")
        End Sub
    End Class
End Namespace
