Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports NUnit.Framework
Imports IxreRix

Namespace Tests

    ''' <summary>
    ''' The issues program (016) as IxreRix.exe opens it for Maintenance Issues ("62554|"): its main
    ''' screen on fresh databases (with the start-up updates) in a temp working folder.
    ''' </summary>
    <TestFixture, Apartment(Threading.ApartmentState.STA)>
    Public Class IssuesScreen

        ''' <summary>
        ''' Per-test folder under the temp path; it becomes the current directory for the test, so
        ''' anything the program writes by relative path lands here, and it is deleted in teardown.
        ''' </summary>
        Private WorkDir As String
        ''' <summary>
        ''' Current directory from before setup, put back in teardown so later fixtures do not run
        ''' inside a deleted folder.
        ''' </summary>
        Private OldDir As String
        ''' <summary>
        ''' Maps the names "MCMain", "MCWork" and "IxreRix" to connection strings; setup replaces
        ''' the whole dictionary, and any other key makes the indexer throw KeyNotFoundException.
        ''' </summary>
        Private Conn As New Dictionary(Of String, String)
        ''' <summary>
        ''' Covers public and non-public, instance and shared members, so the reflection helpers
        ''' reach designer fields, private event handlers and module fields alike.
        ''' </summary>
        Private Shared ReadOnly Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Static

        ''' <summary>
        ''' NUnit runs this before every test, so each test starts with its own empty databases and
        ''' never sees rows from another test.
        ''' </summary>
        <SetUp>
        Public Sub MakeDatabases()
            OldDir = Environment.CurrentDirectory
            ' The "N" format gives 32 hex digits with no hyphens, so folders from repeated or
            ' overlapping runs do not collide.
            WorkDir = Path.Combine(Path.GetTempPath(), "issues-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(WorkDir)
            Environment.CurrentDirectory = WorkDir
            ' The current directory is switched before the databases are made, so the program and
            ' the tests agree on the working folder from the start.
            Conn = JetTestDb.ProgramDbs(WorkDir)
            ' As IxreRix.exe after GetMCSet: the settings' databases.
            zalsaRex.modLookups.connMain = Conn("MCMain")
            zalsaRex.modLookups.connWork = Conn("MCWork")
            ' The screen reads the same issues database that Query, Exec and ExecOn("IxreRix")
            ' use, so rows inserted by a test are the rows the screen loads, and the screen's
            ' saves are what the asserts read back.
            zalsaRex.modLookups.connIssues = Conn("IxreRix")
        End Sub

        ''' <summary>
        ''' Runs after every test, including failed ones, so the shared module strings and the
        ''' current directory never leak into the next test.
        ''' </summary>
        <TearDown>
        Public Sub LeaveWorkFolder()
            ' The connection strings are shared module state; blanking them stops any later code
            ' from reaching databases about to be deleted.
            zalsaRex.modLookups.connMain = ""
            zalsaRex.modLookups.connWork = ""
            zalsaRex.modLookups.connIssues = ""
            ' The directory is restored before the delete, because Windows will not remove a
            ' folder that is still the process's current directory.
            Environment.CurrentDirectory = OldDir
            ' Recursive delete; any failure, such as a file still held open, is swallowed so
            ' teardown never fails a test, and the folder is then left in temp.
            Try
                Directory.Delete(WorkDir, True)
            Catch
            End Try
        End Sub

        ''' <summary>
        ''' Reads from the issues database into a new table; the adapter opens and closes its own
        ''' connection, so callers need no connection of their own.
        ''' </summary>
        Private Function Query(ByVal sql As String) As DataTable
            Dim dt As New DataTable
            Using da As New OleDbDataAdapter(sql, Conn("IxreRix"))
                da.Fill(dt)
            End Using
            Return dt
        End Function

        ''' <summary>
        ''' Shortcut for ExecOn against the issues database, which most tests seed.
        ''' </summary>
        Private Sub Exec(ByVal sql As String, ParamArray values() As Object)
            ExecOn("IxreRix", sql, values)
        End Sub

        Private Sub ExecOn(ByVal db As String, ByVal sql As String, ParamArray values() As Object)
            Using cn As New OleDbConnection(Conn(db))
                cn.Open()
                Dim cmd As New OleDbCommand(sql, cn)
                For Each v In values
                    cmd.Parameters.AddWithValue("@p", v)
                Next
                ' Runs inside the Using, so the connection closes as soon as the statement
                ' completes, before the screen opens the same file.
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        ''' <summary>
        ''' Reads a member by name, trying a property first and then a field; if neither exists,
        ''' GetField returns Nothing and the call throws. It returns Object, so callers rely on late
        ''' binding to reach .Text, .MaskBox or .EditValue without casts.
        ''' </summary>
        Private Shared Function Part(ByVal o As Object, ByVal name As String) As Object
            Dim p As PropertyInfo = o.GetType().GetProperty(name, Flags)
            If p IsNot Nothing Then Return p.GetValue(o)
            Return o.GetType().GetField(name, Flags).GetValue(o)
        End Function

        ''' <summary>
        ''' Lets one shared answer work on dialogs that lack some controls, where Part would throw.
        ''' </summary>
        Private Shared Function Has(ByVal o As Object, ByVal name As String) As Boolean
            Return o.GetType().GetProperty(name, Flags) IsNot Nothing OrElse o.GetType().GetField(name, Flags) IsNot Nothing
        End Function

        ''' <summary>
        ''' Looks the method up by name only, so an overloaded name throws AmbiguousMatchException;
        ''' an exception inside the invoked method reaches the caller wrapped in
        ''' TargetInvocationException.
        ''' </summary>
        Private Shared Sub CallOn(ByVal o As Object, ByVal name As String, ParamArray args() As Object)
            o.GetType().GetMethod(name, Flags).Invoke(o, args)
        End Sub

        ''' <summary>
        ''' Opens the main screen modally; once shown, the action runs on it, any other window it
        ''' opens is noted and closed, and then the screen closes. Returns what went wrong.
        ''' </summary>
        Private Shared Function Run(ByVal act As Action(Of Form), Optional ByVal answers As Dictionary(Of String, Action(Of Form)) = Nothing) As String
            ' Collects every problem as text; each test asserts it is still empty, so an
            ' unexpected dialog or a thrown exception fails the test with its description.
            Dim trouble As String = ""
            ' Keeps the action from being queued again on later ticks while the screen stays open.
            Dim done As Boolean = False
            ' Windows already given their answer. An answered window that stays visible gets one
            ' more entry per tick, so its count works as a per-window timer.
            Dim answered As New List(Of Form)
            ' The Using disposes the screen once ShowDialog returns, whatever the action did.
            Using f As New frmMainIssues
                ' A Windows Forms timer raises Tick on the UI thread, so ticks keep firing inside
                ' ShowDialog's loop and inside any nested modal loop the action or an answer
                ' starts.
                Dim t As New Timer With {.Interval = 200}
                AddHandler t.Tick, Sub()
                                       ' Takes a snapshot with ToList, because closing forms
                                       ' changes Application.OpenForms while the loop runs.
                                       For Each o As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                           ' Worked count: the answer adds the first entry and
                                           ' each later tick adds one more, so at 200 ms per tick
                                           ' the 50th entry arrives after about 49 ticks, roughly
                                           ' ten seconds. After that the window falls to the
                                           ' branch below.
                                           If answered.Contains(o) AndAlso o.Visible AndAlso answered.Where(Function(x) x Is o).Count() < 50 Then
                                               answered.Add(o)
                                           ElseIf answered.Contains(o) AndAlso o.Visible Then
                                               ' Ten seconds after its answer a window still open: noted and closed, never hung.
                                               trouble &= "still open: " & o.GetType().Name & " " & o.Text & " "
                                               ' Setting DialogResult on a modal form closes it and
                                               ' returns its ShowDialog call, so a stuck dialog
                                               ' cannot hang the run.
                                               o.DialogResult = DialogResult.Cancel
                                           End If
                                           ' Only visible modal windows other than the main screen
                                           ' that have no answer yet are handled here; non-modal
                                           ' windows are left alone.
                                           If o IsNot f AndAlso o.Visible AndAlso o.Modal AndAlso Not answered.Contains(o) Then
                                               ' The caption is tried before the type name, so
                                               ' message boxes, which share one type, are told
                                               ' apart by their text; key is Nothing when no
                                               ' answers were given or none match.
                                               Dim key As String = If(answers Is Nothing, Nothing, {o.Text, o.GetType().Name}.FirstOrDefault(Function(k) answers.ContainsKey(k)))
                                               If key IsNot Nothing Then
                                                   Dim answer As Action(Of Form) = answers(key)
                                                   ' Removing the answer means each is used once; tests
                                                   ' check answers.Count = 0 to prove every expected
                                                   ' dialog appeared. A second window with the same
                                                   ' caption finds no answer and is recorded as trouble
                                                   ' below.
                                                   answers.Remove(key)
                                                   Dim box As Form = o
                                                   answered.Add(box)
                                                   ' BeginInvoke queues the answer to run after this
                                                   ' tick returns, from the dialog's own message loop.
                                                   ' Any dialog the answer opens is then picked up by
                                                   ' later ticks.
                                                   box.BeginInvoke(New MethodInvoker(Sub()
                                                                                         Try
                                                                                             answer(box)
                                                                                         Catch ex As Exception
                                                                                             ' The error is recorded and the dialog cancelled, so
                                                                                             ' the test fails with the exception text instead of
                                                                                             ' waiting on a window nobody answers.
                                                                                             trouble &= ex.ToString()
                                                                                             box.DialogResult = DialogResult.Cancel
                                                                                         End Try
                                                                                     End Sub))
                                                   ' Skips the unexpected-dialog handling below for
                                                   ' this window.
                                                   Continue For
                                               End If
                                               ' A modal window nobody expected: its type, caption
                                               ' and, when its type has a private msgbox_text
                                               ' field, that text are recorded before it is
                                               ' cancelled.
                                               Dim said As FieldInfo = o.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                               trouble &= o.GetType().Name & ": " & o.Text & " " & If(said Is Nothing, "", CStr(said.GetValue(o)) & " ")
                                               o.DialogResult = DialogResult.Cancel
                                           End If
                                       Next
                                       ' Does nothing until ShowDialog has made the screen
                                       ' visible; once the screen closes, later ticks stop here.
                                       If Not f.Visible Then Return
                                       If Not done Then
                                           done = True
                                           ' The action is queued on the screen's own loop so it
                                           ' runs after start-up has finished. Dialogs it opens
                                           ' run nested loops in which the timer keeps answering.
                                           f.BeginInvoke(New MethodInvoker(Sub()
                                                                               Try
                                                                                   act(f)
                                                                               Catch ex As Exception
                                                                                   trouble &= ex.ToString()
                                                                               End Try
                                                                               ' The screen is closed whether or not the action
                                                                               ' threw, so ShowDialog always returns.
                                                                               f.DialogResult = DialogResult.Cancel
                                                                           End Sub))
                                       End If
                                   End Sub
                t.Start()
                ' Blocks here until the screen closes; every action and answer runs from inside
                ' this call.
                f.ShowDialog()
                t.Stop()
            End Using
            Return trouble
        End Function

        ''' <summary>
        ''' One issue of each type is seeded; in the default mode only the type-0 row reaches the
        ''' binding source and the lookup grid.
        ''' </summary>
        <Test>
        Public Sub IssuesStartAndBrowse()
            Exec("INSERT INTO Issues (IssueType, Reference, Issue, Status) VALUES (0, 'R-1', 'Leaking valve', 'Needs Attention')")
            Exec("INSERT INTO Issues (IssueType, Reference, Issue, Status) VALUES (1, 'G-1', 'Broken door', 'Needs Attention')")
            Dim shown As Integer = -1
            Dim rows As Integer = -1
            Dim issue As String = ""
            Dim trouble As String = Run(Sub(f)
                                            ' Part returns Object; the assignment converts it
                                            ' implicitly, which relies on late binding.
                                            Dim bs As BindingSource = Part(f, "bsIssues")
                                            shown = bs.Count
                                            rows = DirectCast(Part(f, "gridLookup"), DevExpress.XtraGrid.GridControl).Table.Rows.Count
                                            ' Right after load the current row is the only listed
                                            ' issue, so its Issue column gives the seeded text.
                                            issue = CStr(DirectCast(bs.Current, DataRowView)("Issue"))
                                        End Sub)
            Assert.AreEqual("", trouble)
            Assert.AreEqual(1, shown, "only the maintenance issues are listed")
            Assert.AreEqual(1, rows, "and shown in the lookup grid")
            Assert.AreEqual("Leaking valve", issue)
        End Sub

        ''' <summary>
        ''' The issue kind is a shared module field reached by reflection. Setting it to 1 before
        ''' the screen opens switches the screen to general issues, and the Finally puts back 0
        ''' because shared state outlives the test.
        ''' </summary>
        <Test>
        Public Sub IssuesRunAsGeneralIssues()
            ' As IxreRix.exe "05496|<user>": MainStartup sets IssuesType to IGeneral.
            Dim kind As FieldInfo = GetType(frmMainIssues).Assembly.GetType("IxreRix.modIssues").GetField("IssuesType")
            kind.SetValue(Nothing, 1)
            Try
                ' IsCompleted is set to False on both rows so the open-issues filter keeps every
                ' row of the chosen kind.
                Exec("INSERT INTO Issues (IssueType, Reference, Issue, Status, IsCompleted) VALUES (0, 'R-1', 'Leaking valve', 'Needs Attention', False)")
                Exec("INSERT INTO Issues (IssueType, Reference, Issue, Status, IsCompleted) VALUES (1, 'G-1', 'Broken door', 'Needs Attention', False)")
                Dim title As String = ""
                Dim shown As New List(Of String)
                Dim trouble As String = Run(Sub(f)
                                                title = f.Text
                                                ' "New Issue" is answered No, so AddNew adds a row
                                                ' straight to the list without the wizard, and
                                                ' EndEdit saves it before the filter reloads.
                                                CallOn(f, "dataActions", "AddNew")
                                                CallOn(f, "dataActions", "EndEdit")
                                                CallOn(f, "rbFilterOpen_ItemClick", Nothing, Nothing)
                                                For Each r As DataRowView In DirectCast(Part(f, "bsIssues"), BindingSource)
                                                    shown.Add(CStr(r("Reference")))
                                                Next
                                            End Sub, New Dictionary(Of String, Action(Of Form)) From {{"New Issue", Sub(o) o.DialogResult = DialogResult.No}})
                Assert.AreEqual("", trouble)
                Assert.AreEqual("General Issues Tracking", title)
                ' The new issue's reference is generated, so it is read back from the database:
                ' the type-1 row other than the seeded one.
                Dim added As String = CStr(Query("SELECT Reference FROM Issues WHERE IssueType = 1 AND Reference <> 'G-1'").Rows(0)(0))
                ' Both lists are sorted before joining, so the grid's order does not matter; only
                ' the two type-1 rows may appear, never the type-0 one.
                Assert.AreEqual(String.Join(",", {"G-1", added}.OrderBy(Function(x) x)), String.Join(",", shown.OrderBy(Function(x) x)), "only the open general issues are listed")
            Finally
                kind.SetValue(Nothing, 0)
            End Try
        End Sub

        <Test>
        Public Sub IssuesAddEditSaveAndDelete()
            ' Declining the wizard adds a blank row directly; the status combo must already show
            ' the default before anything is typed.
            Dim trouble As String = Run(Sub(f)
                                            CallOn(f, "dataActions", "AddNew")
                                            Dim bs As BindingSource = Part(f, "bsIssues")
                                            Assert.AreEqual("Needs Attention", DirectCast(Part(f, "cboStatus"), Control).Text)
                                            DirectCast(bs.Current, DataRowView)("Issue") = "Pump noise"
                                            CallOn(f, "dataActions", "EndEdit")
                                        End Sub, New Dictionary(Of String, Action(Of Form)) From {{"New Issue", Sub(o) o.DialogResult = DialogResult.No}})
            Assert.AreEqual("", trouble)
            Dim dt As DataTable = Query("SELECT * FROM Issues")
            Assert.AreEqual(1, dt.Rows.Count)
            Assert.AreEqual("Pump noise", dt.Rows(0)("Issue"))
            Assert.AreEqual("Needs Attention", dt.Rows(0)("Status"))
            ' Format(Now, "yyMM") gives the two-digit year and month, so the first issue in an
            ' empty table gets that text followed by "-1".
            Assert.AreEqual(Format(Now, "yyMM") & "-1", dt.Rows(0)("Reference"), "the first issue's reference")
            ' A second screen reloads from the database, so Remove acts on the issue just saved;
            ' the "Warning" confirmation is answered Yes and EndEdit commits the delete.
            trouble = Run(Sub(f)
                              CallOn(f, "dataActions", "Remove")
                              CallOn(f, "dataActions", "EndEdit")
                          End Sub, New Dictionary(Of String, Action(Of Form)) From {{"Warning", Sub(o) o.DialogResult = DialogResult.Yes}})
            Assert.AreEqual("", trouble)
            Assert.AreEqual(0, Query("SELECT * FROM Issues").Rows.Count, "the issue deleted")
        End Sub

        <Test>
        Public Sub IssuesWizardSavesAndCancelLeavesNone()
            ' An issue at a time the time list holds (as a new issue at 8:30 shows): the refill after the wizard clears the list with it selected.
            Exec("INSERT INTO Issues (IssueType, Reference, Issue, Status, TxTime) VALUES (0, 'R-1', 'Leaking valve', 'Needs Attention', ?)", FormatDateTime(#8:30:00 AM#, DateFormat.ShortTime))
            ' Keys match either a caption (the "New Issue" prompt) or a form type name (the
            ' wizard).
            Dim answers As New Dictionary(Of String, Action(Of Form)) From {
                {"New Issue", Sub(o) o.DialogResult = DialogResult.Yes},
                {"frmIssueWizard", Sub(w)
                                       DirectCast(DirectCast(Part(w, "bsIssues"), BindingSource).Current, DataRowView)("Issue") = "Conveyor jam"
                                       ' The wizard's accept button both saves the issue and
                                       ' closes the wizard, after which the screen refills its
                                       ' list.
                                       DirectCast(Part(w, "btnAccept"), Button).PerformClick()
                                   End Sub}}
            Dim shown As String = ""
            Dim trouble As String = Run(Sub(f)
                                            CallOn(f, "dataActions", "AddNew")
                                            ' Read after AddNew returns, so it reflects the
                                            ' refilled list with the wizard's issue selected.
                                            shown = DirectCast(DirectCast(Part(f, "bsIssues"), BindingSource).Current, DataRowView)("Issue").ToString
                                        End Sub, answers)
            Assert.AreEqual("", trouble)
            Assert.AreEqual(1, Query("SELECT * FROM Issues WHERE Issue = 'Conveyor jam'").Rows.Count)
            Assert.AreEqual("Conveyor jam", shown)
            ' A fresh dictionary, since the first run used up and removed its answers.
            answers = New Dictionary(Of String, Action(Of Form)) From {
                {"New Issue", Sub(o) o.DialogResult = DialogResult.Yes},
                {"frmIssueWizard", Sub(w) DirectCast(Part(w, "btnCancel"), Button).PerformClick()}}
            trouble = Run(Sub(f) CallOn(f, "dataActions", "AddNew"), answers)
            Assert.AreEqual("", trouble)
            ' Two rows are the seeded issue and the one saved by the first run; a cancelled wizard
            ' would make a third.
            Assert.AreEqual(2, Query("SELECT * FROM Issues").Rows.Count, "a cancelled wizard keeps no issue")
        End Sub

        <Test>
        Public Sub IssuesWizardKeepsTheContactCopyAndDownTime()
            ' A single employee, so the lookup's accepted row is that one.
            ExecOn("MCMain", "INSERT INTO Employees (Name, EMail) VALUES (?, ?)", "Pat Doe", "pat@plant.example")
            Dim shown As String = ""
            Dim answers As New Dictionary(Of String, Action(Of Form)) From {
                {"New Issue", Sub(o) o.DialogResult = DialogResult.Yes},
                {"frmIssueWizard", Sub(w)
                                       ' Opens the employee lookup; its accept fills the reporter,
                                       ' and the "Reported By" prompt answered Yes copies the name
                                       ' and e-mail into the contact fields.
                                       CallOn(Part(w, "btnReportedBy"), "PerformClick")
                                       ' Through the pages to the contact's, as a user steps through the wizard, typing an hour of down time.
                                       For page As Integer = 1 To 4
                                           CallOn(Part(w, "btnNext"), "PerformClick")
                                           ' DoEvents lets the page change and its handlers finish
                                           ' before the next click or typing.
                                           Application.DoEvents()
                                           ' One hour is typed on the first page reached; the
                                           ' saved DownTime below is 60, the minutes for one hour.
                                           If page = 1 Then Part(w, "spinHours").MaskBox.Text = "1"
                                       Next
                                       ' Captured before accepting, while the contact page still
                                       ' shows the copied values.
                                       shown = Part(w, "txtContactName").Text & "|" & Part(w, "txtEMail").Text
                                       CallOn(Part(w, "btnAccept"), "PerformClick")
                                   End Sub},
                {"frmEmployLook", Sub(l) CallOn(Part(l, "btnAccept"), "PerformClick")},
                {"Reported By", Sub(o) o.DialogResult = DialogResult.Yes}}
            Dim trouble As String = Run(Sub(f) CallOn(f, "dataActions", "AddNew"), answers)
            Assert.AreEqual("", trouble)
            ' Zero left means every listed dialog was opened and answered.
            Assert.AreEqual(0, answers.Count, "the lookup and the offer to copy shown")
            Assert.AreEqual("Pat Doe|pat@plant.example", shown)
            Dim row As DataRow = Query("SELECT ReportedBy, ContactName, ContactEMail, DownTime FROM Issues").Rows(0)
            ' ItemArray follows the SELECT's column order, so the text reads reporter, contact
            ' name, contact e-mail, then down time in minutes.
            Assert.AreEqual("Pat Doe|Pat Doe|pat@plant.example|60", String.Join("|", row.ItemArray))
        End Sub

        <Test>
        Public Sub IssuesDownTimeAndAssignmentAreSaved()
            ExecOn("MCMain", "INSERT INTO Employees (Name) VALUES (?)", "Pat Doe")
            ' IssueDate is set so the issue has a date when the screen shows it.
            Exec("INSERT INTO Issues (IssueType, Reference, Issue, IssueDate) VALUES (0, 'R-1', 'Leaking valve', ?)", Date.Today)
            Dim answers As New Dictionary(Of String, Action(Of Form)) From {{"frmEmployLook", Sub(l) CallOn(Part(l, "btnAccept"), "PerformClick")}}
            Dim trouble As String = Run(Sub(f)
                                            ' Typed on the details page: two hours of down time.
                                            Part(f, "TabControl").SelectedTabPage = Part(f, "tabDetails")
                                            Application.DoEvents()
                                            Part(f, "spinHours").MaskBox.Text = "2"
                                            ' The assignment picked on the open issue's page.
                                            Part(f, "TabControl").SelectedTabPage = Part(f, "tabOpenIssue")
                                            Application.DoEvents()
                                            ' Opens the employee lookup; accepting assigns the
                                            ' only employee to the current issue.
                                            CallOn(f, "btnAssignment_Click", Nothing, Nothing)
                                            CallOn(f, "dataActions", "EndEdit")
                                        End Sub, answers)
            Assert.AreEqual("", trouble)
            Assert.AreEqual(0, answers.Count, "the employee lookup shown")
            Dim row As DataRow = Query("SELECT DownTime, AssignedTo, EmployID FROM Issues").Rows(0)
            ' Two hours become 120 minutes; the employee ID is 1 because the employees table is
            ' new and its first autonumber is 1.
            Assert.AreEqual("120|Pat Doe|1", String.Join("|", row.ItemArray))
        End Sub

        <Test>
        Public Sub IssuesFilterByLine()
            ' Two issues differ only in line, so the filtered list shows whether the line filter
            ' alone chose the rows.
            Exec("INSERT INTO Issues (IssueType, Reference, Issue, Line) VALUES (0, 'R-1', 'Leaking valve', 'Line A')")
            Exec("INSERT INTO Issues (IssueType, Reference, Issue, Line) VALUES (0, 'R-2', 'Belt slip', 'Line B')")
            Dim shown As New List(Of String)
            Dim answers As New Dictionary(Of String, Action(Of Form)) From {
                {"frmIssueWizSort", Sub(w)
                                        DirectCast(Part(w, "txtLine"), DevExpress.XtraEditors.TextEdit).Text = "Line B"
                                        ' All dates are used, so no date range drops the seeded
                                        ' rows, which have no IssueDate.
                                        DirectCast(Part(w, "ckUseAllDates"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                        DirectCast(Part(w, "btnAccept"), DevExpress.XtraEditors.SimpleButton).PerformClick()
                                    End Sub}}
            Dim trouble As String = Run(Sub(f)
                                            ' The filter wizard is opened and answered, then the
                                            ' binding source holds only the rows that match.
                                            CallOn(f, "FilterWizard")
                                            For Each r As DataRowView In DirectCast(Part(f, "bsIssues"), BindingSource)
                                                shown.Add(CStr(r("Issue")))
                                            Next
                                        End Sub, answers)
            Assert.AreEqual("", trouble)
            Assert.AreEqual("Belt slip", String.Join(",", shown))
        End Sub

        <Test>
        Public Sub IssuesFilterByAssetPickedFromTheLookup()
            ExecOn("MCMain", "INSERT INTO Equipment (Description, Reference, Inservice) VALUES ('Boiler 2', 'B-2', True)")
            ' The asset's ID is read back, since it is an autonumber in the main database.
            Dim asset As Integer = CInt(JetTestDb.Query(Conn("MCMain"), "SELECT EquipID FROM Equipment").Rows(0)(0))
            Exec("INSERT INTO Issues (IssueType, Reference, Issue, AssetID) VALUES (0, 'R-1', 'Leaking valve', ?)", asset)
            ' The second issue points at asset + 1, an ID no equipment row has, so only the first
            ' can match the picked asset.
            Exec("INSERT INTO Issues (IssueType, Reference, Issue, AssetID) VALUES (0, 'R-2', 'Belt slip', ?)", asset + 1)
            Dim shown As New List(Of String)
            Dim answers As New Dictionary(Of String, Action(Of Form)) From {
                {"frmIssueWizSort", Sub(w)
                                        DirectCast(Part(w, "btnGetAsset"), DevExpress.XtraEditors.SimpleButton).PerformClick()
                                        DirectCast(Part(w, "ckUseAllDates"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                        DirectCast(Part(w, "btnAccept"), DevExpress.XtraEditors.SimpleButton).PerformClick()
                                    End Sub},
                {"frmAssetsLook", Sub(l)
                                      ' Position 0 is the only equipment row, so accept returns
                                      ' the seeded asset.
                                      DirectCast(Part(l, "bsAssets"), BindingSource).Position = 0
                                      DirectCast(Part(l, "btnAccept"), DevExpress.XtraEditors.SimpleButton).PerformClick()
                                  End Sub}}
            Dim trouble As String = Run(Sub(f)
                                            CallOn(f, "FilterWizard")
                                            For Each r As DataRowView In DirectCast(Part(f, "bsIssues"), BindingSource)
                                                shown.Add(CStr(r("Issue")))
                                            Next
                                        End Sub, answers)
            Assert.AreEqual("", trouble)
            Assert.AreEqual("Leaking valve", String.Join(",", shown))
        End Sub

        <Test>
        Public Sub IssuesPrintOneIssueToFile()
            Exec("INSERT INTO Issues (IssueType, Reference, Issue, AssetName, IssueDetails) VALUES (0, 'R-7', 'Leaking valve', 'Boiler 2', 'Drips under the flange')")
            ' The issue's autonumber ID is read back for the report call.
            Dim id As Integer = CInt(Query("SELECT IssueID FROM Issues").Rows(0)(0))
            Dim file As String = Path.Combine(WorkDir, "issue.pdf")
            Dim rpts As Type = GetType(frmMainIssues).Assembly.GetType("IxreRix.modIssueRpts")
            ' The report module is shared, so Invoke gets Nothing as its target; the last argument
            ' is the output file the asserts open.
            rpts.GetMethod("PrintIssue").Invoke(Nothing, New Object() {id, False, False, file})
            Assert.IsTrue(IO.File.Exists(file))
            Dim text As String = IO.File.ReadAllText(file)
            ' The file is read as text, so the reference and details are found only if the export
            ' writes them as plain text.
            StringAssert.Contains("R-7", text)
            StringAssert.Contains("Drips under the flange", text)
        End Sub

        <Test>
        Public Sub IssuesNewIssueInASortedListPrintsItself()
            Exec("INSERT INTO Issues (IssueType, Reference, Issue, Status) VALUES (0, 'R-1', 'Leaking valve', 'Needs Attention')")
            Dim file As String = Path.Combine(WorkDir, "new.txt")
            Dim answers As New Dictionary(Of String, Action(Of Form)) From {
                {"New Issue", Sub(o) o.DialogResult = DialogResult.No},
                {"frmPrintPreview", Sub(w)
                                        ' The preview's document is exported to a text file before
                                        ' the preview is cancelled, so its content can be checked
                                        ' after the run.
                                        DirectCast(Part(w, "C1PrintDocument1"), C1.C1Preview.C1PrintDocument).Export(file)
                                        w.DialogResult = DialogResult.Cancel
                                    End Sub}}
            Dim trouble As String = Run(Sub(f)
                                            ' Sorted by reference, as the filter wizard can leave it: the new reference sorts before R-1.
                                            DirectCast(Part(f, "bsIssues"), BindingSource).Sort = "Reference"
                                            CallOn(f, "dataActions", "AddNew")
                                            ' The report covers the new issue only: its generated
                                            ' reference appears and the seeded issue's text does
                                            ' not.
                                            CallOn(f, "rbPrintPreview_ItemClick", Nothing, Nothing)
                                        End Sub, answers)
            Assert.AreEqual("", trouble)
            Dim text As String = IO.File.ReadAllText(file)
            StringAssert.Contains(Format(Now, "yyMM") & "-", text)
            StringAssert.DoesNotContain("Leaking valve", text)
        End Sub

        <Test>
        Public Sub IssuesWorkAssignmentSheetToFile()
            Exec("INSERT INTO Issues (IssueType, Reference, Issue, AssignedTo, Crew) VALUES (0, 'R-8', 'Belt slip', 'Sam Hill', 'Night')")
            Dim id As Integer = CInt(Query("SELECT IssueID FROM Issues").Rows(0)(0))
            Dim file As String = Path.Combine(WorkDir, "assignment.pdf")
            Dim rpts As Type = GetType(frmMainIssues).Assembly.GetType("IxreRix.modIssueRpts")
            rpts.GetMethod("PrintWorkAssigment").Invoke(Nothing, New Object() {id, file})
            Assert.IsTrue(IO.File.Exists(file))
            StringAssert.Contains("Sam Hill", IO.File.ReadAllText(file))
        End Sub

        <Test>
        Public Sub IssuesProductionCountsAndSettings()
            Dim answers As New Dictionary(Of String, Action(Of Form)) From {
                {"frmProdCounts", Sub(w)
                                      ' The grid's data source is taken as a DataTable, so a row
                                      ' added to it appears in the grid and is written by the
                                      ' save.
                                      Dim dt As DataTable = DirectCast(Part(w, "gridCounts"), DataGridView).DataSource
                                      ' Values follow the table's column order: date, line, count.
                                      dt.Rows.Add(New Date(2026, 3, 2), "Line A", 1250)
                                      DirectCast(Part(w, "btnSave"), Button).PerformClick()
                                  End Sub},
                {"frmIssueSettings", Sub(w)
                                         ' The settings dialog's save writes the next number,
                                         ' which the assert reads back from the settings table.
                                         DirectCast(Part(w, "txtNextNo"), TextBox).Text = "50"
                                         DirectCast(Part(w, "btnSave"), Button).PerformClick()
                                     End Sub}}
            Dim trouble As String = Run(Sub(f)
                                            CallOn(f, "rbProductionCounts_ItemClick", Nothing, Nothing)
                                            CallOn(f, "rbModuleSettings_ItemClick", Nothing, Nothing)
                                        End Sub, answers)
            Assert.AreEqual("", trouble)
            Assert.AreEqual(0, answers.Count, "both dialogs shown")
            ' CDbl compares the count whatever numeric type the column has.
            Assert.AreEqual(1250.0, CDbl(Query("SELECT CountValue FROM Counts WHERE Line = 'Line A'").Rows(0)(0)))
            Assert.AreEqual(50, CInt(Query("SELECT NextNo FROM IssueSettings").Rows(0)(0)))
        End Sub

        <Test>
        Public Sub IssuesPartsUsedAndSavedToAssetHistory()
            ' The issue starts with SavedHistory False and a known asset, so saving history writes
            ' one log row for asset 7.
            Exec("INSERT INTO Issues (IssueType, Reference, Issue, AssetID, AssetName, SavedHistory) VALUES (0, 'R-9', 'Worn bearing', 7, 'Pump 7', False)")
            Dim answers As New Dictionary(Of String, Action(Of Form)) From {
                {"frmIssueParts", Sub(w)
                                      Dim dt As DataTable = DirectCast(Part(w, "gridParts"), DataGridView).DataSource
                                      ' NewRow takes the table's own schema; only quantity and
                                      ' description are set, and the save fills in the issue link,
                                      ' which the assert checks.
                                      Dim r As DataRow = dt.NewRow()
                                      r("QtyUsed") = 2
                                      r("Description") = "Bearing 6204"
                                      dt.Rows.Add(r)
                                      DirectCast(Part(w, "btnSave"), Button).PerformClick()
                                  End Sub},
                {"Save to Asset History", Sub(o) o.DialogResult = DialogResult.Yes},
                {"Save History", Sub(o) o.DialogResult = DialogResult.OK}}
            Dim trouble As String = Run(Sub(f)
                                            CallOn(f, "btnIssueParts_Click", Nothing, Nothing)
                                            CallOn(f, "btnSaveHistory_Click", Nothing, Nothing)
                                        End Sub, answers)
            Assert.AreEqual("", trouble)
            Assert.AreEqual(0, answers.Count, "every dialog shown")
            Dim id As Integer = CInt(Query("SELECT IssueID FROM Issues").Rows(0)(0))
            Assert.AreEqual(id, CInt(Query("SELECT IssueID FROM IssueParts WHERE Description = 'Bearing 6204'").Rows(0)(0)))
            Dim log As New DataTable
            ' The log is in the main database, not the issues one, so it is read with its own
            ' adapter.
            Using da As New OleDbDataAdapter("SELECT * FROM EquipLog", Conn("MCMain"))
                da.Fill(log)
            End Using
            Assert.AreEqual(1, log.Rows.Count)
            Assert.AreEqual("Issue", log.Rows(0)("LogType"))
            StringAssert.Contains("Bearing 6204", CStr(log.Rows(0)("Details")))
            ' The issue's asset, whose history Assets reads by EquipCnt.
            Assert.AreEqual("7|7", log.Rows(0)("EquipCnt").ToString() & "|" & log.Rows(0)("EquipID").ToString())
        End Sub

        <Test>
        Public Sub IssuesLineListDeleteAndAdd()
            ' The line list is 019's pick-list dialog, working here on the issues database's IssueAssign.
            Exec("INSERT INTO IssueAssign (ItemType, QItem) VALUES (1404, 'Line Old')")
            Dim answers As New Dictionary(Of String, Action(Of Form)) From {
                {"frmIssueAssign", Sub(w)
                                       ' Remove asks "Warning" (Yes), Add New asks "New Item" for
                                       ' the text, and OK saves; the "Unsaved Information" prompt
                                       ' is also answered Yes.
                                       DirectCast(Part(w, "btnRemove"), Button).PerformClick()
                                       DirectCast(Part(w, "btnAddNew"), Button).PerformClick()
                                       DirectCast(Part(w, "btnOK"), Button).PerformClick()
                                   End Sub},
                {"Warning", Sub(o) o.DialogResult = DialogResult.Yes},
                {"New Item", Sub(o)
                                 ' The prompt's first text box receives the new line's name before
                                 ' it is closed with OK.
                                 AllControls(o).OfType(Of TextBox)().First().Text = "Line C"
                                 o.DialogResult = DialogResult.OK
                             End Sub},
                {"Unsaved Information", Sub(o) o.DialogResult = DialogResult.Yes}}
            Dim trouble As String = Run(Sub(f) CallOn(f, "rbEditLines_ItemClick", Nothing, Nothing), answers)
            Assert.AreEqual("", trouble)
            Assert.AreEqual(0, answers.Count, "the line list, its delete and its new-item prompts shown")
            Dim dt As DataTable = Query("SELECT ItemType, QItem FROM IssueAssign")
            Assert.AreEqual(1, dt.Rows.Count)
            ' Only the added line remains, and it keeps the same ItemType as the seeded one.
            Assert.AreEqual("Line C", dt.Rows(0)("QItem"))
            Assert.AreEqual(1404, CInt(dt.Rows(0)("ItemType")))
        End Sub

        <Test>
        Public Sub IssuesCreateWorkOrderOnce()
            ' Line and reporter are set because the work order's subject and comments are built
            ' from them.
            Exec("INSERT INTO Issues (IssueType, Reference, Issue, Line, ReportedBy) VALUES (0, 'R-13', 'Belt slip', 'Line A', 'Pat Doe')")
            Dim answers As New Dictionary(Of String, Action(Of Form)) From {
                {"frmEditProcedure", Sub(w) DirectCast(Part(w, "btnAccept"), Button).PerformClick()},
                {"frmSelMechanic", Sub(w) DirectCast(Part(w, "btnAccept"), Button).PerformClick()},
                {"Create Work Order", Sub(o) o.DialogResult = DialogResult.OK}}
            Dim trouble As String = Run(Sub(f)
                                            ' The first click runs the work-order wizard and
                                            ' mechanic pick; EndEdit saves the issue's link before
                                            ' the second click, which shows the "Create Work
                                            ' Order" notice instead of making another order.
                                            CallOn(f, "btnCreateWO_Click", Nothing, Nothing)
                                            CallOn(f, "dataActions", "EndEdit")
                                            CallOn(f, "btnCreateWO_Click", Nothing, Nothing)
                                        End Sub, answers)
            Assert.AreEqual("", trouble)
            Assert.AreEqual(0, answers.Count, "the wizard, the mechanic and the one-only notice shown")
            Dim wo As New DataTable
            Using da As New OleDbDataAdapter("SELECT UniqueID, Subject, Comments1 FROM WorkOrders", Conn("MCWork"))
                da.Fill(wo)
            End Using
            ' Exactly one work order exists after two clicks.
            Assert.AreEqual(1, wo.Rows.Count)
            ' The subject joins the issue's reference, line and issue text in that order.
            Assert.AreEqual("Work Order from Issue: R-13, Line/System: Line A, Issue/Problem: Belt slip", wo.Rows(0)("Subject"))
            StringAssert.Contains("Reported By: Pat Doe", CStr(wo.Rows(0)("Comments1")))
            Dim issue As DataRow = Query("SELECT WorkID, HasWO FROM Issues").Rows(0)
            ' The issue's WorkID is the work order's UniqueID, and HasWO marks it as done.
            Assert.AreEqual(CInt(wo.Rows(0)("UniqueID")), CInt(issue("WorkID")))
            Assert.IsTrue(CBool(issue("HasWO")))
        End Sub

        <Test>
        Public Sub IssuesStatusReport()
            ' The issue is dated yesterday and open, so the report's range, set below from a week
            ' ago to tomorrow, includes it.
            Exec("INSERT INTO Issues (IssueType, Reference, Issue, IssueDate, IsCompleted) VALUES (0, 'R-11', 'Cracked guard', ?, False)", Date.Today.AddDays(-1))
            Dim file As String = Path.Combine(WorkDir, "status.txt")
            Dim answers As New Dictionary(Of String, Action(Of Form)) From {
                {"frmRptIssueStatus", Sub(w)
                                          ' Casting to Object keeps the call late bound, so
                                          ' EditValue and PerformClick are found at run time.
                                          DirectCast(Part(w, "dateStart"), Object).EditValue = Date.Today.AddDays(-7)
                                          DirectCast(Part(w, "dateEnd"), Object).EditValue = Date.Today.AddDays(1)
                                          DirectCast(Part(w, "btnOK"), Object).PerformClick()
                                      End Sub},
                {"frmPrintPreview", Sub(w)
                                        DirectCast(Part(w, "C1PrintDocument1"), C1.C1Preview.C1PrintDocument).Export(file)
                                        w.DialogResult = DialogResult.Cancel
                                    End Sub}}
            Dim trouble As String = Run(Sub(f) CallOn(f, "rbRptStatus_ItemClick", Nothing, Nothing), answers)
            Assert.AreEqual("", trouble)
            Assert.AreEqual(0, answers.Count, "the report shown")
            ' The preview answer exported the report here; the title and the seeded reference must
            ' both be in the text.
            Dim text As String = IO.File.ReadAllText(file)
            StringAssert.Contains("Maintenance Issues Status Report", text)
            StringAssert.Contains("R-11", text)
        End Sub

        <Test>
        Public Sub IssuesReportsFromTheRibbon()
            Dim day As Date = Date.Today.AddDays(-1)
            ' Down time 95 minutes; the down-time report prints it as 1 hrs 35 mins, since 95 = 60
            ' + 35.
            Exec("INSERT INTO Issues (IssueType, Reference, Issue, Line, AssetID, AssetName, IssueDate, DownTime, AssignedTo, IsCompleted, Status) VALUES (0, 'R-21', 'Belt slip', 'Line A', 7, 'Pump 7', ?, 95, 'Sam Hill', False, 'Needs Attention')", day)
            Dim id As Integer = CInt(Query("SELECT IssueID FROM Issues").Rows(0)(0))
            Exec("INSERT INTO IssueParts (IssueID, QtyUsed, Description, PartCnt) VALUES (?, 2, 'Bearing 6204', 5)", id)
            ' A completed issue thirty days earlier, also using the same part, gives the
            ' predictive report a history for the asset.
            Exec("INSERT INTO Issues (IssueType, Reference, Issue, Line, AssetID, AssetName, IssueDate, IsCompleted) VALUES (0, 'R-20', 'Noisy bearing', 'Line A', 7, 'Pump 7', ?, True)", day.AddDays(-30))
            ' The part row is linked by selecting the issue's ID, since the autonumber is not
            ' known in advance.
            Exec("INSERT INTO IssueParts (IssueID, QtyUsed, Description, PartCnt) SELECT IssueID, 1, 'Bearing 6204', 5 FROM Issues WHERE Reference = 'R-20'")
            Exec("INSERT INTO IssueAssign (ItemType, QItem) VALUES (1404, 'Line A')")
            Exec("INSERT INTO Counts (CntDate, Line, CountValue) VALUES (?, 'Line A', 1250)", day)
            Dim texts As New Dictionary(Of String, String)
            Dim charts As Integer = 0
            Dim answers As New Dictionary(Of String, Action(Of Form))
            ' Builds an answer for a range or pick dialog: select all if it has that button, start
            ' three days before yesterday so the open issue is inside and the one thirty days back
            ' is not, then click the named button.
            Dim accept As Func(Of String, Action(Of Form)) = Function(btn) Sub(w)
                                                                                If Has(w, "btnSelectAll") Then CallOn(Part(w, "btnSelectAll"), "PerformClick")
                                                                                If Has(w, "dateStart") Then Part(w, "dateStart").EditValue = day.AddDays(-3)
                                                                                CallOn(Part(w, btn), "PerformClick")
                                                                            End Sub
            ' Each step pairs a ribbon handler with the dialog it opens and the button to press;
            ' an empty array means no dialog of its own is answered.
            Dim steps As New List(Of KeyValuePair(Of String, String())) From {
                New KeyValuePair(Of String, String())("rbReportMaster_ItemClick", {"frmMstrSummary", "btnAccept"}),
                New KeyValuePair(Of String, String())("rbRptDownTime_ItemClick", {"frmIssueWizSort", "btnAccept"}),
                New KeyValuePair(Of String, String())("rbRepTopTEN_ItemClick", {"frmIssueWizSort", "btnAccept"}),
                New KeyValuePair(Of String, String())("rbRptCounts7_ItemClick", {"frmDateLine", "btnOK"}),
                New KeyValuePair(Of String, String())("rbRptIssueParts_ItemClick", {"frmDateRange", "btnAccept"}),
                New KeyValuePair(Of String, String())("rbAssigmentRange_ItemClick", {"frmDateRange", "btnAccept"}),
                New KeyValuePair(Of String, String())("rbRptPredictive_ItemClick", {}),
                New KeyValuePair(Of String, String())("rbReportIssueWizard_ItemClick", {"frmIssueWizSort", "btnAccept"})}
            ' The same answers dictionary is passed to Run and refilled here before each step, so
            ' the timer always sees the answers for the current report.
            Dim trouble As String = Run(Sub(f)
                                            For Each st In steps
                                                ' Cleared each step, so a leftover answer from one
                                                ' report cannot answer another's dialog.
                                                answers.Clear()
                                                If st.Value.Length > 0 Then answers(st.Value(0)) = accept(st.Value(1))
                                                answers("Print Assignments") = Sub(o) o.DialogResult = DialogResult.Yes
                                                answers("frmChart") = Sub(w)
                                                                          charts += 1
                                                                          w.DialogResult = DialogResult.Cancel
                                                                      End Sub
                                                answers("frmPrintPreview") = Sub(w)
                                                                                 ' Each preview is exported to a file named after its
                                                                                 ' handler, so texts maps each report to what it
                                                                                 ' printed.
                                                                                 Dim file As String = Path.Combine(WorkDir, st.Key & ".txt")
                                                                                 DirectCast(Part(w, "C1PrintDocument1"), C1.C1Preview.C1PrintDocument).Export(file)
                                                                                 texts(st.Key) = IO.File.ReadAllText(file)
                                                                                 w.DialogResult = DialogResult.Cancel
                                                                             End Sub
                                                ' Ribbon handlers are called with Nothing for sender
                                                ' and event arguments, as the other tests do.
                                                CallOn(f, st.Key, Nothing, Nothing)
                                            Next
                                        End Sub, answers)
            Assert.AreEqual("", trouble)
            Assert.AreEqual(2, charts, "019's chart shown by the top-ten and production reports")
            ' Each entry is a handler name and a text expected in its export.
            For Each seen In {"rbReportMaster_ItemClick|Bearing 6204", "rbReportMaster_ItemClick|Line A - 1,250", "rbRptDownTime_ItemClick|Total Down Time: 1 hrs 35 mins",
                              "rbRepTopTEN_ItemClick|Belt slip | 1.0", "rbRptCounts7_ItemClick|R-21", "rbRptIssueParts_ItemClick|R-21 | Bearing 6204",
                              "rbAssigmentRange_ItemClick|Assigned To | Sam Hill", "rbRptPredictive_ItemClick|Pump 7 | Bearing 6204 | ", "rbReportIssueWizard_ItemClick|R-21"}
                ' Splits only at the first "|", since the expected text can itself hold " | "
                ' between report columns; "rbRepTopTEN_ItemClick|Belt slip | 1.0" gives the key
                ' and "Belt slip | 1.0".
                Dim part() As String = seen.Split({"|"c}, 2)
                Assert.IsTrue(texts.ContainsKey(part(0)), part(0) & " shown")
                StringAssert.Contains(part(1), texts(part(0)), part(0))
            Next
        End Sub

        <Test>
        Public Sub IssuesTopTenChartClosesBackToTheScreen()
            ' An open issue dated yesterday gives the top-ten report something to chart.
            Exec("INSERT INTO Issues (IssueType, Reference, Issue, IssueDate, IsCompleted) VALUES (0, 'R-31', 'Belt slip', ?, False)", Date.Today.AddDays(-1))
            Dim usable As Boolean
            Dim answers As New Dictionary(Of String, Action(Of Form)) From {
                {"frmIssueWizSort", Sub(w)
                                        Part(w, "dateStart").EditValue = Date.Today.AddDays(-3)
                                        CallOn(Part(w, "btnAccept"), "PerformClick")
                                    End Sub},
                {"frmChart", Sub(w) CallOn(Part(w, "rbClose"), "PerformClick")},
                {"frmPrintPreview", Sub(w) w.DialogResult = DialogResult.Cancel}}
            Dim trouble As String = Run(Sub(f)
                                            CallOn(f, "rbRepTopTEN_ItemClick", Nothing, Nothing)
                                            ' Read once the handler has returned, after the chart
                                            ' and preview are closed; the screen must be enabled
                                            ' again.
                                            usable = f.Enabled
                                        End Sub, answers)
            Assert.AreEqual("", trouble)
            Assert.AreEqual(0, answers.Count, "the chart and the report shown")
            Assert.IsTrue(usable, "the screen is usable again after the chart's Close")
        End Sub

        <Test>
        Public Sub IssuesGridLayoutAndHelp()
            ' Registry path under the current user where the saved layout lives; it is removed
            ' afterwards so other runs start with the default layout.
            Dim layoutKey As String = "Maintenance Coordinator\Issues\Layouts\MainLayout"
            Try
                Dim said As String = ""
                Dim trouble As String = Run(Sub(f)
                                                ' Hides a column and saves, so the next screen shows
                                                ' whether the layout was restored.
                                                Part(f, "colLine").Visible = False
                                                CallOn(f, "rbGridSave_ItemClick", Nothing, Nothing)
                                                CallOn(f, "rbHelp_ItemClick", Nothing, Nothing)
                                            End Sub, New Dictionary(Of String, Action(Of Form)) From {
                                                {"Save Layout", Sub(o) o.DialogResult = DialogResult.OK},
                                                {"Launch Error", Sub(o)
                                                                     ' The help launch reports its error in a message
                                                                     ' box; the private text holds the path of the help
                                                                     ' file it tried to open.
                                                                     said = CStr(o.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(o))
                                                                     o.DialogResult = DialogResult.OK
                                                                 End Sub}})
                Dim shown As New List(Of Boolean)
                ' The second screen records the column as restored (hidden), then resets the grid,
                ' confirming both prompts.
                trouble &= Run(Sub(f)
                                   shown.Add(Part(f, "colLine").Visible)
                                   CallOn(f, "rbGridReset_ItemClick", Nothing, Nothing)
                               End Sub, New Dictionary(Of String, Action(Of Form)) From {
                                   {"Reset Grid", Sub(o) o.DialogResult = DialogResult.Yes},
                                   {"Restore Lookup Grid", Sub(o) o.DialogResult = DialogResult.OK}})
                ' A third screen shows the default layout after the reset, so the column is
                ' visible again.
                trouble &= Run(Sub(f) shown.Add(Part(f, "colLine").Visible))
                Assert.AreEqual("", trouble)
                Assert.AreEqual("False,True", String.Join(",", shown), "the saved layout is restored, and after a reset the default one")
                ' The help file is expected in a HelpFiles folder beside the program's assembly.
                StringAssert.Contains(Path.Combine(Path.GetDirectoryName(GetType(frmMainIssues).Assembly.Location), "HelpFiles", "Issue Tracking Modules.pdf"), said)
            Finally
                ' The False argument means no exception if the key is already gone.
                Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(layoutKey, False)
            End Try
        End Sub

        <Test>
        Public Sub IssuesMailIssueToLocalSink()
            Exec("INSERT INTO Issues (IssueType, Reference, Issue) VALUES (0, 'R-12', 'Oil leak')")
            ' A local SMTP listener that records each message it receives; it is disposed at the
            ' end of the Using.
            Using sink As New SmtpSink(60)
                ExecOn("MCMain", "INSERT INTO MainSettings (Company, UseOutlook) VALUES (?, ?)", "Test Co", False)
                ' The mail account points at the loopback address and the sink's port, with no
                ' secure password login and no SSL, so sending reaches the sink.
                ExecOn("MCMain", "INSERT INTO MailAccts (UserName, UserEmail, SmtpServer, SmtpPort, SmtpUseSPA, SSLType, SPAUser, SPAPass) VALUES (?, ?, ?, ?, ?, ?, ?, ?)",
                       "Plant Office", "office@plant.example", "127.0.0.1", sink.Port, False, "None", "", "")
                Dim answers As New Dictionary(Of String, Action(Of Form)) From {
                    {"frmMailWriter", Sub(w)
                                          DirectCast(Part(w, "txtMailTo"), Control).Text = "crew@plant.example"
                                          ' The send handler is called directly, with the
                                          ' recipient already typed; the "Send Message" notice is
                                          ' closed with OK.
                                          CallOn(w, "btnSend_Click", Nothing, EventArgs.Empty)
                                      End Sub},
                    {"Send Message", Sub(o) o.DialogResult = DialogResult.OK}}
                Dim trouble As String = Run(Sub(f) CallOn(f, "rbMailIssue_ItemClick", Nothing, Nothing), answers)
                Assert.AreEqual("", trouble)
                Assert.AreEqual(1, sink.Messages.Count)
                ' The subject is checked in the raw message data, while the body is checked after
                ' Decoded, since its encoding can hide the plain text.
                StringAssert.Contains("Subject: Issue: R-12.", sink.Messages(0).Data)
                StringAssert.Contains("Oil leak", SmtpSink.Decoded(sink.Messages(0)))
            End Using
        End Sub

    End Class

End Namespace
