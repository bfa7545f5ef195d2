Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports NUnit.Framework
Imports zalsaRex

Namespace Tests

    ''' <summary>
    ''' The pickers of the lookups library (024 zalsaRex), called through clsLookups the way the
    ''' module programs call them, on a fresh MCMain database in a temp working folder.
    ''' </summary>
    <TestFixture, Apartment(Threading.ApartmentState.STA)>
    Public Class LookupsPickers

        ''' <summary>
        ''' For each test, WorkDir is the fresh folder, OldDir is the directory to return to, and
        ''' Conn is the MCMain connection string that every test reads and writes.
        ''' </summary>
        Private WorkDir As String
        Private OldDir As String
        Private Conn As String

        ''' <summary>
        ''' Runs before each test, so each test starts from newly created and updated databases in
        ''' its own folder.
        ''' </summary>
        <SetUp>
        Public Sub MakeDatabase()
            ' Kept so that TearDown can restore the process-wide current directory, which is
            ' changed just below.
            OldDir = Environment.CurrentDirectory
            WorkDir = Path.Combine(Path.GetTempPath(), "lookups-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(WorkDir)
            Environment.CurrentDirectory = WorkDir
            ' A Driver with an empty form name matches no form type. It acts on nothing and only
            ' notes and cancels the modal boxes that show while the databases are created and
            ' updated. Using disposes it, which stops its timer and prints what it noted.
            Using boxes As New Driver("", Nothing)
                Conn = JetTestDb.ProgramDbs(WorkDir)("MCMain")
            End Using
            ' The library takes its connections from the suite settings once, while connMain is blank.
            modLookups.connMain = Conn
            modLookups.GetMCSet()
        End Sub

        ''' <summary>
        ''' Runs after each test, including a failed one. It disposes only the driver created last,
        ''' so a driver left running by a test that stopped early does not go on cancelling dialogs
        ''' in the next test.
        ''' </summary>
        <TearDown>
        Public Sub LeaveWorkFolder()
            If Driver.Running IsNot Nothing Then Driver.Running.Dispose()
            Environment.CurrentDirectory = OldDir
            ' A failed delete is swallowed, so cleanup never turns a passed test into an error;
            ' the folder then stays under the temp path.
            Try
                Directory.Delete(WorkDir, True)
            Catch
            End Try
        End Sub

        ''' <summary>
        ''' Handing the array to JetTestDb.Exec's ParamArray passes it as the whole argument list
        ''' rather than as one element, so the values keep their order.
        ''' </summary>
        Private Sub Exec(ByVal sql As String, ParamArray values() As Object)
            JetTestDb.Exec(Conn, sql, values)
        End Sub

        ''' <summary>Moves a form's binding source to the row whose column holds value.</summary>
        Private Shared Sub GoTo_(ByVal frm As Form, ByVal bs As String, ByVal column As String, ByVal value As Object)
            ' The filter is removed first, so a row hidden by the form's filter can still be
            ' found. Find answers the row's index in the list, and setting Position moves the
            ' form's current record to that row.
            Dim b As BindingSource = Part(frm, bs)
            b.RemoveFilter()
            b.Position = b.Find(column, value)
        End Sub

        ''' <summary>
        ''' Acts on the library dialog named formName once it shows, as the user would. Any other
        ''' box that shows (an error message) is noted and closed, so a fault never hangs the run.
        ''' </summary>
        Private Class Driver
            Implements IDisposable
            ''' <summary>
            ''' This is a Windows Forms timer, which ticks on the UI thread through the message
            ''' loop. ShowDialog keeps that loop running, so the handler runs while the test's Show
            ''' call is blocked on the dialog; the fixture runs STA for these forms.
            ''' </summary>
            Private WithEvents Tick As New Timer With {.Interval = 100}
            Private ReadOnly FormName As String
            Private ReadOnly Act As Action(Of Form)
            ''' <summary>
            ''' Set on the first match so that Act runs only once, even when the dialog stays
            ''' visible over several ticks.
            ''' </summary>
            Private Done As Boolean
            ''' <summary>
            ''' Collects exceptions thrown by Act, dialogs that Act left open, and every other modal
            ''' box seen. The tests assert that the joined text is empty.
            ''' </summary>
            Public ReadOnly Troubles As New List(Of String)
            ''' <summary>
            ''' The Driver constructed last. Each New overwrites it, so after a nested driver is
            ''' created it no longer points to the outer one.
            ''' </summary>
            Public Shared Running As Driver

            Public Sub New(ByVal formName As String, ByVal act As Action(Of Form))
                Me.FormName = formName
                Me.Act = act
                Running = Me
                Tick.Start()
            End Sub

            Private Sub Tick_Tick(sender As Object, e As EventArgs) Handles Tick.Tick
                ' OpenForms is copied first, so forms that open or close while Act runs, or while
                ' a result is set, do not disturb the loop.
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    ' Hidden forms are skipped, so only forms a user could see are acted on or
                    ' cancelled.
                    If Not f.Visible Then Continue For
                    ' Forms are matched by their type's name, not by caption; with an empty
                    ' FormName nothing matches.
                    If f.GetType().Name = FormName AndAlso Not Done Then
                        Done = True
                        Try
                            ' Act runs inside the Try, so a failing step is recorded instead of
                            ' being thrown out of the timer event.
                            Act(f)
                        Catch ex As Exception
                            Troubles.Add(ex.ToString())
                        End Try
                        ' If Act left the dialog up with no result, that is noted and the dialog
                        ' is given Cancel. Setting DialogResult on a modal form closes it, so the
                        ' blocked Show call returns and the run does not hang.
                        If f.Visible AndAlso f.DialogResult = DialogResult.None Then
                            Troubles.Add(FormName & " left open")
                            f.DialogResult = DialogResult.Cancel
                        End If
                    ElseIf f.Modal Then
                        Troubles.Add(f.GetType().Name & ": " & f.Text & " " & String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text)))
                        f.DialogResult = DialogResult.Cancel
                    End If
                Next
            End Sub

            ''' <summary>
            ''' One trouble per line; an empty string means nothing went wrong.
            ''' </summary>
            Public Overrides Function ToString() As String
                Return String.Join(vbLf, Troubles)
            End Function

            ''' <summary>
            ''' Troubles are written to the console so they show in the test output even when the
            ''' test checks something else. Stopping the timer ends the driver's actions; Running is
            ''' not cleared.
            ''' </summary>
            Public Sub Dispose() Implements IDisposable.Dispose
                If Troubles.Count > 0 Then Console.WriteLine(ToString())
                Tick.Stop()
                Tick.Dispose()
            End Sub
        End Class

        ''' <summary>
        ''' Button.PerformClick does nothing when the button cannot be selected, for example when it
        ''' sits on a tab page that is not in front; Press covers that case.
        ''' </summary>
        Private Shared Sub Click(ByVal frm As Form, ByVal name As String)
            DirectCast(Part(frm, name), Button).PerformClick()
        End Sub

        ''' <summary>Clicks a module screen's button as the user does, also on a tab page not in front.</summary>
        Private Shared Sub Press(ByVal frm As Form, ByVal name As String)
            ' Calls the button's protected OnClick through reflection, which raises Click whether
            ' or not the button can currently be selected.
            GetType(Button).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Part(frm, name), {EventArgs.Empty})
        End Sub

        <Test>
        Public Sub LookupsQuickPicksValueOfItsList()
            ' Two rows have ItemType 3020 and one has 3030. Only the first two may show in the
            ' Parts_Location list, which the seen list checks.
            Exec("INSERT INTO QuickAssign (QItem, ItemType) VALUES (?, ?)", "Shelf A", 3020)
            Exec("INSERT INTO QuickAssign (QItem, ItemType) VALUES (?, ?)", "Shelf B", 3020)
            Exec("INSERT INTO QuickAssign (QItem, ItemType) VALUES (?, ?)", "Other list", 3030)
            Dim lk As New clsLookups
            Dim seen As New List(Of String)
            Dim registry As String = ""
            ' While the dialog is still open, the driver reads the list and the MC\Temp setting,
            ' then moves to the second entry and accepts.
            Dim drv As New Driver("frmQuickLook",
                Sub(f)
                    Dim bs As BindingSource = Part(f, "bsQuickAssign")
                    For Each r As DataRowView In bs.List
                        seen.Add(r("QItem"))
                    Next
                    registry = GetSetting("MC", "Temp", "Connect", "")
                    GoTo_(f, "bsQuickAssign", "QItem", "Shelf B")
                    Click(f, "btnAccept")
                End Sub)
            ' ShowQuick blocks until the dialog closes, and the driver's timer acts on the dialog
            ' meanwhile. An accepted pick answers 1 and leaves the picked text in qwkText.
            Dim rc As Short = lk.ShowQuick(Conn, clsLookups.Quick_Type.Parts_Location, "Locations")
            ' The driver is disposed before the asserts, so its timer stops and its troubles print
            ' even if an assert fails.
            drv.Dispose()
            Assert.AreEqual("", drv.ToString())
            Assert.AreEqual(1, rc)
            Assert.AreEqual("Shelf A|Shelf B", String.Join("|", seen))
            Assert.AreEqual("Shelf B", lk.qwkText)
            ' The forms read the caller's connection under MC\Temp while the dialog is open.
            Assert.AreEqual(Conn, registry)
        End Sub

        <Test>
        Public Sub LookupsQuickAddsValueToItsList()
            ' Contacts (001): the contact title's list button; a new title added in the list and taken.
            Using main As New Contacts.frmMainContacts()
                ' The contacts screen is opened with Show, so it is not modal and no driver
                ' cancels it. DoEvents lets pending messages run before its button is pressed.
                main.Show()
                Application.DoEvents()
                Dim drv As New Driver("frmQuickLook",
                    Sub(f)
                        DirectCast(Part(f, "txtNewItem"), TextBox).Text = "Warden"
                        Click(f, "btnAdd")
                        Click(f, "btnAccept")
                    End Sub)
                ' Press is used rather than Click because the title's list button need not be on
                ' the page in front.
                Press(main, "btnContactTitle")
                drv.Dispose()
                Assert.AreEqual("", drv.ToString())
                ' The title added in the dialog and then accepted lands in the screen's title box.
                Assert.AreEqual("Warden", DirectCast(Part(main, "cboContactTitle"), Control).Text)
            End Using
            Dim dt As New DataTable
            ' Read after the screen is closed: exactly one row of ItemType 6004 holds the new
            ' title, so Add stored it once.
            Dim da As New OleDbDataAdapter("SELECT QItem FROM QuickAssign WHERE ItemType = 6004", Conn)
            da.Fill(dt)
            Assert.AreEqual(1, dt.Rows.Count)
            Assert.AreEqual("Warden", dt.Rows(0)("QItem"))
        End Sub

        <Test>
        Public Sub LookupsPicksEmployee()
            Exec("INSERT INTO Employees (Name, Reference, Crew, OfficePhone, Inactive) VALUES (?, ?, ?, ?, 0)", "Ann Able", "ABLE", "Day", "555-0101")
            Exec("INSERT INTO Employees (Name, Reference, Crew, OfficePhone, Inactive) VALUES (?, ?, ?, ?, 0)", "Bob Baker", "BAKE", "Night", "555-0102")
            Dim lk As New clsLookups
            Dim drv As New Driver("frmEmployLook",
                Sub(f)
                    GoTo_(f, "bsEmployees", "Name", "Bob Baker")
                    Click(f, "btnAccept")
                End Sub)
            ' Accepting after moving to the second employee answers 1 and fills the rec fields
            ' from that row.
            Dim rc As Short = lk.ShowEmployees(Conn, False, True)
            drv.Dispose()
            Assert.AreEqual("", drv.ToString())
            Assert.AreEqual(1, rc)
            Assert.AreEqual("Bob Baker", lk.recName)
            Assert.AreEqual("BAKE", lk.recRef)
            Assert.AreEqual("Night", lk.recCrew)
            ' recUID holds the row's counter value, which is positive for any stored row.
            Assert.Greater(lk.recUID, 0)
            ' The details of an employee no longer on file open empty, and Cancel closes them.
            drv = New Driver("frmEmployLook", Sub(f) Click(f, "btnCancel"))
            rc = lk.ShowEmployees(Conn, False, False, "999")
            drv.Dispose()
            Assert.AreEqual("", drv.ToString())
            Assert.AreEqual(2, rc)
        End Sub

        <Test>
        Public Sub LookupsPicksAsset()
            Exec("INSERT INTO Equipment (Description, Reference, Manufacturer, ModelNo, InService) VALUES (?, ?, ?, ?, ?)", "Boiler", "BOIL1", "Acme", "B-200", True)
            Exec("INSERT INTO Equipment (Description, Reference, Manufacturer, ModelNo, InService) VALUES (?, ?, ?, ?, ?)", "Chiller", "CHIL1", "Cool Co", "C-9", True)
            Dim lk As New clsLookups
            Dim drv As New Driver("frmAssetsLook",
                Sub(f)
                    GoTo_(f, "bsAssets", "Description", "Chiller")
                    Click(f, "btnAccept")
                End Sub)
            ' Accepting on the second asset answers 1 and puts its description, reference and
            ' model number in the rec fields.
            Dim rc As Short = lk.ShowAssets(Conn, True, True)
            drv.Dispose()
            Assert.AreEqual("", drv.ToString())
            Assert.AreEqual(1, rc)
            Assert.AreEqual("Chiller", lk.recDescription)
            Assert.AreEqual("CHIL1", lk.recRef)
            Assert.AreEqual("C-9", lk.recModel)
        End Sub

        <Test>
        Public Sub LookupsDeleteThenSaveKeepsTheOtherEdits()
            ' Assets (013) and Inventory (015) open these lookups editable: a row deleted, another
            ' renamed (and an asset added), then saved with EndEdit.
            Exec("INSERT INTO Equipment (Description, InService) VALUES (?, ?)", "Boiler", True)
            Exec("INSERT INTO Equipment (Description, InService) VALUES (?, ?)", "Chiller", True)
            Exec("INSERT INTO Inventory (Description, Discontinue) VALUES (?, ?)", "Belt", False)
            Exec("INSERT INTO Inventory (Description, Discontinue) VALUES (?, ?)", "Filter", False)
            Dim boxes As New List(Of String)
            ' The same script runs on both editable lookups. Each spec splits on | into the form
            ' name, binding source, navigator, row to delete and row to rename. For the first
            ' spec, Boiler is deleted and Chiller becomes Chiller 2.
            For Each look In {"frmAssetsLook|bsAssets|dataEquipment|Boiler|Chiller", "frmPartsLook|bsInventory|dataInventory|Belt|Filter"}
                Dim p() As String = look.Split("|"c)
                Dim drv As New Driver(p(0),
                    Sub(f)
                        Dim nav As DevExpress.XtraEditors.DataNavigator = Part(f, p(2))
                        ' The function handed to UtilsBoxes answers None for the lookup form
                        ' itself and Yes for any other box; Captions is read once the script is
                        ' done.
                        Using yes As New UtilsBoxes(Function(b) If(b Is f, DialogResult.None, DialogResult.Yes))
                            GoTo_(f, p(1), "Description", p(3))
                            nav.PerformClick(nav.Buttons.Remove)
                            GoTo_(f, p(1), "Description", p(4))
                            ' The details tab is brought to the front before typing into the
                            ' description box.
                            Dim page = Part(f, "tabDetails")
                            page.Parent.SelectedTabPage = page
                            TypeInto(Part(f, "txtDescription"), p(4) & " 2")
                            ' Only the Assets lookup appends a row; that row reads back below as
                            ' New Asset.
                            If p(0) = "frmAssetsLook" Then nav.PerformClick(nav.Buttons.Append)
                            ' EndEdit commits the edits before Cancel closes the dialog, so Cancel
                            ' does not discard them.
                            nav.PerformClick(nav.Buttons.EndEdit)
                            Click(f, "btnCancel")
                            boxes.AddRange(yes.Captions.Skip(1))
                        End Using
                    End Sub)
                Dim lk As New clsLookups
                If p(0) = "frmAssetsLook" Then lk.ShowAssets(Conn, False) Else lk.ShowParts(Conn)
                drv.Dispose()
                Assert.AreEqual("", drv.ToString())
            Next
            ' Only the delete's question shows; the deleted rows are gone, the renames and the added asset saved.
            Assert.AreEqual({"Warning", "Warning"}, boxes.ToArray())
            ' Sorted, Equipment holds the renamed Chiller 2 and the appended New Asset, with
            ' Boiler gone; Inventory holds only Filter 2, with Belt gone.
            Assert.AreEqual({"Chiller 2", "New Asset"}, JetTestDb.Query(Conn, "SELECT Description FROM Equipment ORDER BY Description").Rows.Cast(Of DataRow)().Select(Function(r) r(0)).ToArray())
            Assert.AreEqual({"Filter 2"}, JetTestDb.Query(Conn, "SELECT Description FROM Inventory").Rows.Cast(Of DataRow)().Select(Function(r) r(0)).ToArray())
        End Sub

        <Test>
        Public Sub LookupsPicksPartWithoutReference()
            Exec("INSERT INTO Inventory (Description, PartNo, Manufacturer, Discontinue) VALUES (?, ?, ?, ?)", "Belt", "BT-1", "Gates", False)
            ' Inventory (015): the part movement report's part button; a part with no Reference.
            Using dlg As New LanbeRex.frmMoveReport()
                ' The LanbeRex report dialog is shown non-modally so that its part button can be
                ' pressed.
                dlg.Show()
                Application.DoEvents()
                Dim drv As New Driver("frmPartsLook",
                    Sub(f)
                        GoTo_(f, "bsInventory", "Description", "Belt")
                        Click(f, "btnAccept")
                    End Sub)
                Press(dlg, "btnSelPart")
                drv.Dispose()
                Assert.AreEqual("", drv.ToString())
                Dim box As Control = Part(dlg, "txtPart")
                Assert.AreEqual("Belt", box.Text)
                ' Tag is an Object, so CInt turns it into a number, and that number must be
                ' positive as well as the box showing the description.
                Assert.Greater(CInt(box.Tag), 0)
            End Using
        End Sub

        <Test>
        Public Sub LookupsPartsAcceptsNothingFromAnEmptyList()
            ' Only a discontinued part: the list of active parts is empty, so Accept has nothing to pick.
            Exec("INSERT INTO Inventory (Description, PartNo, Discontinue) VALUES (?, ?, ?)", "Old Belt", "OB-1", True)
            Dim lk As New clsLookups
            Dim drv As New Driver("frmPartsLook",
                Sub(f)
                    ' Accept on the empty list must not end the dialog as a pick. Cancel then
                    ' closes it, and rc 2 shows that Cancel, not Accept, ended it.
                    Click(f, "btnAccept")
                    Click(f, "btnCancel")
                End Sub)
            Dim rc As Short = lk.ShowParts(Conn)
            drv.Dispose()
            Assert.AreEqual("", drv.ToString())
            Assert.AreEqual(2, rc)
        End Sub

        <Test>
        Public Sub LookupsAddPartTellsOfAnEditItCouldNotSave()
            ' Another user changes the part while it is open here: the edit is not saved, and the user is told.
            Exec("INSERT INTO Inventory (Description, PartNo, Manufacturer, Discontinue) VALUES (?, ?, ?, ?)", "Filter", "F-10", "Brand", False)
            Dim lk As New clsLookups
            Dim boxes As Driver = Nothing
            Dim drv As New Driver("frmAddPart",
                Sub(f)
                    GoTo_(f, "bsInventory", "PartNo", "F-10")
                    ' The row is changed through a separate connection after the form has loaded
                    ' it, so the form's save meets a row changed underneath it.
                    Exec("UPDATE Inventory SET Manufacturer = ? WHERE PartNo = ?", "Other Brand", "F-10")
                    DirectCast(Part(f, "txtDescription"), Control).Text = "Oil Filter"
                    ' A second driver with no form name records the error box that EndEdit raises.
                    ' Only its text is checked below, and it is disposed before Cancel so it stops
                    ' noting boxes.
                    boxes = New Driver("", Nothing)
                    Dim nav As DevExpress.XtraEditors.DataNavigator = Part(f, "dataParts")
                    nav.PerformClick(nav.Buttons.EndEdit)
                    boxes.Dispose()
                    Click(f, "btnCancel")
                End Sub)
            lk.ShowAddPart(Conn)
            drv.Dispose()
            ' boxes is set only inside Act, so it would still be Nothing here if the dialog had
            ' never shown.
            StringAssert.Contains("Update Record Error", boxes.ToString())
        End Sub

        <Test>
        Public Sub LookupsAddPartPicksPartForOrder()
            ' Reorder 4 and UnitType Each are the values that must come back as recPartQty and
            ' recPartUnitType.
            Exec("INSERT INTO Inventory (Description, PartNo, Manufacturer, Reorder, UnitType, Discontinue) VALUES (?, ?, ?, ?, ?, ?)", "Filter", "F-10", "Brand", 4, "Each", False)
            Dim lk As New clsLookups
            Dim drv As New Driver("frmAddPart",
                Sub(f)
                    GoTo_(f, "bsInventory", "PartNo", "F-10")
                    Click(f, "btnAccept")
                End Sub)
            Dim rc As Short = lk.ShowAddPart(Conn)
            drv.Dispose()
            Assert.AreEqual("", drv.ToString())
            Assert.AreEqual(1, rc)
            Assert.Greater(lk.recUID, 0)
            Assert.AreEqual(4, lk.recPartQty)
            Assert.AreEqual("Each", lk.recPartUnitType)
        End Sub

        <Test>
        Public Sub LookupsAddPartChecksAndMakesReference()
            ' Purchasing's Add Item: a part's reference made with the auto-ID button, then checked.
            Exec("INSERT INTO Inventory (Description, PartNo, Reference, Discontinue) VALUES (?, ?, ?, ?)", "Filter", "F-10", "FILT00001", False)
            ' FILT00001 is already taken by the F-10 part. This second Filter part has no
            ' reference, so its auto-ID comes out as FILT00002.
            Exec("INSERT INTO Inventory (Description, Discontinue) VALUES (?, ?)", "Filter element", False)
            Dim lk As New clsLookups
            Dim auto As String = "", boxes As Driver = Nothing
            Dim drv As New Driver("frmAddPart",
                Sub(f)
                    boxes = New Driver("", Nothing)
                    ' CallByName sets SelectedTabPage late-bound, which brings the details tab to
                    ' the front.
                    CallByName(Part(f, "tabControl"), "SelectedTabPage", CallType.Let, Part(f, "tabDetails"))
                    GoTo_(f, "bsInventory", "Description", "Filter element")
                    Press(f, "btnAutoID")
                    ' The auto-made reference is read before it is overwritten with the one
                    ' already taken.
                    auto = DirectCast(Part(f, "txtReference"), Control).Text
                    DirectCast(Part(f, "txtReference"), Control).Text = "FILT00001"
                    ' Checking FILT00001 on the part that does not own it gives the WARNING box,
                    ' which the boxes driver records first.
                    Press(f, "btnCheckReference")
                    GoTo_(f, "bsInventory", "PartNo", "F-10")
                    DirectCast(Part(f, "txtReference"), Control).Text = "FILT00001"
                    ' Checking on F-10, which owns FILT00001, gives the Check Reference box, which
                    ' is recorded second.
                    Press(f, "btnCheckReference")
                    boxes.Dispose()
                    Click(f, "btnCancel")
                End Sub)
            lk.ShowAddPart(Conn)
            drv.Dispose()
            Assert.AreEqual("", drv.ToString())
            Assert.AreEqual("FILT00002", auto)
            ' Another part's reference warns; the part's own reference is unique.
            Assert.AreEqual({"MessageBoxForm: WARNING OK", "MessageBoxForm: Check Reference OK"}, boxes.Troubles.Where(Function(t) t.StartsWith("MessageBox")).ToArray())
        End Sub

        <Test>
        Public Sub LookupsPicksVendor()
            ' The first vendor has a full address and the second has none.
            Exec("INSERT INTO Contacts (Company, ContactName, Address1, City, State, Zip) VALUES (?, ?, ?, ?, ?, ?)", "Ace Supply", "Al", "1 Elm St", "Dayton", "OH", "45402")
            Exec("INSERT INTO Contacts (Company, ContactName) VALUES (?, ?)", "Best Parts", "Bea")
            Dim lk As New clsLookups
            Dim drv As New Driver("frmVendors",
                Sub(f)
                    GoTo_(f, "bsContacts", "Company", "Ace Supply")
                    Click(f, "btnAccept")
                End Sub)
            ' Accepting on the first vendor answers 1 and fills the rec fields from its contact
            ' row.
            Dim rc As Short = lk.ShowVendors(Conn, True, True)
            drv.Dispose()
            Assert.AreEqual("", drv.ToString())
            Assert.AreEqual(1, rc)
            Assert.AreEqual("Ace Supply", lk.recCompany)
            Assert.AreEqual("Al", lk.recName)
            ' recAddress is built from Address1, then a line of city, state and zip in the form
            ' City, ST Zip, with each line ending in vbCrLf.
            Assert.AreEqual("1 Elm St" & vbCrLf & "Dayton, OH 45402" & vbCrLf, lk.recAddress)
            Assert.Greater(lk.recUID, 0)
        End Sub

        <Test>
        Public Sub LookupsPicksDateRange()
            Dim lk As New clsLookups
            Dim drv As New Driver("frmDateRange",
                Sub(f)
                    ' EditValue is set late-bound through CallByName on both date editors, giving
                    ' the first and last day of one month.
                    CallByName(Part(f, "dateStart"), "EditValue", CallType.Let, New Date(2026, 3, 1))
                    CallByName(Part(f, "dateEnd"), "EditValue", CallType.Let, New Date(2026, 3, 31))
                    ' This is the same as the Click helper, written out.
                    DirectCast(Part(f, "btnAccept"), Button).PerformClick()
                End Sub)
            Dim rc As Short = lk.ShowDateRange(False)
            drv.Dispose()
            Assert.AreEqual("", drv.ToString())
            Assert.AreEqual(1, rc)
            Assert.AreEqual(New Date(2026, 3, 1), lk.DRStart)
            Assert.AreEqual(New Date(2026, 3, 31), lk.DREnd)
        End Sub

        <Test>
        Public Sub LookupsPicksDate()
            Dim lk As New clsLookups
            Dim drv As New Driver("frmSelectDate",
                Sub(f)
                    ' SetDate selects one day in the calendar. The starting date given to
                    ' ShowSelDate is a different day, so DateSelected must come from the calendar.
                    DirectCast(Part(f, "MonthCalendar1"), MonthCalendar).SetDate(New Date(2026, 5, 20))
                    Click(f, "btnAccept")
                End Sub)
            ' The starting date is passed as text in the current culture's short date format.
            Dim rc As Short = lk.ShowSelDate(FormatDateTime(New Date(2026, 5, 1), DateFormat.ShortDate), "Due Date")
            drv.Dispose()
            Assert.AreEqual("", drv.ToString())
            Assert.AreEqual(1, rc)
            Assert.AreEqual(New Date(2026, 5, 20), lk.DateSelected)
        End Sub

        <Test>
        Public Sub LookupsPicksState()
            ' Contacts (001): the state button of the address.
            Using main As New Contacts.frmMainContacts()
                main.Show()
                Application.DoEvents()
                Dim drv As New Driver("frmStates",
                    Sub(f)
                        Dim lst As ListBox = Part(f, "lstStates")
                        ' Picks the first item that begins with OH and a space; the state box must
                        ' then receive only the code, OH.
                        lst.SelectedItem = lst.Items.Cast(Of String)().First(Function(x) x.StartsWith("OH "))
                        Click(f, "btnAccept")
                    End Sub)
                ' Press is used because the state button need not be on the page in front.
                Press(main, "btnSelectState")
                drv.Dispose()
                Assert.AreEqual("", drv.ToString())
                Assert.AreEqual("OH", DirectCast(Part(main, "txtState"), Control).Text)
            End Using
        End Sub

    End Class

End Namespace
