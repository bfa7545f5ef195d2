Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports NUnit.Framework
Imports JaltaVan

Namespace Tests

    ''' <summary>
    ''' The Assets program (013, JaltaVan.exe): its main screen on fresh MCMain/MCWork databases (with
    ''' the start-up updates) in a temp working folder, worked by a timer through its own handlers.
    ''' </summary>
    <TestFixture, Apartment(Threading.ApartmentState.STA), Timeout(90000)>
    Public Class AssetsScreen

        ''' <summary>
        ''' The program's own assembly, reached through a type it exports. Reflection on it gets at
        ''' the Friend types the tests can't name, such as My.MySettings, My.MyProject and
        ''' modAssets.
        ''' </summary>
        Private ReadOnly Asm As Assembly = GetType(frmMainAssets).Assembly
        ''' <summary>
        ''' A fresh folder under the temp path for each test. It is made the current directory, so
        ''' files written by relative name, such as meters.txt, land there and are removed with it
        ''' at teardown.
        ''' </summary>
        Private WorkDir As String
        ''' <summary>
        ''' The current directory before the test, put back in teardown.
        ''' </summary>
        Private OldDir As String
        ''' <summary>
        ''' Connection string of the test MCMain database; Query and Exec work only on it. WorkConn
        ''' serves the MCWork tables: WOSettings, Instructions, WorkOrders and WOParts.
        ''' </summary>
        Private Conn As String
        Private WorkConn As String
        ''' <summary>
        ''' Collects each unexpected modal window, each exception from an answer or the action, and
        ''' the timeout seen by Run; each test ends by asserting it is empty.
        ''' </summary>
        Private Troubles As New List(Of String)

        ''' <summary>
        ''' JetTestDb.ProgramDbs builds each test's own databases in the work folder and returns
        ''' their connection strings keyed by database name. The modLookups fields and the program's
        ''' settings are then pointed at them before the main screen loads.
        ''' </summary>
        <SetUp>
        Public Sub MakeDatabase()
            OldDir = Environment.CurrentDirectory
            ' The "N" format writes the Guid as 32 hex digits with no hyphens, so each run gets a
            ' distinct folder name.
            WorkDir = Path.Combine(Path.GetTempPath(), "assets-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(WorkDir)
            Environment.CurrentDirectory = WorkDir
            Dim c As Dictionary(Of String, String) = JetTestDb.ProgramDbs(WorkDir)
            Conn = c("MCMain")
            WorkConn = c("MCWork")
            ' As JaltaVan.exe after GetMCSet: the connections its settings take over at load.
            zalsaRex.modLookups.connMain = Conn
            zalsaRex.modLookups.connWork = c("MCWork")
            ' My.MySettings is Friend in the program, so its Default instance is fetched by
            ' reflection. The indexer changes values in memory without saving them; both the plain
            ' and the "1" named strings are set, so bindings made through either one reach the
            ' test files.
            Dim st As Configuration.ApplicationSettingsBase = Asm.GetType("JaltaVan.My.MySettings").GetProperty("Default").GetValue(Nothing)
            st("MCMainConnectionString") = Conn
            st("MCMainConnectionString1") = Conn
            st("MCWorkConnectionString") = c("MCWork")
            st("MCWorkConnectionString1") = c("MCWork")
            ' NUnit keeps one fixture instance for all its tests, so the list is emptied here;
            ' otherwise an earlier test's notes would fail this one.
            Troubles.Clear()
        End Sub

        ''' <summary>
        ''' The old current directory is put back before deleting, so the work folder is not the
        ''' process's directory while it is removed. A failed delete, such as of a file still held
        ''' open, is ignored rather than failing a test that already passed.
        ''' </summary>
        <TearDown>
        Public Sub LeaveWorkFolder()
            Environment.CurrentDirectory = OldDir
            Try
                Directory.Delete(WorkDir, True)
            Catch
            End Try
        End Sub

        ''' <summary>
        ''' Runs against MCMain through JetTestDb. Tests that need MCWork open their own connection
        ''' on WorkConn instead.
        ''' </summary>
        Private Function Query(ByVal sql As String) As DataTable
            Return JetTestDb.Query(Conn, sql)
        End Function

        Private Sub Exec(ByVal sql As String, ParamArray values() As Object)
            Using cn As New OleDbConnection(Conn)
                cn.Open()
                Dim cmd As New OleDbCommand(sql, cn)
                For Each v In values
                    cmd.Parameters.AddWithValue("@p", v)
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        ''' <summary>
        ''' Opens the main screen (the default instance the program's other forms read) modally and runs
        ''' the action on it once shown; every other modal window that shows is answered by the
        ''' handler given for its type name, or noted and cancelled.
        ''' </summary>
        Private Sub Run(ByVal act As Action(Of frmMainAssets), ParamArray answers() As KeyValuePair(Of String, Action(Of Form)))
            ' My.MyProject.Forms is a shared non-public property, read by reflection to get the
            ' default-instance collection the program's own code uses.
            Dim forms As Object = Asm.GetType("JaltaVan.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
            ' Taken from that collection, the main screen is the same instance the program's other
            ' forms refer to, not a second copy.
            Dim main As frmMainAssets = Part(forms, "frmMainAssets")
            ' Set once the action has been posted, so the action is queued on one tick only.
            Dim done As Boolean = False
            ' A working copy of the answers, consumed from the front. A window is answered only if
            ' its type name equals the first entry's key, so answers must be listed in the order
            ' their windows appear, nested ones included. In AssetsAddEditSaveDelete the two
            ' MessageBoxForm entries meet the first and second message boxes in turn.
            Dim pending As New List(Of KeyValuePair(Of String, Action(Of Form)))(answers)
            ' A Windows Forms timer ticks on the UI thread through the message loop. It therefore
            ' keeps running inside the main screen's modal loop and inside any nested modal loop a
            ' dialog starts.
            Dim t As New Timer With {.Interval = 200}
            ' Counts ticks for the timeout below: 150 ticks of 200 ms is about 30 seconds.
            Dim ticks As Integer = 0
            AddHandler t.Tick, Sub()
                                   ticks += 1
                                   ' A copy of the open forms is walked, because answers and
                                   ' closes change Application.OpenForms while the loop runs.
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       ' Only visible modal windows other than the main screen are
                                       ' handled; modeless and hidden forms are left alone.
                                       If f Is main OrElse Not f.Visible OrElse Not f.Modal Then Continue For
                                       Dim n As String = f.GetType().Name
                                       ' Tag marks a window already given its answer. The answer
                                       ' runs later through BeginInvoke and may pump messages
                                       ' while it opens nested dialogs, so later ticks must
                                       ' neither answer this window again nor cancel it. Is
                                       ' compares references, and it matches because both uses are
                                       ' the same interned literal.
                                       If f.Tag Is "answered" Then Continue For
                                       If pending.Count > 0 AndAlso pending(0).Key = n Then
                                           Dim a = pending(0).Value
                                           TestContext.WriteLine("answered " & n)
                                           pending.RemoveAt(0)
                                           f.Tag = "answered"
                                           ' The answer is posted rather than called, so the tick
                                           ' returns at once and any dialog the answer opens is
                                           ' handled by later ticks. If the answer throws, the
                                           ' exception is noted and the window is closed, so its
                                           ' modal loop ends and the test goes on.
                                           f.BeginInvoke(New MethodInvoker(Sub()
                                                                               Try
                                                                                   a(f)
                                                                               Catch ex As Exception
                                                                                   Troubles.Add(n & ": " & ex.ToString())
                                                                                   f.Close()
                                                                               End Try
                                                                           End Sub))
                                       Else
                                           ' A window with no matching answer is noted with its
                                           ' caption, plus its private msgbox_text field when its
                                           ' type has one, so an unexpected message box says what
                                           ' it said.
                                           Dim fi As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                           Troubles.Add(n & ": " & f.Text & If(fi Is Nothing, "", " " & CStr(fi.GetValue(f))))
                                           ' Setting DialogResult on a modal form closes it, and
                                           ' the program's ShowDialog call gets Cancel.
                                           f.DialogResult = DialogResult.Cancel
                                       End If
                                   Next
                                   ' The action is posted on the first tick that finds the main
                                   ' screen visible, that is, once it has loaded. The form is
                                   ' closed after the action whether or not it threw, which ends
                                   ' ShowDialog below.
                                   If Not done AndAlso main.Visible Then
                                       done = True
                                       main.BeginInvoke(New MethodInvoker(Sub()
                                                                              Try
                                                                                  act(main)
                                                                              Catch ex As Exception
                                                                                  Troubles.Add(ex.ToString())
                                                                              End Try
                                                                              main.Close()
                                                                          End Sub))
                                   End If
                                   ' After 150 ticks the main screen is cancelled, so ShowDialog
                                   ' returns well inside the fixture's 90-second Timeout; the note
                                   ' is added only while the screen is still visible.
                                   If ticks > 150 AndAlso main.Visible Then Troubles.Add("timeout") : main.DialogResult = DialogResult.Cancel
                               End Sub
            t.Start()
            ' Blocks until the main screen closes; every answer and the action run inside this
            ' message loop.
            main.ShowDialog()
            t.Stop()
            t.Dispose()
            ' The My.Forms property accepts Nothing and clears the default instance, so the next
            ' test's Run gets a new main screen instead of this closed one.
            forms.GetType().GetProperty("frmMainAssets").SetValue(forms, Nothing)
            ' Entries left unused in pending are never noted in Troubles, so a listed window that
            ' never opens does not fail a test.
            TestContext.WriteLine(String.Join(vbLf, Troubles))
        End Sub

        <Test>
        Public Sub AssetsStartAndLoad()
            ' A single asset in service; the screen is expected to bind it on load.
            Exec("INSERT INTO Equipment (Description, Reference, InService) VALUES (?, ?, True)", "Air compressor", "AIRC")
            Dim count As Integer = -1
            Dim desc As String = ""
            ' The values are read inside the action because the form is closed as soon as the
            ' action returns.
            Run(Sub(f)
                    Dim bs As BindingSource = Part(f, "bsAssets")
                    count = bs.Count
                    desc = CStr(DirectCast(bs.Current, DataRowView)("Description"))
                End Sub)
            Assert.AreEqual("", String.Join(vbLf, Troubles))
            Assert.AreEqual(1, count)
            Assert.AreEqual("Air compressor", desc)
            ' The default work-order settings row the load writes on a fresh work database.
            Using da As New OleDbDataAdapter("SELECT * FROM WOSettings", WorkConn)
                Dim dt As New DataTable
                da.Fill(dt)
                Assert.AreEqual(1, dt.Rows.Count)
            End Using
        End Sub

        ''' <summary>
        ''' The plainest answer: it closes the dialog with the given result.
        ''' </summary>
        Private Shared Function Answer(ByVal formType As String, ByVal result As DialogResult) As KeyValuePair(Of String, Action(Of Form))
            Return New KeyValuePair(Of String, Action(Of Form))(formType, Sub(f) f.DialogResult = result)
        End Function

        ''' <summary>
        ''' PerformClick raises the bar item's ItemClick as a user's click does, so the program's
        ''' handler runs with its own checks and prompts. A name that is not a BarItem makes the
        ''' DirectCast throw.
        ''' </summary>
        Private Shared Sub Press(ByVal f As Form, ByVal item As String)
            DirectCast(Part(f, item), DevExpress.XtraBars.BarItem).PerformClick()
        End Sub

        <Test>
        Public Sub AssetsAddEditSaveDelete()
            Dim added As DataTable = Nothing, edited As DataTable = Nothing
            Run(Sub(f)
                    Press(f, "rbAddRecord")
                    ' Read straight after the add and before any save, the one row shows the add
                    ' writes the record at once, described as "New Asset".
                    added = Query("SELECT EquipID, Description, InService FROM Equipment")
                    Dim bs As BindingSource = Part(f, "bsAssets")
                    DirectCast(bs.Current, DataRowView)("Description") = "Forklift"
                    ' The two Yes answers meet the two message boxes this add-edit-delete path
                    ' raises, in the order they come.
                    Press(f, "rbSaveChanges")
                    edited = Query("SELECT Description FROM Equipment")
                    Press(f, "rbDBDelete")
                    Press(f, "rbSaveChanges")
                End Sub, Answer("MessageBoxForm", DialogResult.Yes), Answer("MessageBoxForm", DialogResult.Yes))
            Assert.AreEqual("", String.Join(vbLf, Troubles))
            Assert.AreEqual(1, added.Rows.Count)
            Assert.AreEqual("New Asset", added.Rows(0)("Description"))
            Assert.AreEqual("Forklift", edited.Rows(0)("Description"))
            ' After the delete and the save, no asset is left.
            Assert.AreEqual(0, Query("SELECT * FROM Equipment").Rows.Count)
        End Sub
        ''' <summary>Calls the form's own click handler, as its button does.</summary>
        Private Shared Sub Handle(ByVal f As Form, ByVal handler As String)
            ' The form itself is passed as sender, with EventArgs.Empty. The handler is looked up
            ' among non-public instance methods, so a misspelt name gives Nothing and a
            ' NullReferenceException, and an exception inside the handler arrives wrapped in a
            ' TargetInvocationException.
            f.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})
        End Sub

        ''' <summary>
        ''' Builds the same text Run notes for an unanswered window: the caption, then msgbox_text
        ''' when the type has that private field.
        ''' </summary>
        Private Shared Function Says(ByVal f As Form) As String
            Dim fi As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            Return f.Text & If(fi Is Nothing, "", " " & CStr(fi.GetValue(f)))
        End Function

        <Test>
        Public Sub AssetsReferenceAutoNumberAndCheck()
            ' One pump already has reference PUMP00001 and the other has none. The auto-reference
            ' handler is expected to give the second pump PUMP00002, the next number after the
            ' existing one.
            Exec("INSERT INTO Equipment (Description, Reference) VALUES (?, ?)", "Pump", "PUMP00001")
            Exec("INSERT INTO Equipment (Description, Reference) VALUES (?, ?)", "Pump", "")
            Dim auto As String = "", said As String = ""
            Run(Sub(f)
                    Dim bs As BindingSource = Part(f, "bsAssets")
                    ' Find returns the index of the first row whose Reference is an empty string,
                    ' and Position makes that asset current.
                    bs.Position = bs.Find("Reference", "")
                    Handle(f, "btnAutoReference_Click")
                    auto = DirectCast(Part(f, "txtReference"), Control).Text
                    ' Typing the first pump's reference back in makes the check meet a duplicate.
                    ' The answer below reads its message and closes it with OK.
                    DirectCast(Part(f, "txtReference"), Control).Text = "PUMP00001"
                    Handle(f, "btnCheckReference_Click")
                End Sub, New KeyValuePair(Of String, Action(Of Form))("MessageBoxForm", Sub(b)
                                                                                          said = Says(b)
                                                                                          b.DialogResult = DialogResult.OK
                                                                                      End Sub))
            Assert.AreEqual("", String.Join(vbLf, Troubles))
            Assert.AreEqual("PUMP00002", auto)
            StringAssert.Contains("NOT unique", said)
        End Sub
        <Test>
        Public Sub AssetsNewDescriptionTypedInTheSortedListStaysWithTheNewAsset()
            ' "Air Dryer" sorts ahead of both stored assets, so the list reorders as it is typed.
            ' The test checks that the text and the reference stay on the new row.
            Exec("INSERT INTO Equipment (Description, Reference) VALUES (?, ?)", "Boiler", "BLR-1")
            Exec("INSERT INTO Equipment (Description) VALUES (?)", "Pump")
            Dim said As String = ""
            Run(Sub(f)
                    Press(f, "rbAddRecord")
                    Dim box As DevExpress.XtraEditors.TextEdit = Part(f, "txtDescription")
                    ' Sets the text one prefix at a time, from "A" and "Ai" up to "Air Dryer" at i
                    ' = 9, through the editor's inner MaskBox, so each step goes through the
                    ' editor as typing would.
                    For i As Integer = 1 To "Air Dryer".Length
                        box.MaskBox.Text = "Air Dryer".Substring(0, i)
                    Next
                    ' BLR-1 already belongs to the Boiler, so the check warns. The first message
                    ' box, which comes before the check, takes the Yes answer; the check's own
                    ' message is read and closed with OK.
                    DirectCast(Part(f, "txtReference"), Control).Text = "BLR-1"
                    Handle(f, "btnCheckReference_Click")
                    Press(f, "rbSaveChanges")
                End Sub, Answer("MessageBoxForm", DialogResult.Yes), Reply("MessageBoxForm", Sub(b)
                                                                                               said = Says(b)
                                                                                               b.DialogResult = DialogResult.OK
                                                                                           End Sub))
            Assert.AreEqual("", String.Join(vbLf, Troubles))
            StringAssert.Contains("NOT unique", said)
            ' Ordered by EquipID the new asset is third, and its reference BLR-1 shows the
            ' uniqueness check warns but does not stop the save.
            Dim rows As DataTable = Query("SELECT Description, Reference FROM Equipment ORDER BY EquipID")
            Assert.AreEqual({"Boiler", "Pump", "Air Dryer"}, rows.Rows.Cast(Of DataRow).Select(Function(r) r("Description")).ToArray())
            Assert.AreEqual("BLR-1", rows.Rows(2)("Reference"))
        End Sub
        <Test>
        Public Sub AssetsFilterSelected()
            Exec("INSERT INTO Equipment (Description, Selected, Reference) VALUES (?, True, 'BLR-1')", "Boiler")
            ' Only the Boiler is selected.
            Exec("INSERT INTO Equipment (Description, Selected, Reference) VALUES (?, False, 'CHL-1')", "Chiller")
            Dim shown As New List(Of String), found As New List(Of String)
            Run(Sub(f)
                    Press(f, "rbFilterSelected")
                    For Each r As DataRowView In DirectCast(Part(f, "bsAssets"), BindingSource)
                        shown.Add(CStr(r("Description")))
                    Next
                    ' Typing CHL into the barcode find box lists the Chiller even though it is not
                    ' selected, so the find does not combine with the Selected filter.
                    DirectCast(Part(f, "txtBarcodeFind"), Control).Text = "CHL"
                    For Each r As DataRowView In DirectCast(Part(f, "bsAssets"), BindingSource)
                        found.Add(CStr(r("Description")))
                    Next
                End Sub)
            Assert.AreEqual("", String.Join(vbLf, Troubles))
            Assert.AreEqual({"Boiler"}, shown.ToArray())
            Assert.AreEqual({"Chiller"}, found.ToArray())
        End Sub
        <Test>
        Public Sub AssetsTripLogAddAndSave()
            ' A vehicle whose meter reads 1200; the saved trip's OdometerStart is expected to take
            ' that value.
            Exec("INSERT INTO Equipment (Description, IsVehicle, MeterValue) VALUES (?, True, 1200)", "Van")
            Dim shown As New List(Of String)
            Run(Sub(f)
                    Press(f, "rbTripLog")
                    Press(f, "rbRptTrips")
                End Sub, New KeyValuePair(Of String, Action(Of Form))("frmTripTracker", Sub(t)
                                                                                   Handle(t, "btnAddNew_Click")
                                                                                   Handle(t, "btnSaveChanges_Click")
                                                                                   ' A second trip, saved, then deleted (Yes) and the list saved again.
                                                                                   Handle(t, "btnAddNew_Click")
                                                                                   Handle(t, "btnSaveChanges_Click")
                                                                                   ' The delete prompt opens while this answer is still
                                                                                   ' running, and the next pending entry, the Yes after
                                                                                   ' it, meets it.
                                                                                   Handle(t, "btnDelete_Click")
                                                                                   Handle(t, "btnSaveChanges_Click")
                                                                                   t.Close()
                                                                               End Sub), Answer("MessageBoxForm", DialogResult.Yes),
                Reply("frmTripReport", Sub(r)
                                           ' The report dialog is set to all dates and accepted. A
                                           ' window of plain type Form then gets OK before the
                                           ' preview's text is read.
                                           DirectCast(Part(r, "ckAllDates"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                           Handle(r, "btnAccept_Click")
                                       End Sub), Answer("Form", DialogResult.OK), Preview(shown))
            Assert.AreEqual("", String.Join(vbLf, Troubles))
            StringAssert.Contains("New Trip", shown.Single())
            ' The join counts only trips tied to an existing asset; one is left after the second
            ' trip is deleted.
            Dim trips As DataTable = Query("SELECT TripLog.Designation, TripLog.OdometerStart FROM TripLog INNER JOIN Equipment ON TripLog.AssetUID = Equipment.EquipID")
            Assert.AreEqual(1, trips.Rows.Count)
            Assert.AreEqual("New Trip", trips.Rows(0)("Designation"))
            Assert.AreEqual(1200.0, CDbl(trips.Rows(0)("OdometerStart")))
        End Sub
        <Test>
        Public Sub AssetsCopyAndPaste()
            ' Only the Lathe has a manufacturer and a location, so those values on the Saw after
            ' the paste can only come from the copy.
            Exec("INSERT INTO Equipment (Description, Manufacturer, Location) VALUES (?, ?, ?)", "Lathe", "Acme", "Shop")
            Exec("INSERT INTO Equipment (Description) VALUES (?)", "Mill")
            Exec("INSERT INTO Equipment (Description) VALUES (?)", "Saw")
            Dim pasted As DataRowView = Nothing, mill As DataRowView = Nothing
            Run(Sub(f)
                    Show(f, "tabDetails")
                    Dim bs As BindingSource = Part(f, "bsAssets")
                    bs.Position = bs.Find("Description", "Lathe")
                    Press(f, "rbCopyAsset")
                    ' The Mill's row view is kept now, so it can be checked after the paste
                    ' wherever it then sits.
                    mill = DirectCast(bs(bs.Find("Description", "Mill")), DataRowView)
                    ' The pasted description sorts the Saw before the Mill.
                    bs.Position = bs.Find("Description", "Saw")
                    ' The Saw's row view is held before the paste, because the pasted description
                    ' moves the row and a position read afterwards could give another asset. The
                    ' paste's confirmation is answered Yes.
                    pasted = DirectCast(bs.Current, DataRowView)
                    Press(f, "rbPasteAsset")
                End Sub, Answer("MessageBoxForm", DialogResult.Yes))
            Assert.AreEqual("", String.Join(vbLf, Troubles))
            Assert.AreEqual("Acme", pasted("Manufacturer"))
            Assert.AreEqual("Shop", pasted("Location"))
            Assert.AreEqual("Mill", mill("Description"))
            ' The Mill keeps a null Manufacturer, so only the current row took the paste.
            Assert.IsTrue(IsDBNull(mill("Manufacturer")))
        End Sub
        <Test>
        Public Sub AssetsMeterCollectionReport()
            ' Only the Generator uses a meter; the Bench must be left out of the report.
            Exec("INSERT INTO Equipment (Description, UseMeter, MeterValue) VALUES (?, True, 480)", "Generator")
            Exec("INSERT INTO Equipment (Description, UseMeter) VALUES (?, False)", "Bench")
            Dim text As String = ""
            Run(Sub(f) Press(f, "rbMeterCollection"),
                New KeyValuePair(Of String, Action(Of Form))("frmPrintPreview", Sub(p)
                                                                                    ' The export goes to a file given by relative name,
                                                                                    ' which lands in the work folder. The preview is
                                                                                    ' closed once the text is read, so the main screen's
                                                                                    ' handler can return.
                                                                                    DirectCast(Part(p, "C1PrintDocument1"), C1.C1Preview.C1PrintDocument).Export("meters.txt")
                                                                                    text = File.ReadAllText("meters.txt")
                                                                                    p.Close()
                                                                                End Sub))
            Assert.AreEqual("", String.Join(vbLf, Troubles))
            StringAssert.Contains("Generator", text)
            StringAssert.DoesNotContain("Bench", text)
        End Sub
        <Test>
        Public Sub AssetsMeterCollectionPrintsFromThePreview()
            Exec("INSERT INTO Equipment (Description, UseMeter, MeterValue) VALUES (?, True, 480)", "Generator")
            ' The printed output is read back through printed.Texts after the run.
            Dim printed As New PrintedPdfs
            Run(Sub(f) Press(f, "rbMeterCollection"),
                Reply("frmPrintPreview", Sub(p)
                                             ' Pressing the preview's first tool strip item opens
                                             ' a print dialog while this answer is still running.
                                             ' The DialogForm entry meets that dialog and presses
                                             ' its OK button, and then the preview is closed.
                                             p.Controls.OfType(Of ToolStrip)().Single().Items(0).PerformClick()
                                             p.Close()
                                         End Sub),
                Reply("DialogForm", Sub(d) AllControls(d).OfType(Of Button)().Single(Function(b) b.Text = "OK").PerformClick()))
            Assert.AreEqual("", String.Join(vbLf, Troubles))
            StringAssert.Contains("Generator", String.Join(vbLf, printed.Texts()))
        End Sub

        ''' <summary>
        ''' Wraps any action as the answer for windows of the named type.
        ''' </summary>
        Private Shared Function Reply(ByVal formType As String, ByVal act As Action(Of Form)) As KeyValuePair(Of String, Action(Of Form))
            Return New KeyValuePair(Of String, Action(Of Form))(formType, act)
        End Function

        ''' <summary>Shows the tab page (and the page of the tabbed layout group) holding the editors a job uses.</summary>
        Private Shared Sub Show(ByVal f As Form, ByVal page As String, Optional ByVal group As String = Nothing)
            ' DoEvents lets the messages from switching pages run before the caller uses the
            ' page's editors. The layout group is switched only when a group is given.
            DirectCast(Part(f, "TabControl"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = Part(f, page)
            If group IsNot Nothing Then DirectCast(Part(f, "TabbedControlGroup2"), DevExpress.XtraLayout.TabbedControlGroup).SelectedTabPage = Part(f, group)
            Application.DoEvents()
        End Sub

        ''' <summary>Presses a navigator's button as the user does.</summary>
        Private Shared Sub Nav(ByVal f As Form, ByVal navigator As String, ByVal button As String)
            Dim n As DevExpress.XtraEditors.DataNavigator = Part(f, navigator)
            ' CallByName reads the Buttons member named by the string, such as "Append", "Remove"
            ' or "EndEdit", late-bound. PerformClick then raises the navigator's button click as a
            ' user's press would.
            n.PerformClick(CallByName(n.Buttons, button, CallType.Get))
        End Sub

        ''' <summary>Picks the row of a lookup dialog and accepts it.</summary>
        Private Shared Function Pick(ByVal formType As String, ByVal bs As String, ByVal column As String, ByVal value As Object) As KeyValuePair(Of String, Action(Of Form))
            ' Moves the lookup's binding source to the first row whose column equals the value,
            ' then runs the dialog's accept handler.
            Return Reply(formType, Sub(f)
                                       Dim b As BindingSource = Part(f, bs)
                                       b.Position = b.Find(column, value)
                                       Handle(f, "btnAccept_Click")
                                   End Sub)
        End Function

        ''' <summary>Reads the text of the report shown in the preview window, then closes it.</summary>
        Private Shared Function Preview(ByVal into As List(Of String)) As KeyValuePair(Of String, Action(Of Form))
            Return Reply("frmPrintPreview", Sub(p)
                                                ' Files are numbered by how many texts the list
                                                ' already holds, so two previews into one list write
                                                ' report0.txt and report1.txt. A second list starts
                                                ' again at report0.txt and overwrites a file whose
                                                ' text was already read.
                                                Dim file As String = Path.Combine(Environment.CurrentDirectory, "report" & into.Count & ".txt")
                                                DirectCast(Part(p, "C1PrintDocument1"), C1.C1Preview.C1PrintDocument).Export(file)
                                                into.Add(IO.File.ReadAllText(file))
                                                p.Close()
                                            End Sub)
        End Function

        Private Function NewId(ByVal table As String, ByVal key As String, ByVal column As String, ByVal value As String) As Integer
            ' The value goes into the SQL between single quotes as it stands, so it must contain
            ' no quote. With no matching row, Rows(0) throws.
            Return CInt(Query("SELECT " & key & " FROM " & table & " WHERE " & column & " = '" & value & "'").Rows(0)(0))
        End Function

        <Test>
        Public Sub AssetsLookupsVendorsAndProperty()
            Exec("INSERT INTO Equipment (Description) VALUES (?)", "Lathe")
            ' The manufacturer lookup is expected to offer this quick list entry of type 6602.
            Exec("INSERT INTO QuickAssign (QItem, ItemType) VALUES (?, ?)", "Acme", 6602)
            Exec("INSERT INTO Contacts (Company) VALUES (?)", "Parts Co")
            Exec("INSERT INTO Contacts (Company) VALUES (?)", "Buy Co")
            Exec("INSERT INTO Properties (Description, City) VALUES (?, ?)", "North Plant", "Leeds")
            Exec("INSERT INTO Employees (Name) VALUES (?)", "Ann Lee")
            ' The safety instruction lives in MCWork, so it is inserted through its own
            ' connection. Call New runs the method on a new command without keeping it.
            Using cn As New OleDbConnection(WorkConn)
                cn.Open()
                Call New OleDbCommand("INSERT INTO Instructions (Title, InsType) VALUES ('Lockout', 2)", cn).ExecuteNonQuery()
            End Using
            Dim city As String = "", shown As New List(Of String)
            Run(Sub(f)
                    Show(f, "tabDetails")
                    ' Each step below opens a lookup met by the answers in the same order:
                    ' manufacturer, vendor, mechanic, default safety, purchase vendor, then
                    ' property. The two frmVendors pickers are told apart only by that order.
                    Handle(f, "btnManufacturer_Click")
                    Handle(f, "btnVendor_Click")
                    Handle(f, "btnMechanic_Click")
                    Press(f, "rbDefaultSafety")
                    ' The purchase vendor and property editors sit on pages of the tabbed layout
                    ' group, so each page is shown before its button is used.
                    Show(f, "tabOptions", "grpAppraisal")
                    Handle(f, "btnPurchaseVendor_Click")
                    Show(f, "tabOptions", "groupProperty")
                    Press(f, "rbPropertyAssignment")
                    ' Read before the save; the picked property's City is expected here.
                    city = DirectCast(Part(f, "txtPropertyCity"), Control).Text
                    Press(f, "rbSaveChanges")
                    ' Opens a preview whose text should name the property.
                    Press(f, "rbPrintProperty")
                End Sub, Pick("frmQuickLook", "bsQuickAssign", "QItem", "Acme"), Pick("frmVendors", "bsContacts", "Company", "Parts Co"),
                Pick("frmEmployLook", "bsEmployees", "Name", "Ann Lee"), Reply("frmInsLookup", Sub(i) Handle(i, "btnSelect_Click")),
                Pick("frmVendors", "bsContacts", "Company", "Buy Co"), Pick("frmProperties", "bsProperties", "Description", "North Plant"), Preview(shown))
            Dim r As DataRow = Query("SELECT * FROM Equipment").Rows(0)
            Assert.AreEqual("Acme", r("Manufacturer"))
            ' The contacts' keys are looked up after the run, so the vendor fields are checked
            ' against the stored IDs rather than assumed numbers.
            Assert.AreEqual(NewId("Contacts", "ContactCnt", "Company", "Parts Co"), r("VendorID"))
            Assert.AreEqual(NewId("Contacts", "ContactCnt", "Company", "Buy Co"), r("BuyVendorID"))
            Assert.AreEqual(NewId("Properties", "UniqueID", "Description", "North Plant"), r("PropertyID"))
            Assert.AreEqual("Leeds", city)
            Assert.AreEqual("Ann Lee", r("AssignedTo"))
            Using da As New OleDbDataAdapter("SELECT InstructID FROM Instructions", WorkConn)
                Dim ins As New DataTable
                da.Fill(ins)
                ' MCWork holds one instruction, the one picked, so its ID must equal the asset's
                ' SafetyInsID.
                Assert.AreEqual(ins.Rows(0)(0), r("SafetyInsID"))
            End Using
            StringAssert.Contains("North Plant", shown.Single())
            Assert.AreEqual("", String.Join(vbLf, Troubles))
        End Sub

        <Test>
        Public Sub AssetsQuickListAddsFromTheManageButton()
            Exec("INSERT INTO Equipment (Description) VALUES (?)", "Compressor")
            Run(Sub(f)
                    Show(f, "tabDetails")
                    Handle(f, "btnManufacturer_Click")
                    Press(f, "rbSaveChanges")
                End Sub, Reply("frmQuickLook", Sub(q)
                                                   ' The new item is typed and added with the dialog's
                                                   ' own buttons, then accepted; the dialog is closed
                                                   ' only if accepting left it open.
                                                   DirectCast(Part(q, "txtNewItem"), Control).Text = "Sullair"
                                                   DirectCast(Part(q, "btnAdd"), Button).PerformClick()
                                                   DirectCast(Part(q, "btnAccept"), Button).PerformClick()
                                                   If q.Visible Then q.Close()
                                               End Sub))
            ' Exactly one Sullair entry of type 6602 is expected, and the asset's manufacturer
            ' takes that entry.
            Assert.AreEqual(1, Query("SELECT * FROM QuickAssign WHERE QItem = 'Sullair' AND ItemType = 6602").Rows.Count)
            Assert.AreEqual("Sullair", Query("SELECT Manufacturer FROM Equipment").Rows(0)(0))
            Assert.AreEqual("", String.Join(vbLf, Troubles))
        End Sub

        <Test>
        Public Sub AssetsPropertiesListShowsTheStoredProperties()
            Exec("INSERT INTO Equipment (Description) VALUES (?)", "Lathe")
            Exec("INSERT INTO Properties (Description) VALUES (?)", "North Plant")
            Exec("INSERT INTO Properties (Description) VALUES (?)", "South Yard")
            Dim shown As New List(Of String)
            ' The same answer serves both plain openings: it records the current-record label and
            ' the grid's row count, then closes.
            Dim look As Action(Of Form) = Sub(p)
                                              shown.Add(DirectCast(Part(p, "lblCurrentRecord"), Control).Text & " " & DirectCast(Part(p, "GridView1"), DevExpress.XtraGrid.Views.Grid.GridView).RowCount)
                                              p.Close()
                                          End Sub
            Run(Sub(f)
                    ' The list is opened three times, the second time through property assignment.
                    ' Both recorded texts must read "North Plant 2": the first property, with two
                    ' rows listed.
                    Press(f, "rbOpenProperties")
                    Press(f, "rbPropertyAssignment")
                    Press(f, "rbOpenProperties")
                End Sub, Reply("frmProperties", look), Reply("frmProperties", look), Reply("frmProperties", Sub(p)
                                                                                                             ' Deleting a property (Yes), then saving the list.
                                                                                                             Dim bs As BindingSource = Part(p, "bsProperties")
                                                                                                             bs.Position = bs.Find("Description", "South Yard")
                                                                                                             ' Remove and then EndEdit, as a user presses them;
                                                                                                             ' the message box that follows is met by the Yes
                                                                                                             ' entry after this answer.
                                                                                                             Nav(p, "dataMain", "Remove")
                                                                                                             Nav(p, "dataMain", "EndEdit")
                                                                                                             p.Close()
                                                                                                         End Sub), Answer("MessageBoxForm", DialogResult.Yes))
            Assert.AreEqual({"North Plant 2", "North Plant 2"}, shown.ToArray())
            ' Only North Plant remains, so the removal was stored.
            Assert.AreEqual({"North Plant"}, Query("SELECT Description FROM Properties").Rows.Cast(Of DataRow).Select(Function(r) r(0)).ToArray())
            Assert.AreEqual("", String.Join(vbLf, Troubles))
        End Sub

        <Test>
        Public Sub AssetsAttachmentsLinksAndHistory()
            Exec("INSERT INTO Equipment (Description, Reference, InService) VALUES (?, ?, True)", "Lathe", "LAT1")
            Exec("INSERT INTO Equipment (Description, Reference, InService) VALUES (?, ?, True)", "Pump", "PMP1")
            ' The two keys are read back after the inserts, because the expected attachment, link
            ' and history rows refer to them.
            Dim lathe As Integer = NewId("Equipment", "EquipID", "Description", "Lathe")
            Dim pump As Integer = NewId("Equipment", "EquipID", "Description", "Pump")
            Dim shown As New List(Of String), att As DataTable = Nothing, link As DataTable = Nothing, log As DataTable = Nothing, kept As Integer = 0
            Run(Sub(f)
                    Dim bs As BindingSource = Part(f, "bsAssets")
                    bs.Position = bs.Find("Description", "Lathe")
                    ' Each Append opens a window, met in order: the attachment editor, the asset
                    ' lookup picking Pump as the linked asset, and the history entry editor. The
                    ' history report then asks for a date range.
                    Nav(f, "dataAttachments", "Append")
                    Nav(f, "dataLinked", "Append")
                    Nav(f, "dataHistory", "Append")
                    Press(f, "rbRptPrintHistory")
                    att = Query("SELECT ParentID, Description, Path FROM Attachments")
                    link = Query("SELECT ParentID, ChildID, Description FROM Rec_Links")
                    log = Query("SELECT EquipCnt, Entry FROM EquipLog")
                    ' Without delete rights the navigator's Remove is refused and the link stays.
                    Dim rights As FieldInfo = Asm.GetType("JaltaVan.modAssets").GetField("Rt_Delete")
                    rights.SetValue(Nothing, False)
                    Try
                        Nav(f, "dataLinked", "Remove")
                    Finally
                        rights.SetValue(Nothing, True)
                    End Try
                    ' Read after the refused Remove: the one link is still bound.
                    kept = DirectCast(Part(f, "bsLinks"), BindingSource).Count
                    ' Deleting the asset and saving meet the two Yes entries, in order.
                    Press(f, "rbDBDelete")
                    Press(f, "rbSaveChanges")
                End Sub, Reply("frmAttachments", Sub(a)
                                                     DirectCast(Part(a, "txtAttachDescription"), Control).Text = "Manual"
                                                     DirectCast(Part(a, "txtAttachPath"), Control).Text = "/tmp/manual.pdf"
                                                     Handle(a, "btnOK_Click")
                                                 End Sub),
                Pick("frmAssetsLook", "bsAssets", "Description", "Pump"),
                Reply("frmAssetHistory", Sub(h)
                                             DirectCast(Part(h, "txtLogTitle"), Control).Text = "Oil change"
                                             Handle(h, "btnAccept_Click")
                                         End Sub),
                Reply("frmDateRange", Sub(d)
                                          DirectCast(Part(d, "ckUseAllDates"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                          Handle(d, "btnAccept_Click")
                                      End Sub), Preview(shown), Answer("MessageBoxForm", DialogResult.OK), Answer("MessageBoxForm", DialogResult.Yes), Answer("MessageBoxForm", DialogResult.Yes))
            Assert.AreEqual(1, att.Rows.Count)
            Assert.AreEqual(1, kept)
            Assert.AreEqual({lathe, "Manual", "/tmp/manual.pdf"}, att.Rows(0).ItemArray)
            ' The link's description joins the picked asset's reference and description: "PMP1"
            ' and "Pump" give "PMP1 - Pump".
            Assert.AreEqual({lathe, pump, "PMP1 - Pump"}, link.Rows(0).ItemArray)
            Assert.AreEqual({lathe, "Oil change"}, log.Rows(0).ItemArray)
            StringAssert.Contains("Oil change", shown.Single())
            ' Deleting the asset takes its attachment, link and history entry with it.
            Assert.AreEqual({"Pump"}, Query("SELECT Description FROM Equipment").Rows.Cast(Of DataRow).Select(Function(r) r(0)).ToArray())
            ' The three counts are added, so zero means none of the tables kept a row.
            Assert.AreEqual(0, Query("SELECT * FROM Attachments").Rows.Count + Query("SELECT * FROM Rec_Links").Rows.Count + Query("SELECT * FROM EquipLog").Rows.Count)
            Assert.AreEqual("", String.Join(vbLf, Troubles))
        End Sub

        <Test>
        Public Sub AssetsNotesPictureBarcodeAndLabels()
            Exec("INSERT INTO Equipment (Description, Reference, Selected) VALUES (?, ?, True)", "Lathe", "LAT1")
            ' The picture stands in a folder of its own: Mono's file dialog makes thumbnails of the pictures
            ' in the folder it lists, and an Open pressed meanwhile deadlocks with that thread.
            Dim shown As New List(Of String), picture As String = Path.Combine(Directory.CreateDirectory(Path.Combine(WorkDir, "pictures")).FullName, "lathe.png")
            ' An 8-by-8 PNG gives the picture dialog a real image to open.
            Using b As New Drawing.Bitmap(8, 8)
                b.Save(picture, Drawing.Imaging.ImageFormat.Png)
            End Using
            Run(Sub(f)
                    ' The windows come in this order: the notes editor, the file dialog for the
                    ' picture, the barcode designer, the label options, the print dialog and the
                    ' documents window. The two DialogForm entries are told apart only by that
                    ' order.
                    Press(f, "bnNotes")
                    Show(f, "tabOptions", "tabImage")
                    Handle(f, "btnSetPicture_Click")
                    Show(f, "tabOptions", "tabBarcode")
                    Handle(f, "btnBarcodeGetSerial_Click")
                    Handle(f, "btnBarcodeDesigner_Click")
                    Press(f, "rbSaveChanges")
                    Press(f, "rbPrintBarcode")
                    Press(f, "rbDocuments")
                End Sub, Reply("frmRichEditor", Sub(ed)
                                                    DirectCast(Part(ed, "RichEdit"), Control).Text = "Check belts"
                                                    Press(ed, "rbSaveClose")
                                                End Sub), Reply("DialogForm", Sub(d) UtilsBoxes.Choose(d.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).Select(Function(x) x.GetValue(d)).OfType(Of FileDialog)().First(), picture)),
                Answer("frmBarcodeDesigner", DialogResult.OK), Answer("frmLabelOptions", DialogResult.OK),
                Reply("DialogForm", Sub(p)
                                        shown.Add(p.Text)
                                        p.DialogResult = DialogResult.Cancel
                                    End Sub), Reply("frmDocuments", Sub(d)
                                                                        shown.Add(d.GetType().Name)
                                                                        d.Close()
                                                                    End Sub))
            ' The barcode text is expected to equal the reference LAT1, and the barcode and
            ' picture columns must hold data after the save.
            Dim r As DataRow = Query("SELECT Notes, BarcodeText, Barcode, Picture FROM Equipment").Rows(0)
            StringAssert.Contains("Check belts", CStr(r("Notes")))
            Assert.AreEqual("LAT1", r("BarcodeText"))
            Assert.IsFalse(IsDBNull(r("Barcode")), "barcode image")
            Assert.IsFalse(IsDBNull(r("Picture")), "picture")
            ' "Print" is the caption of the print dialog, which its answer cancels.
            Assert.AreEqual({"Print", "frmDocuments"}, shown.ToArray(), "label sheet sent to the print dialog, then the documents")
            Assert.AreEqual("", String.Join(vbLf, Troubles))
        End Sub

        <Test>
        Public Sub AssetsWithoutPictureOpensAndExportsNothing()
            Exec("INSERT INTO Equipment (Description, Reference) VALUES (?, ?)", "Lathe", "LAT1")
            ' The path offered to any file dialog that opens; the asset has no picture, so no file
            ' may be written there.
            Dim file As String = Path.Combine(WorkDir, "lathe.png")
            ' Unused entries raise no trouble, so this test holds whether or not a file dialog
            ' appears.
            Run(Sub(f)
                    Show(f, "tabOptions", "tabImage")
                    Handle(f, "btnOpenPicture_Click")
                    Handle(f, "btnExportPicture_Click")
                End Sub, Reply("DialogForm", Sub(d) UtilsBoxes.Choose(d.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).Select(Function(x) x.GetValue(d)).OfType(Of FileDialog)().First(), file)))
            Assert.AreEqual("", String.Join(vbLf, Troubles))
            Assert.IsFalse(IO.File.Exists(file))
        End Sub

        <Test>
        Public Sub AssetsDepreciationStraightLine()
            ' The asset was bought two years before today, with salvage 100 and a lifetime of 5.
            Exec("INSERT INTO Equipment (Description, PurchaseDate, Cost, SalvageValue, LifeTime) VALUES (?, ?, ?, ?, ?)", "Lathe", Today.AddYears(-2), "1000", 100, 5)
            Dim value As String = "", method As Integer = -1
            Run(Sub(f)
                    Show(f, "tabOptions", "grpAppraisal")
                    ' The appraisal raises a message box answered No and another answered OK, then
                    ' four windows of plain type Form answered OK. Because matching is by type
                    ' name, "Form" meets only windows whose type is Form itself.
                    Handle(f, "btnAppraisal_Click")
                    value = DirectCast(Part(f, "txtAppraisedValue"), Control).Text
                    method = DirectCast(Part(f, "cboMethod"), DevExpress.XtraEditors.ComboBoxEdit).SelectedIndex
                End Sub, Answer("MessageBoxForm", DialogResult.No), Answer("MessageBoxForm", DialogResult.OK),
                Answer("Form", DialogResult.OK), Answer("Form", DialogResult.OK), Answer("Form", DialogResult.OK), Answer("Form", DialogResult.OK))
            ' Straight-line depreciation here is (1000 − 100) / 5 = 180 a year, and the expected
            ' 820 is the cost less one such year. Method index 0 is the combo's first entry.
            Assert.AreEqual("820", value)
            Assert.AreEqual(0, method)
            Assert.AreEqual("", String.Join(vbLf, Troubles))
        End Sub

        <Test>
        Public Sub AssetsBillOfMaterials()
            Exec("INSERT INTO Equipment (Description) VALUES (?)", "Conveyor")
            ' Three stock parts, each with its description upper-cased as the part number; for
            ' example, "V-Belt" gives "V-BELT".
            For Each part As String In {"V-Belt", "Filter", "Bearing"}
                Exec("INSERT INTO Inventory (Description, PartNo) VALUES (?, ?)", part, part.ToUpper())
            Next
            Dim shown As New List(Of String), title As String = "", listed As Integer = -1
            Run(Sub(f)
                    ' The first bill-of-materials window appends twice, and each Append opens the
                    ' parts lookup while its answer runs. The V-Belt and Filter picks, listed
                    ' after that answer, therefore meet those lookups; the report preview and the
                    ' sub-assembly window come next.
                    Press(f, "rbBillofMaterials")
                    Press(f, "rbRptAssetMaterials")
                    Press(f, "rbMaterials_SubAssemblies")
                End Sub, Reply("frmAssetParts", Sub(p)
                                                    Nav(p, "DataNavigator1", "Append")
                                                    Nav(p, "DataNavigator1", "Append")
                                                    p.Close()
                                                End Sub),
                Pick("frmPartsLook", "bsInventory", "Description", "V-Belt"), Pick("frmPartsLook", "bsInventory", "Description", "Filter"), Preview(shown),
                Reply("frmAssetParts", Sub(p)
                                           title = DirectCast(Part(p, "lblFormTitle"), Control).Text
                                           ' Counted after the third Append picks the Bearing:
                                           ' three rows, the two earlier parts plus the new one.
                                           ' The Remove and its Yes confirmation leave two rows
                                           ' stored.
                                           Nav(p, "DataNavigator1", "Append")
                                           listed = DirectCast(Part(p, "bsAssetParts"), BindingSource).Count
                                           Nav(p, "DataNavigator1", "Remove")
                                           p.Close()
                                       End Sub), Pick("frmPartsLook", "bsInventory", "Description", "Bearing"), Answer("MessageBoxForm", DialogResult.Yes))
            StringAssert.Contains("V-Belt", shown.Single())
            StringAssert.Contains("Filter", shown.Single())
            StringAssert.Contains("Sub-Assembly Bill of Materials", title)
            Assert.AreEqual(3, listed)
            Assert.AreEqual(2, Query("SELECT * FROM Asset_Parts").Rows.Count)
            Assert.AreEqual("", String.Join(vbLf, Troubles))
        End Sub

        <Test>
        Public Sub AssetsWorkOrdersListAndReport()
            Exec("INSERT INTO Equipment (Description) VALUES (?)", "Boiler")
            ' The asset's key is read back so the work order can refer to it.
            Dim id As Integer = NewId("Equipment", "EquipID", "Description", "Boiler")
            Using cn As New OleDbConnection(WorkConn)
                cn.Open()
                ' Work orders live in MCWork. Status and type are both 1, and the start date is
                ' today.
                Dim cmd As New OleDbCommand("INSERT INTO WorkOrders (AssetID, Status, WOType, StartDate, Subject) VALUES (?, 1, 1, ?, ?)", cn)
                cmd.Parameters.AddWithValue("@a", id)
                cmd.Parameters.AddWithValue("@d", Today)
                cmd.Parameters.AddWithValue("@t", "Descale boiler")
                cmd.ExecuteNonQuery()
            End Using
            Dim listed As Integer = -1, shown As New List(Of String), dated As New List(Of String)
            Run(Sub(f)
                    ' Three windows come in turn: the asset's work order list, whose print opens a
                    ' preview, then the work order report twice, first for all dates with status
                    ' index 1, then for the default range.
                    Press(f, "rbAssetWO")
                    Press(f, "rbRptWorkOrders")
                    Press(f, "rbRptWorkOrders")
                End Sub, Reply("frmAssetWOs", Sub(w)
                                                  listed = DirectCast(Part(w, "bsWorkOrders"), BindingSource).Count
                                                  DirectCast(Part(w, "bsWorkOrders"), BindingSource).Position = 0
                                                  ' Position 0 makes the one listed order current
                                                  ' before it is printed.
                                                  Handle(w, "btnPrint_Click")
                                                  w.Close()
                                              End Sub), Preview(shown), Reply("frmAssetWORpt", Sub(r)
                                                                                                                   DirectCast(Part(r, "ckUseAllDates"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                                                                                                   DirectCast(Part(r, "cboStatus"), DevExpress.XtraEditors.ComboBoxEdit).SelectedIndex = 1
                                                                                                                   Handle(r, "btnAccept_Click")
                                                                                                               End Sub), Preview(shown),
                Reply("frmAssetWORpt", Sub(r)
                                           ' The default range, today to today, with the same-dates warning answered Yes.
                                           DirectCast(Part(r, "cboStatus"), DevExpress.XtraEditors.ComboBoxEdit).SelectedIndex = 1
                                           Handle(r, "btnAccept_Click")
                                       End Sub), Answer("MessageBoxForm", DialogResult.Yes), Preview(dated))
            ' dated holds only the third preview's text; shown holds the list's print and then the
            ' first report, in that order.
            StringAssert.Contains("Descale boiler", dated.Single(), "a work order started today is in today's report")
            Assert.AreEqual(1, listed)
            Assert.AreEqual(2, shown.Count, "the work order printed from the list, then the report")
            StringAssert.Contains("PRIMARY ASSET: BOILER", shown(0))
            StringAssert.Contains("Descale boiler", shown(1))
            Assert.AreEqual("", String.Join(vbLf, Troubles))
        End Sub

        <Test>
        Public Sub AssetsFuelUsageAndReport()
            ' A vehicle with no fuel entries yet.
            Exec("INSERT INTO Equipment (Description, IsVehicle) VALUES (?, True)", "Van")
            Dim shown As New List(Of String)
            Run(Sub(f)
                    ' The fuel report opens a date range dialog set to all dates, then a plain
                    ' Form window answered OK, then the preview, which must name the van and its
                    ' 40 units.
                    Press(f, "rbFuelUsage")
                    Press(f, "rbRptFuelCurrent")
                End Sub, Reply("frmFuelUsage", Sub(u)
                                                   ' The entry is added straight to the form's
                                                   ' DataTable with AssetUID unset, so the join
                                                   ' asserted below shows the save ties the row to the
                                                   ' current asset.
                                                   Dim dt As DataTable = Part(u, "dtFuel")
                                                   Dim row As DataRow = dt.NewRow()
                                                   row("Description") = "Diesel"
                                                   row("UnitsPurchased") = 40
                                                   row("Cost") = 62.5
                                                   dt.Rows.Add(row)
                                                   Handle(u, "btnSave_Click")
                                                   u.Close()
                                               End Sub),
                Reply("frmDateRange", Sub(d)
                                          DirectCast(Part(d, "ckUseAllDates"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                          Handle(d, "btnAccept_Click")
                                      End Sub), Answer("Form", DialogResult.OK), Preview(shown))
            Assert.AreEqual(1, Query("SELECT * FROM FuelUsage INNER JOIN Equipment ON FuelUsage.AssetUID = Equipment.EquipID WHERE Equipment.Description = 'Van'").Rows.Count)
            StringAssert.Contains("Van", shown.Single())
            StringAssert.Contains("40", shown.Single())
            Assert.AreEqual("", String.Join(vbLf, Troubles))
        End Sub

        <Test>
        Public Sub AssetsFuelUsageEditsAndDeletes()
            Exec("INSERT INTO Equipment (Description, IsVehicle) VALUES (?, True)", "Van")
            Dim van As Integer = NewId("Equipment", "EquipID", "Description", "Van")
            ' Two stored entries for the van: one to change from 40 to 45 and one to delete.
            Exec("INSERT INTO FuelUsage (AssetUID, Description, UnitsPurchased) VALUES (?, ?, ?)", van, "Diesel", 40)
            Exec("INSERT INTO FuelUsage (AssetUID, Description, UnitsPurchased) VALUES (?, ?, ?)", van, "Petrol", 10)
            Run(Sub(f) Press(f, "rbFuelUsage"), Reply("frmFuelUsage", Sub(u)
                                                                        Dim dt As DataTable = Part(u, "dtFuel")
                                                                        dt.Select("Description = 'Diesel'")(0)("UnitsPurchased") = 45
                                                                        ' Delete marks the row, so the save is expected to
                                                                        ' remove it from the database, not just from the
                                                                        ' table.
                                                                        dt.Select("Description = 'Petrol'")(0).Delete()
                                                                        ' A new entry as the user makes it: typed into the grid's last (new) row, then Tab.
                                                                        Dim grid As DataGridView = Part(u, "gridFuel")
                                                                        ' The grid's last row is its new-row placeholder.
                                                                        ' Editing a cell there and calling
                                                                        ' NotifyCurrentCellDirty make the grid take the
                                                                        ' typed text, and moving the current cell to Meter
                                                                        ' commits the cell and adds the row to the table
                                                                        ' before the save.
                                                                        grid.CurrentCell = grid.Rows(grid.Rows.Count - 1).Cells("Description")
                                                                        grid.BeginEdit(True)
                                                                        grid.EditingControl.Text = "AdBlue"
                                                                        grid.NotifyCurrentCellDirty(True)
                                                                        grid.CurrentCell = grid.CurrentRow.Cells("Meter")
                                                                        Handle(u, "btnSave_Click")
                                                                        ' The new row's units are set after its first save,
                                                                        ' so the second save must update the entry just
                                                                        ' inserted rather than add another.
                                                                        dt.Select("Description = 'AdBlue'")(0)("UnitsPurchased") = 5
                                                                        Handle(u, "btnSave_Click")
                                                                        u.Close()
                                                                    End Sub))
            Dim rows As DataTable = Query("SELECT Description, UnitsPurchased FROM FuelUsage ORDER BY Description")
            ' Sorted by description, the expected rows are AdBlue with 5 and Diesel with 45,
            ' compared as Double; Petrol is gone.
            Assert.AreEqual({"AdBlue", 5.0, "Diesel", 45.0}, rows.Rows.Cast(Of DataRow).SelectMany(Function(r) r.ItemArray).ToArray())
            Assert.AreEqual("", String.Join(vbLf, Troubles))
        End Sub

        <Test>
        Public Sub AssetsRecordReportAndGridReset()
            Exec("INSERT INTO Equipment (Description, Manufacturer) VALUES (?, ?)", "Chiller", "Carrier")
            Dim shown As New List(Of String)
            Run(Sub(f)
                    ' The record preview comes first, then saving the grid layout (OK), then
                    ' resetting it (Yes, then OK), meeting the answers in order.
                    Press(f, "rbPrintPreview")
                    Press(f, "rbSaveGrid")
                    Press(f, "rbResetGrid")
                End Sub, Preview(shown), Answer("MessageBoxForm", DialogResult.OK), Answer("MessageBoxForm", DialogResult.Yes), Answer("MessageBoxForm", DialogResult.OK))
            StringAssert.Contains("Carrier", shown.Single())
            ' GetSetting reads the value saved under that application, section and key, and
            ' "RESET" is expected after the reset. DeleteSetting then removes it so it does not
            ' carry into later runs.
            Assert.AreEqual("RESET", GetSetting("Maintenance Coordinator", "Assets", "MainGrid"))
            DeleteSetting("Maintenance Coordinator", "Assets", "MainGrid")
            Assert.AreEqual("", String.Join(vbLf, Troubles))
        End Sub

        <Test>
        Public Sub AssetsSpecialFieldGroup()
            Exec("INSERT INTO Equipment (Description) VALUES (?)", "Lathe")
            ' An existing group, Pumps, with ParentID 0 and module 4000; creating the new group
            ' must leave it unchanged.
            Exec("INSERT INTO Special (ParentID, ModuleNo, GroupName, Title1) VALUES (0, 4000, ?, ?)", "Pumps", "Flow")
            Run(Sub(f)
                    ' The special fields window adds a group and accepts. The plain Form that
                    ' follows gets "Motors" typed into its first TextBox, and the group picker
                    ' then selects Motors.
                    Press(f, "rbSpecialLists")
                    Show(f, "tabOptions")
                    Nav(f, "dataSpecial", "Append")
                    ' The value is typed into the first user field of the appended record, and the
                    ' edit is ended so it is stored.
                    DirectCast(Part(f, "txtUser1"), Control).Text = "7.5"
                    Nav(f, "dataSpecial", "EndEdit")
                End Sub, Reply("frmSpecialFields", Sub(g)
                                                       Handle(g, "btnAddNew_Click")
                                                       Handle(g, "btnAccept_Click")
                                                   End Sub),
                Reply("Form", Sub(b)
                                  b.Controls.OfType(Of TextBox)().First().Text = "Motors"
                                  b.DialogResult = DialogResult.OK
                              End Sub), Pick("frmSpecialGroups", "bsSpecial", "GroupName", "Motors"))
            Dim lathe As Integer = NewId("Equipment", "EquipID", "Description", "Lathe")
            Assert.AreEqual({"Flow"}, Query("SELECT Title1 FROM Special WHERE GroupName = 'Pumps'").Rows.Cast(Of DataRow).Select(Function(r) r(0)).ToArray(), "the existing group stays")
            Dim rows As DataTable = Query("SELECT GroupName, Title1, Field1 FROM Special WHERE ParentID = " & lathe)
            ' The lathe's row carries the new group name, the default title "User Field 1" and the
            ' typed 7.5 as text.
            Assert.AreEqual({"Motors", "User Field 1", "7.5"}, rows.Rows(0).ItemArray)
            Assert.AreEqual("", String.Join(vbLf, Troubles))
        End Sub

        <Test>
        Public Sub AssetsMetersEditorSaves()
            Exec("INSERT INTO Equipment (Description, UseMeter, MeterValue) VALUES (?, True, 100)", "Generator")
            Run(Sub(f) Press(f, "rbMetersEditor"), Reply("frmEnterMeters", Sub(m)
                                                                            ' The reading is changed on the editor's current row
                                                                            ' and accepted; the stored value is checked as
                                                                            ' 250.0.
                                                                            DirectCast(DirectCast(Part(m, "bsAssets"), BindingSource).Current, DataRowView)("MeterValue") = 250
                                                                            Handle(m, "btnAccept_Click")
                                                                        End Sub))
            Assert.AreEqual(250.0, CDbl(Query("SELECT MeterValue FROM Equipment").Rows(0)(0)))
            Assert.AreEqual("", String.Join(vbLf, Troubles))
        End Sub

        <Test>
        Public Sub AssetsSpreadsheetReport()
            Exec("INSERT INTO Equipment (Description, Manufacturer, InService) VALUES (?, ?, True)", "Chiller", "Carrier")
            Dim cells As New List(Of String)
            Run(Sub(f) Press(f, "rbExcelReportWizard"), Reply("frmAssetWizard", Sub(w) Handle(w, "btnAccept_Click")),
                Reply("frmSpread", Sub(s)
                                       ' A breadth-first walk of the spread window's controls. The
                                       ' list grows as each control's children are appended, and i
                                       ' stops when it reaches the count, after the last control,
                                       ' so the loop's upper bound is never met.
                                       Dim grids As New List(Of Control)({s})
                                       For i As Integer = 0 To Integer.MaxValue
                                           If i >= grids.Count Then Exit For
                                           grids.AddRange(grids(i).Controls.Cast(Of Control))
                                       Next
                                       ' The first DataGridView found in that walk holds the
                                       ' sheet, and every cell's formatted text is gathered.
                                       For Each row As DataGridViewRow In grids.OfType(Of DataGridView).First().Rows
                                           cells.AddRange(row.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.FormattedValue)))
                                       Next
                                       s.Close()
                                   End Sub))
            CollectionAssert.Contains(cells, "Chiller")
            CollectionAssert.Contains(cells, "Carrier")
            Assert.AreEqual("", String.Join(vbLf, Troubles))
        End Sub

        <Test>
        Public Sub AssetsPredictiveReportMeasuresBetweenReplacements()
            Exec("INSERT INTO Equipment (Description) VALUES (?)", "Fan")
            Dim id As Integer = NewId("Equipment", "EquipID", "Description", "Fan")
            Using cn As New OleDbConnection(WorkConn)
                cn.Open()
                ' Two completed work orders (status 9) for the fan, each with one part 7, "Fan
                ' belt". VB date literals read month first, so the second date lies 60 days after
                ' the first: 31 in January, 28 in February and 1 in March.
                For Each done As Date In {#1/1/2026#, #3/2/2026#}
                    Dim wo As New OleDbCommand("INSERT INTO WorkOrders (AssetID, Status, WOType, CompletionDate, Subject) VALUES (?, 9, 1, ?, 'Belt')", cn)
                    wo.Parameters.AddWithValue("@a", id)
                    wo.Parameters.AddWithValue("@d", done)
                    wo.ExecuteNonQuery()
                    ' The part is tied to the work order just inserted, taken as the one with the
                    ' largest UniqueID.
                    Dim part As New OleDbCommand("INSERT INTO WOParts (WorkID, PartID, Description) SELECT MAX(UniqueID), 7, 'Fan belt' FROM WorkOrders", cn)
                    part.ExecuteNonQuery()
                Next
            End Using
            Dim shown As New List(Of String)
            ' A message box answered OK comes first, then the report dialog set to all dates.
            Run(Sub(f) Press(f, "rbRptPredictive"), Answer("MessageBoxForm", DialogResult.OK),
                Reply("frmAssetWORpt", Sub(r)
                                           DirectCast(Part(r, "ckUseAllDates"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                           Handle(r, "btnAccept_Click")
                                       End Sub), Preview(shown))
            StringAssert.Contains(FormatDateTime(#1/1/2026#, DateFormat.ShortDate), shown.Single())
            ' FormatNumber(60, 1) gives the 60-day gap between the two replacements with one
            ' decimal in the current culture. The first date is checked in the culture's short
            ' format.
            StringAssert.Contains(FormatNumber(60, 1), shown.Single())
            Assert.AreEqual("", String.Join(vbLf, Troubles))
        End Sub
    End Class
End Namespace
