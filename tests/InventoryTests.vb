Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports NUnit.Framework

Namespace Tests

    ''' <summary>
    ''' The Inventory module (015 LanbeRex): its main screen on fresh MCMain and ZalroZa databases in a
    ''' temp working folder, worked through its own ribbon items, buttons and dialogs. Dialogs are
    ''' answered by a timer as a user would.
    ''' </summary>
    <TestFixture, Apartment(Threading.ApartmentState.STA)>
    Public Class InventoryModule

        ''' <summary>
        ''' Per-test temp folder. The program runs with this folder as its current directory, and
        ''' teardown deletes it.
        ''' </summary>
        Private WorkDir As String
        ''' <summary>
        ''' Current directory from before the test, restored in teardown.
        ''' </summary>
        Private OldDir As String
        ''' <summary>
        ''' Connection string of the fresh MCMain database. Exec and Query use it unless told
        ''' otherwise.
        ''' </summary>
        Private Conn As String

        <SetUp>
        Public Sub MakeDatabases()
            OldDir = Environment.CurrentDirectory
            ' A GUID in N format (32 hex digits, no dashes) keeps the folders of separate tests
            ' apart.
            WorkDir = Path.Combine(Path.GetTempPath(), "inv-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(WorkDir)
            Environment.CurrentDirectory = WorkDir
            ' ProgramDbs returns connection strings keyed by database name. Both are given to
            ' zalsaRex.modLookups before any form opens, so the program works on these fresh
            ' files.
            Dim c As Dictionary(Of String, String) = JetTestDb.ProgramDbs(WorkDir)
            Conn = c("MCMain")
            zalsaRex.modLookups.connMain = Conn
            zalsaRex.modLookups.connBuy = c("ZalroZa")
            ' Two seeded parts, in this order: Bearing 6204 (stock 10, minimum 2) and V-Belt A42
            ' (stock 1, minimum 3). The tests refer to them as PartCnt 1 and 2, and the belt is
            ' the one below its minimum.
            Exec("INSERT INTO Inventory (Description, Reference, InStockQty, MinLevel) VALUES (?, ?, ?, ?)", "Bearing 6204", "BR62", 10, 2)
            Exec("INSERT INTO Inventory (Description, Reference, InStockQty, MinLevel) VALUES (?, ?, ?, ?)", "V-Belt A42", "VB42", 1, 3)
        End Sub

        <TearDown>
        Public Sub LeaveWorkFolder()
            ' Forms from OpenMain are never put in Using blocks, so every open form is disposed
            ' here. A copy of the list is walked because disposing changes OpenForms.
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                f.Dispose()
            Next
            Environment.CurrentDirectory = OldDir
            ' A failed delete is ignored, so cleanup cannot fail a test whose assertions passed.
            Try
                Directory.Delete(WorkDir, True)
            Catch
            End Try
        End Sub

        Private Sub Exec(ByVal sql As String, ByVal ParamArray values() As Object)
            JetTestDb.Exec(Conn, sql, values)
        End Sub

        ''' <summary>
        ''' Reads from MCMain unless another connection string is given, as the transfer test does
        ''' for its remote database.
        ''' </summary>
        Private Function Query(ByVal sql As String, Optional ByVal conString As String = Nothing) As DataTable
            Return JetTestDb.Query(If(conString, Conn), sql)
        End Function

        ''' <summary>The main screen, shown and loaded as the program starts it.</summary>
        Private Shared Function OpenMain() As LanbeRex.frmMainParts
            Dim frm As New LanbeRex.frmMainParts()
            frm.Show()
            ' DoEvents lets the form's load and posted messages run, so its binding sources are
            ' filled when the test reads them.
            Application.DoEvents()
            Return frm
        End Function

        ''' <summary>Clicks the grid row that shows the text, as a user picks it.</summary>
        Private Shared Sub PickRow(ByVal frm As Form, ByVal grid As String, ByVal text As String)
            ' The grid's Table is walked as DataGridView rows, and the first row with any cell
            ' equal to the text is used (First throws if there is none). Setting CurrentCell moves
            ' to that row as a click would.
            Dim table = DirectCast(Part(frm, grid), DevExpress.XtraGrid.GridControl).Table
            ' text.Equals(c.Value) is string equality, so only a cell holding that exact string
            ' matches; numbers and nulls never do.
            Dim row = table.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells.Cast(Of DataGridViewCell)().Any(Function(c) text.Equals(c.Value)))
            table.CurrentCell = row.Cells(0)
        End Sub

        ''' <summary>Brings the tab page that holds the control to the front, as the user does before editing it.</summary>
        Private Shared Sub ShowPageOf(ByVal frm As Form, ByVal box As Control)
            Dim page As Control = box
            ' Walks up the parents. The control must sit inside an XtraTabPage, or the walk runs
            ' off the top of the form and fails.
            Do Until TypeOf page Is DevExpress.XtraTab.XtraTabPage
                page = page.Parent
            Loop
            DirectCast(Part(frm, "TabControl"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = DirectCast(page, DevExpress.XtraTab.XtraTabPage)
            ' DoEvents lets the page switch finish before the test edits the control.
            Application.DoEvents()
        End Sub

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
            ''' 150 ms ticks. With the 60-tick limit below, each step's window gets 60 × 150 ms = 9
            ''' seconds to show.
            ''' </summary>
            Private WithEvents Tick As New Timer With {.Interval = 150}
            ''' <summary>
            ''' Expected windows in order, each paired with the action to run on it. A key is
            ''' matched against the window's type name.
            ''' </summary>
            Private ReadOnly Steps As New List(Of KeyValuePair(Of String, Action(Of Form)))
            ''' <summary>
            ''' Index of the next expected step. It equals Steps.Count once all steps are used or
            ''' after a timeout.
            ''' </summary>
            Private NextStep As Integer
            ''' <summary>
            ''' True from the moment a step's action is posted until it starts. A tick in between
            ''' therefore cannot match the same window again.
            ''' </summary>
            Private Busy As Boolean
            ''' <summary>
            ''' Ticks since the last step matched.
            ''' </summary>
            Private Waited As Integer
            ''' <summary>
            ''' Every unexpected window, missed step or action exception. Each test asserts that the
            ''' joined list is empty.
            ''' </summary>
            Public ReadOnly Troubles As New List(Of String)

            ''' <summary>
            ''' Steps must be added before the click that opens the first window, and the order of
            ''' On calls is the order the windows must appear in. Starting an already running timer
            ''' has no effect.
            ''' </summary>
            Public Sub [On](ByVal key As String, ByVal act As Action(Of Form))
                Steps.Add(New KeyValuePair(Of String, Action(Of Form))(key, act))
                Tick.Start()
            End Sub

            Private Sub Tick_Tick(sender As Object, e As EventArgs) Handles Tick.Tick
                If Busy Then Return
                Waited += 1
                ' After 60 idle ticks, the waiting step is recorded and all remaining steps are
                ' dropped. Later windows are then cancelled as troubles, so the test's call can
                ' return.
                If NextStep < Steps.Count AndAlso Waited > 60 Then
                    Troubles.Add("never showed: " & Steps(NextStep).Key)
                    NextStep = Steps.Count
                End If
                ' Only the topmost modal window is answered: a dialog opened from a dialog covers it.
                For Each f As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToList()
                    ' Hidden and non-modal forms, the main screen among them, are passed over.
                    If Not f.Visible OrElse Not f.Modal Then Continue For
                    Dim name As String = f.GetType().Name
                    If NextStep < Steps.Count AndAlso name = Steps(NextStep).Key Then
                        Dim act As Action(Of Form) = Steps(NextStep).Value
                        NextStep += 1
                        Waited = 0
                        Busy = True
                        ' The action is posted to the form, so it runs after this tick's handler
                        ' returns, inside the window's own modal loop. Busy is cleared first: an
                        ' action that opens a nested dialog blocks, and the timer must keep
                        ' answering that dialog in the meantime.
                        f.BeginInvoke(New MethodInvoker(Sub()
                                                            Busy = False
                                                            Try
                                                                act(f)
                                                            Catch ex As Exception
                                                                Troubles.Add(ex.ToString())
                                                                f.DialogResult = DialogResult.Cancel
                                                            End Try
                                                        End Sub))
                        Return
                    Else
                        ' An unexpected modal window is recorded with its type, its caption and
                        ' every control's text, then cancelled. At most one window is handled per
                        ' tick.
                        Troubles.Add(name & ": " & f.Text & " " & String.Join(" ", AllControls(f).Select(Function(c) c.Text)))
                        f.DialogResult = DialogResult.Cancel
                        Return
                    End If
                Next
            End Sub

            ''' <summary>
            ''' Empty only when every step matched and no stray window or exception came up.
            ''' </summary>
            Public Overrides Function ToString() As String
                Return String.Join(vbLf, Troubles)
            End Function

            Public Sub Dispose() Implements IDisposable.Dispose
                ' Stopping the timer ends all answering for this driver; the next test's windows
                ' belong to a new one.
                Tick.Stop()
                Tick.Dispose()
            End Sub
        End Class

        <Test>
        Public Sub InventoryStartLoadsParts()
            ' Parts load in insertion order: two rows, with the bearing current.
            Dim frm = OpenMain()
            Assert.AreEqual(2, Source(frm, "bsInventory").Count)
            Assert.AreEqual("Bearing 6204", DirectCast(Source(frm, "bsInventory").Current, DataRowView)("Description"))
        End Sub

        <Test>
        Public Sub InventoryBrowseAddEditAndDelete()
            Dim frm = OpenMain()
            Dim bs = Source(frm, "bsInventory")
            ' Next moves from the bearing to the belt before the add.
            Click(frm, "rbDBNext")
            Assert.AreEqual("V-Belt A42", DirectCast(bs.Current, DataRowView)("Description"))
            Using drv As New Driver()
                ' The add dialog gets a description and a part number; btnSelect confirms it.
                drv.On("frmAddNewPart", Sub(f)
                                            DirectCast(Part(f, "txtDescription"), Control).Text = "Seal Kit"
                                            DirectCast(Part(f, "txtPartNo"), Control).Text = "SK-1"
                                            Click(f, "btnSelect")
                                        End Sub)
                Click(frm, "rbAddNew")
                Assert.AreEqual("", drv.ToString())
            End Using
            ' The new part becomes current, and adding it writes a Created movement under its
            ' PartCnt.
            Assert.AreEqual("Seal Kit", DirectCast(bs.Current, DataRowView)("Description"))
            Dim id As Integer = CInt(Query("SELECT PartCnt FROM Inventory WHERE PartNo = 'SK-1'").Rows(0)(0))
            Assert.AreEqual("Created", Query("SELECT ActivityType FROM Parts_Move WHERE PartCnt = " & id).Rows(0)(0))
            ' An edit made through the current row is stored by rbSaveChanges.
            DirectCast(bs.Current, DataRowView)("Manufacturer") = "Acme"
            Click(frm, "rbSaveChanges")
            Assert.AreEqual("Acme", Query("SELECT Manufacturer FROM Inventory WHERE PartCnt = " & id).Rows(0)(0))
            Using drv As New Driver()
                ' Delete asks for confirmation. After Yes, rbDBPost writes the delete to the
                ' database, leaving the two seeded parts.
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                Click(frm, "rbDBDelete")
                Assert.AreEqual("", drv.ToString())
            End Using
            Click(frm, "rbDBPost")
            Assert.AreEqual(0, Query("SELECT * FROM Inventory WHERE PartCnt = " & id).Rows.Count)
            Assert.AreEqual(2, Query("SELECT * FROM Inventory").Rows.Count)
        End Sub

        <Test>
        Public Sub InventoryLookupAndFilters()
            ' The belt (PartCnt 2) gets location Shop and is put into group 1, Belts, whose type
            ' 3000 is the number these tests also use as ModuleNo for part records.
            Exec("UPDATE Inventory SET Location = ? WHERE Reference = ?", "Shop", "VB42")
            Exec("INSERT INTO Parts_Groups (Description, Type) VALUES (?, ?)", "Belts", 3000)
            Exec("INSERT INTO Parts_Assign (GroupCnt, PartCnt) VALUES (?, ?)", 1, 2)
            Dim frm = OpenMain()
            Dim bs = Source(frm, "bsInventory")
            Using drv As New Driver()
                drv.On("frmInventoryLook", Sub(f)
                                               Dim tree = DirectCast(Part(f, "TreeList1"), TreeView)
                                               Assert.IsTrue(f.ClientRectangle.Contains(tree.Location), "the group view opens in sight")
                                               Assert.AreEqual("Belts", tree.Nodes(0).Text)
                                               ' The tree's first node is the group, and its first
                                               ' child is the part assigned to it. Accepting that
                                               ' child makes the belt current.
                                               tree.SelectedNode = tree.Nodes(0).Nodes(0)
                                               Click(f, "btnAccept")
                                           End Sub)
                Click(frm, "rbPartLookup")
                Assert.AreEqual("", drv.ToString())
            End Using
            Assert.AreEqual("V-Belt A42", DirectCast(bs.Current, DataRowView)("Description"))
            ' From the first row, the understock view keeps only parts below their minimum. With
            ' stock 1 against minimum 3, the belt is the only one; the bearing has 10 against 2.
            Click(frm, "rbDBFirst")
            Click(frm, "rbSortUnderstock")
            Assert.AreEqual(1, bs.Count)
            Assert.AreEqual("V-Belt A42", DirectCast(bs.Current, DataRowView)("Description"))
            Click(frm, "rbSortDefault")
            Assert.AreEqual(2, bs.Count)
            Using drv As New Driver()
                ' The filter wizard's location field limits the list to parts in Shop, which is
                ' only the belt.
                drv.On("frmInventoryRpt", Sub(f)
                                              DirectCast(Part(f, "txtLocation"), Control).Text = "Shop"
                                              Click(f, "btnAccept")
                                          End Sub)
                Click(frm, "rbFilterWizard")
                Assert.AreEqual("", drv.ToString())
            End Using
            Assert.AreEqual(1, bs.Count)
            Assert.AreEqual("Shop", DirectCast(bs.Current, DataRowView)("Location"))
        End Sub

        <Test>
        Public Sub InventoryPartGroupsAssignAndRemove()
            ' Two groups of type 3000. The part current when the form opens is PartCnt 1.
            Exec("INSERT INTO Parts_Groups (Description, Type) VALUES (?, ?)", "Belts", 3000)
            Exec("INSERT INTO Parts_Groups (Description, Type) VALUES (?, ?)", "Bearings", 3000)
            Dim frm = OpenMain()
            Using drv As New Driver()
                drv.On("frmPartGroups", Sub(f)
                                            PickRow(f, "gridGroups", "Bearings")
                                            Click(f, "btnSelect")
                                        End Sub)
                Click(frm, "btnAddGroup")
                Assert.AreEqual("", drv.ToString())
            End Using
            ' The chosen group shows in the part's list, and one Parts_Assign row links it to part
            ' 1.
            Dim list = DirectCast(Part(frm, "listGroups"), ListBox)
            Assert.AreEqual("Bearings", list.Items(0))
            Assert.AreEqual(1, Query("SELECT * FROM Parts_Assign WHERE PartCnt = 1").Rows.Count)
            list.SelectedIndex = 0
            Using drv As New Driver()
                ' Removal is confirmed with Yes. It clears both the link row and the list entry.
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                Click(frm, "btnRemoveGroup")
                Assert.AreEqual("", drv.ToString())
            End Using
            Assert.AreEqual(0, Query("SELECT * FROM Parts_Assign").Rows.Count)
            Assert.AreEqual(0, list.Items.Count)
        End Sub

        <Test>
        Public Sub InventorySubstitutePartAdded()
            ' As Add New leaves it: no reference.
            Exec("INSERT INTO Inventory (Description) VALUES (?)", "Gasket G1")
            ' The gasket is the third part inserted, so it is PartCnt 3.
            Dim frm = OpenMain()
            Dim nav = DirectCast(Part(frm, "dataSubs"), DevExpress.XtraEditors.DataNavigator)
            ' Each pass appends one substitute to the current part, the bearing, through the
            ' lookup. The group view is turned off so the flat grid shows the part to pick, and
            ' each pass gets a new Driver because each Append opens its own lookup.
            For Each name As String In {"V-Belt A42", "Gasket G1"}
                Using drv As New Driver()
                    drv.On("frmInventoryLook", Sub(f)
                                                   DirectCast(Part(f, "ckViewPartGroups"), DevExpress.XtraEditors.CheckEdit).Checked = False
                                                   PickRow(f, "GridControl1", name)
                                                   Click(f, "btnAccept")
                                               End Sub)
                    nav.PerformClick(nav.Buttons.Append)
                    Assert.AreEqual("", drv.ToString())
                End Using
            Next
            ' One Parts_Subs row with SubID 3 must belong to part 1 and carry the gasket's
            ' description.
            Dim subs = Query("SELECT PartCnt, SubID, Description FROM Parts_Subs WHERE SubID = 3")
            Assert.AreEqual(1, subs.Rows.Count)
            Assert.AreEqual(1, CInt(subs.Rows(0)("PartCnt")))
            Assert.AreEqual("Gasket G1", subs.Rows(0)("Description"))
            ' btnViewSubPart moves the main screen to the selected substitute's part.
            Click(frm, "btnViewSubPart")
            Assert.AreEqual("Gasket G1", DirectCast(Source(frm, "bsInventory").Current, DataRowView)("Description"))
            ' The screen is disposed before reopening, so the new one reads the substitutes from
            ' the database. The joined PartIDs give VB42 for the belt and nothing for the gasket,
            ' whose null reference joins as empty: VB42|.
            frm.Dispose()
            ' Loaded again, the substitutes of part 1 show the references they were given.
            Assert.AreEqual("VB42|", String.Join("|", Source(OpenMain(), "bsParts_Subs").Cast(Of DataRowView)().Select(Function(r) r("PartID"))))
        End Sub

        <Test>
        Public Sub InventoryPrimaryVendorAndEquipmentSaved()
            ' The contact and the equipment are the first rows of their tables, so both get ID 1.
            Exec("INSERT INTO Contacts (Company) VALUES (?)", "Belt World")
            Exec("INSERT INTO Equipment (Description, Reference, Inservice) VALUES (?, ?, ?)", "Conveyor 3", "CV3", True)
            Dim frm = OpenMain()
            ShowPageOf(frm, DirectCast(Part(frm, "txtVendor"), Control))
            Using drv As New Driver()
                ' Both steps sit in one Driver. The vendor lookup answers btnVendor's click and
                ' the asset lookup answers btnAsset's, in that order, and each picks row 0.
                drv.On("frmVendors", Sub(f)
                                         Source(f, "bsContacts").Position = 0
                                         Click(f, "btnAccept")
                                     End Sub)
                drv.On("frmAssetsLook", Sub(f)
                                            Source(f, "bsAssets").Position = 0
                                            Click(f, "btnAccept")
                                        End Sub)
                Click(frm, "btnVendor")
                Click(frm, "btnAsset")
                Assert.AreEqual("", drv.ToString())
            End Using
            Click(frm, "rbSaveChanges")
            ' The joined fields read Belt World|1|Conveyor 3|1: vendor name and ID, then equipment
            ' name and ID.
            Assert.AreEqual("Belt World|1|Conveyor 3|1", String.Join("|", Query("SELECT Vendor, VendorID, EquipmentName, EquipmentID FROM Inventory WHERE PartCnt = 1").Rows(0).ItemArray))
            Using drv As New Driver()
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                ' The equipment box's first button, after a Yes, empties the equipment. Saved
                ' again, the row reads Belt World|1||, with the two emptied equipment fields
                ' joining as nothing.
                Dim box = DirectCast(Part(frm, "txtEquipment"), DevExpress.XtraEditors.ButtonEdit)
                box.PerformClick(box.Properties.Buttons(0))
                Assert.AreEqual("", drv.ToString())
            End Using
            Click(frm, "rbSaveChanges")
            Assert.AreEqual("Belt World|1||", String.Join("|", Query("SELECT Vendor, VendorID, EquipmentName, EquipmentID FROM Inventory WHERE PartCnt = 1").Rows(0).ItemArray))
        End Sub

        <Test>
        Public Sub InventoryPartGroupDeleted()
            Exec("INSERT INTO Parts_Groups (Description, Type) VALUES (?, ?)", "Belts", 3000)
            Exec("INSERT INTO Parts_Groups (Description, Type) VALUES (?, ?)", "Bearings", 3000)
            Dim frm = OpenMain()
            Using drv As New Driver()
                drv.On("frmPartGroups", Sub(f)
                                            ' Inside the group dialog, Belts is picked and removed
                                            ' and the edit is ended. A new group is then appended
                                            ' before the dialog is cancelled.
                                            PickRow(f, "gridGroups", "Belts")
                                            Dim nav = DirectCast(Part(f, "dataGroups"), DevExpress.XtraEditors.DataNavigator)
                                            nav.PerformClick(nav.Buttons.Remove)
                                            ' OK saves the delete; a group added afterwards is stored.
                                            nav.PerformClick(nav.Buttons.EndEdit)
                                            nav.PerformClick(nav.Buttons.Append)
                                            f.DialogResult = DialogResult.Cancel
                                        End Sub)
                ' These two steps come while the group dialog's own action is still running, which
                ' works because Busy is cleared before an action starts. The message box raised
                ' there gets Yes and the InputBox window gets Valves; in the end Belts is gone and
                ' Bearings and Valves remain.
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                drv.On(InputBox, Sub(f) Answer(f, "Valves"))
                Click(frm, "btnAddGroup")
                Assert.AreEqual("", drv.ToString())
            End Using
            Assert.AreEqual("Bearings|Valves", String.Join("|", Query("SELECT Description FROM Parts_Groups").Rows.Cast(Of DataRow)().Select(Function(r) r(0))))
        End Sub

        <Test>
        Public Sub InventoryCheckoutAndReceiptSaved()
            Dim frm = OpenMain()
            ShowPageOf(frm, DirectCast(Part(frm, "txtInStockQty"), Control))
            ' Two moves on the bearing: a checkout of 3, then a receipt of 5. Stock on screen goes
            ' 10 − 3 + 5 = 12 before saving.
            For Each move In {New With {.Qty = 3, .Reason = "Normal Checkout"}, New With {.Qty = 5, .Reason = "Item Received"}}
                Using drv As New Driver()
                    drv.On("frmCheckout", Sub(f)
                                              DirectCast(Part(f, "spinQuantity"), DevExpress.XtraEditors.SpinEdit).Value = move.Qty
                                              DirectCast(Part(f, "txtCheckedOutBy"), Control).Text = "Sam"
                                              DirectCast(Part(f, "cboCheckoutReason"), DevExpress.XtraEditors.ComboBoxEdit).EditValue = move.Reason
                                              Click(f, "btnSelect")
                                          End Sub)
                    Click(frm, "rbPartsCheckout")
                    Assert.AreEqual("", drv.ToString())
                End Using
            Next
            Assert.AreEqual("12", DirectCast(Part(frm, "txtInStockQty"), Control).Text)
            Click(frm, "rbSaveChanges")
            Assert.AreEqual(12, CInt(Query("SELECT InStockQty FROM Inventory WHERE PartCnt = 1").Rows(0)(0)))
            ' Each move writes one Parts_Move row in order: the checkout first, then the receipt
            ' of 5 by Sam.
            Dim moves = Query("SELECT ActivityType, Qty, UserName FROM Parts_Move WHERE PartCnt = 1 ORDER BY MoveCnt")
            Assert.AreEqual(2, moves.Rows.Count)
            Assert.AreEqual("Normal Checkout", moves.Rows(0)("ActivityType"))
            Assert.AreEqual(5, CInt(moves.Rows(1)("Qty")))
            Assert.AreEqual("Sam", moves.Rows(1)("UserName"))
        End Sub

        <Test>
        Public Sub InventoryMovementAndCostRecordsDeleted()
            ' Part 1 gets one cost record and two moves: an old checkout and a receipt dated
            ' today. The range delete removes moves older than the picked date.
            Exec("INSERT INTO Parts_Costs (ParentID, VendorName, UnitCost, Qty, CostDate) VALUES (?, ?, ?, ?, ?)", 1, "Belt World", 4.5, 2, New Date(2024, 5, 2))
            Exec("INSERT INTO Parts_Move (PartCnt, ActivityType, Qty, ActDate) VALUES (?, ?, ?, ?)", 1, "Normal Checkout", 2, New Date(2020, 1, 6))
            Exec("INSERT INTO Parts_Move (PartCnt, ActivityType, Qty, ActDate) VALUES (?, ?, ?, ?)", 1, "Item Received", 5, Date.Today)
            Dim frm = OpenMain()
            ' Without delete rights the range delete is refused, as the costs range delete is.
            Dim rtDelete = GetType(LanbeRex.frmMainParts).Assembly.GetType("LanbeRex.modInventory").GetField("Rt_Delete")
            rtDelete.SetValue(Nothing, False)
            Try
                Using drv As New Driver()
                    drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.OK)
                    DirectCast(Part(frm, "mnuMoveDeleteRange"), DevExpress.XtraBars.BarItem).PerformClick()
                    Assert.AreEqual("", drv.ToString())
                End Using
            Finally
                rtDelete.SetValue(Nothing, True)
            End Try
            ' The delete was refused, so both moves remain.
            Assert.AreEqual(2, Query("SELECT * FROM Parts_Move").Rows.Count)
            Using drv As New Driver()
                ' The picked date lies after the old move and before today. Yes confirms the
                ' delete and OK answers the result box.
                drv.On("frmSelectDate", Sub(f)
                                            Dim cal = DirectCast(Part(f, "MonthCalendar1"), MonthCalendar)
                                            cal.SetDate(New Date(2023, 3, 1))
                                            f.DialogResult = DialogResult.OK
                                        End Sub)
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.OK)
                DirectCast(Part(frm, "mnuMoveDeleteRange"), DevExpress.XtraBars.BarItem).PerformClick()
                Assert.AreEqual("", drv.ToString())
            End Using
            ' Only today's receipt survives, both in the database and in the form's move list.
            Dim left = Query("SELECT ActivityType FROM Parts_Move WHERE PartCnt = 1")
            Assert.AreEqual(1, left.Rows.Count)
            Assert.AreEqual("Item Received", left.Rows(0)(0))
            Assert.AreEqual(1, Source(frm, "bsParts_Move").Count)
            Using drv As New Driver()
                ' Deleting the record from its menu, confirmed with Yes, empties Parts_Costs.
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                DirectCast(Part(frm, "mnuDeleteRecord"), DevExpress.XtraBars.BarItem).PerformClick()
                Assert.AreEqual("", drv.ToString())
            End Using
            Assert.AreEqual(0, Query("SELECT * FROM Parts_Costs").Rows.Count)
        End Sub

        <Test>
        Public Sub InventoryItemSheetPreview()
            Exec("UPDATE Inventory SET Manufacturer = ? WHERE PartCnt = 1", "SKF")
            Dim frm = OpenMain()
            Dim text As String = ""
            Using drv As New Driver()
                drv.On("frmPrintPreview", Sub(f)
                                              Dim doc = Part(f, "C1PrintDocument1")
                                              ' The preview's document text is read through its
                                              ' non-public BodyText method by reflection, then the
                                              ' preview is cancelled. The sheet must carry the
                                              ' part's reference and manufacturer.
                                              text = CStr(doc.GetType().GetMethod("BodyText", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(doc, Nothing))
                                              f.DialogResult = DialogResult.Cancel
                                          End Sub)
                Click(frm, "rbPrintPreview")
                Assert.AreEqual("", drv.ToString())
            End Using
            StringAssert.Contains("BR62", text)
            StringAssert.Contains("SKF", text)
        End Sub

        <Test>
        Public Sub InventorySpreadsheetReport()
            ' Every part gets unit price 12.5, inside the 1 to 1000 cost range entered below, so
            ' both parts appear in the spreadsheet.
            Exec("UPDATE Inventory SET UnitPrice = ?", 12.5)
            Dim frm = OpenMain()
            Dim cells As New List(Of String)
            Using drv As New Driver()
                drv.On("frmInventoryRpt", Sub(f)
                                              ' A cost range typed as the culture shows it, thousands separator included.
                                              DirectCast(Part(f, "ckIgnoreCosts"), DevExpress.XtraEditors.CheckEdit).Checked = False
                                              DirectCast(Part(f, "calcLower"), Control).Text = "1"
                                              ' N2 formats with the current culture, e.g. 1,000.00
                                              ' in en-US.
                                              DirectCast(Part(f, "calcHigher"), Control).Text = (1000).ToString("N2")
                                              Click(f, "btnAccept")
                                          End Sub)
                drv.On("frmSpread", Sub(f)
                                        Dim grid = AllControls(f).OfType(Of DataGridView)().First()
                                        For Each r As DataGridViewRow In grid.Rows
                                            For Each c As DataGridViewCell In r.Cells
                                                ' c.Value & "" turns Nothing into an empty string
                                                ' before CStr.
                                                cells.Add(CStr(c.Value & ""))
                                            Next
                                        Next
                                        f.DialogResult = DialogResult.Cancel
                                    End Sub)
                Click(frm, "rbInventoryReportExcel")
                Assert.AreEqual("", drv.ToString())
            End Using
            CollectionAssert.Contains(cells, "Bearing 6204")
            CollectionAssert.Contains(cells, "V-Belt A42")
        End Sub

        <Test>
        Public Sub InventoryScanCheckout()
            Dim frm = OpenMain()
            Using drv As New Driver()
                ' The scan window checks out 2 of BR62 and saves. The save's message box opens
                ' while this click runs and gets OK. The scan window is then on top again and the
                ' third step cancels it, and the last step answers Yes to the box that follows.
                drv.On("frmBarCheckout", Sub(f)
                                             DirectCast(Part(f, "txtReference"), Control).Text = "BR62"
                                             DirectCast(Part(f, "spinQuantity"), DevExpress.XtraEditors.SpinEdit).Value = 2
                                             DirectCast(Part(f, "cboCheckoutReason"), DevExpress.XtraEditors.ComboBoxEdit).EditValue = "Normal Checkout"
                                             Click(f, "btnSaveChanges")
                                         End Sub)
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.OK)
                drv.On("frmBarCheckout", Sub(f) f.DialogResult = DialogResult.Cancel)
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                Click(frm, "rbScanCheckout")
                Assert.AreEqual("", drv.ToString())
            End Using
            ' Stock is 10 − 2 = 8 in the database, with a Normal Checkout move of 2. The main
            ' screen's current row shows the new stock too.
            Assert.AreEqual(8, CInt(Query("SELECT InStockQty FROM Inventory WHERE PartCnt = 1").Rows(0)(0)))
            Assert.AreEqual(2, CInt(Query("SELECT Qty FROM Parts_Move WHERE PartCnt = 1 AND ActivityType = 'Normal Checkout'").Rows(0)(0)))
            Assert.AreEqual(8, CInt(DirectCast(Source(frm, "bsInventory").Current, DataRowView)("InStockQty")))
        End Sub

        <Test>
        Public Sub InventorySpecialFieldFourShowsAndSaves()
            ' A Special row for part 1 with ModuleNo 3000. Its Field4 must appear in txtUser4 on
            ' opening and take the typed value on save.
            Exec("INSERT INTO Special (ParentID, ModuleNo, GroupName, Field4) VALUES (?, ?, ?, ?)", 1, 3000, "Sizes", "Blue")
            Dim frm = OpenMain()
            Dim box = DirectCast(Part(frm, "txtUser4"), Control)
            Assert.AreEqual("Blue", box.Text)
            ShowPageOf(frm, box)
            TypeInto(box, "Green")
            Click(frm, "rbSaveChanges")
            Assert.AreEqual("Green", Query("SELECT Field4 FROM Special WHERE ParentID = 1").Rows(0)(0))
        End Sub

        <Test>
        Public Sub InventoryAttachmentAdded()
            Dim frm = OpenMain()
            ' Append on the attachments navigator opens the attachment dialog for the current
            ' part.
            Dim nav = DirectCast(Part(frm, "dataAttachments"), DevExpress.XtraEditors.DataNavigator)
            Using drv As New Driver()
                drv.On("frmAttachments", Sub(f)
                                             DirectCast(Part(f, "txtAttachDescription"), Control).Text = "Manual"
                                             DirectCast(Part(f, "txtAttachPath"), Control).Text = "manual.pdf"
                                             Click(f, "btnOK")
                                         End Sub)
                nav.PerformClick(nav.Buttons.Append)
                Assert.AreEqual("", drv.ToString())
            End Using
            ' The attachment is stored under part 1 with ModuleNo 3000.
            Dim att = Query("SELECT ParentID, ModuleNo FROM Attachments WHERE Description = 'Manual' AND Path = 'manual.pdf'")
            Assert.AreEqual(1, att.Rows.Count)
            Assert.AreEqual(1, CInt(att.Rows(0)("ParentID")))
            Assert.AreEqual(3000, CInt(att.Rows(0)("ModuleNo")))
        End Sub

        <Test>
        Public Sub InventoryEquipmentUsingThePartAdded()
            Exec("INSERT INTO Equipment (Description, Reference, Inservice) VALUES (?, ?, ?)", "Conveyor 3", "CV3", True)
            Dim frm = OpenMain()
            ' Append on the assets navigator opens the asset lookup; row 0 is the one seeded
            ' conveyor.
            Dim nav = DirectCast(Part(frm, "dataAssets"), DevExpress.XtraEditors.DataNavigator)
            Using drv As New Driver()
                drv.On("frmAssetsLook", Sub(f)
                                            Source(f, "bsAssets").Position = 0
                                            Click(f, "btnAccept")
                                        End Sub)
                nav.PerformClick(nav.Buttons.Append)
                Assert.AreEqual("", drv.ToString())
            End Using
            ' One Parts_Assets row for part 1 holds the conveyor, and the form's list shows it as
            ' well.
            Dim used = Query("SELECT ParentID, Description, Reference FROM Parts_Assets")
            Assert.AreEqual(1, used.Rows.Count)
            Assert.AreEqual(1, CInt(used.Rows(0)("ParentID")))
            Assert.AreEqual("Conveyor 3", used.Rows(0)("Description"))
            Assert.AreEqual(1, Source(frm, "bsParts_Assets").Count)
        End Sub

        <Test>
        Public Sub InventoryVendorComparisonAdded()
            Exec("INSERT INTO Contacts (Company) VALUES (?)", "Belt World")
            Dim frm = OpenMain()
            ' Append on the vendors navigator opens the vendor lookup; row 0 is the one seeded
            ' contact.
            Dim nav = DirectCast(Part(frm, "dataVendors"), DevExpress.XtraEditors.DataNavigator)
            Using drv As New Driver()
                drv.On("frmVendors", Sub(f)
                                         Source(f, "bsContacts").Position = 0
                                         Click(f, "btnAccept")
                                     End Sub)
                nav.PerformClick(nav.Buttons.Append)
                Assert.AreEqual("", drv.ToString())
            End Using
            ' One Parts_Vendors row for part 1 holds the company picked.
            Dim vend = Query("SELECT ParentID, Company FROM Parts_Vendors")
            Assert.AreEqual(1, vend.Rows.Count)
            Assert.AreEqual(1, CInt(vend.Rows(0)("ParentID")))
            Assert.AreEqual("Belt World", vend.Rows(0)("Company"))
        End Sub

        <Test>
        Public Sub InventoryTransferToAnotherDatabase()
            ' A remote database with the MCMain layout holds one Bearing with part number P-62 and
            ' stock 1. The local bearing gets the same part number, so the two match by part
            ' number but not by description.
            Dim remote As String = Path.Combine(WorkDir, "Remote.mdb")
            Assert.IsTrue(selveZa.modCreateDatabase.CreateDatabase(remote, "MCMain"))
            Dim remoteConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & remote
            Exec("UPDATE Inventory SET PartNo = ? WHERE PartCnt = 1", "P-62")
            Using cn As New OleDbConnection(remoteConn), cm As New OleDbCommand("INSERT INTO Inventory (Description, PartNo, InStockQty) VALUES ('Bearing', 'P-62', 1)", cn)
                cn.Open()
                cm.ExecuteNonQuery()
            End Using
            Dim frm = OpenMain()
            Using drv As New Driver()
                drv.On("frmTransfer", Sub(f)
                                          DirectCast(Part(f, "txtConnection"), Control).Text = remoteConn
                                          ' By description the remote database has no match: nothing is transferred.
                                          DirectCast(Part(f, "cboSearchField"), Object).SelectedIndex = 1
                                          Click(f, "btnSearch")
                                          ' With no match, this transfer of 4 changes nothing.
                                          DirectCast(Part(f, "calTranferAmt"), DevExpress.XtraEditors.BaseEdit).EditValue = 4
                                          Click(f, "btnPerformTransfer")
                                          ' Searching by index 0 finds the P-62 match, and 4 are
                                          ' moved with transfer type 0. cboSearchField is cast to
                                          ' Object, so SelectedIndex is bound at run time.
                                          DirectCast(Part(f, "cboSearchField"), Object).SelectedIndex = 0
                                          Click(f, "btnSearch")
                                          DirectCast(Part(f, "calTranferAmt"), DevExpress.XtraEditors.BaseEdit).EditValue = 4
                                          DirectCast(Part(f, "cboTransferType"), Object).SelectedIndex = 0
                                          Click(f, "btnPerformTransfer")
                                      End Sub)
                ' The two boxes raised by the dialog's clicks are answered OK, then the transfer
                ' window is cancelled.
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.OK)
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.OK)
                drv.On("frmTransfer", Sub(f) f.DialogResult = DialogResult.Cancel)
                Click(frm, "rbInventoryTransfer")
                Assert.AreEqual("", drv.ToString())
            End Using
            ' Local stock is 10 − 4 = 6, with a Transfer Out move. Remote stock is 1 + 4 = 5, with
            ' a Transfer In move on its own part 1.
            Assert.AreEqual(6, CInt(Query("SELECT InStockQty FROM Inventory WHERE PartCnt = 1").Rows(0)(0)))
            Assert.AreEqual("Transfer Out", Query("SELECT ActivityType FROM Parts_Move WHERE PartCnt = 1").Rows(0)(0))
            Assert.AreEqual(5, CInt(Query("SELECT InStockQty FROM Inventory", remoteConn).Rows(0)(0)))
            Assert.AreEqual("Transfer In", Query("SELECT ActivityType FROM Parts_Move WHERE PartCnt = 1", remoteConn).Rows(0)(0))
        End Sub

        <Test>
        Public Sub InventoryTransferReportMailed()
            Dim frm = OpenMain()
            Dim subject As String = "", attached As String = ""
            Using drv As New Driver()
                ' The mail writer opens from the transfer window's click as a nested dialog. Its
                ' subject and attachment path are read before it is cancelled, and then the
                ' transfer window is closed.
                drv.On("frmTransfer", Sub(f) Click(f, "rbMailReport"))
                drv.On("frmMailWriter", Sub(f)
                                            subject = DirectCast(Part(f, "txtSubject"), Control).Text
                                            attached = DirectCast(Part(f, "cboAttachments"), Control).Text
                                            f.DialogResult = DialogResult.Cancel
                                        End Sub)
                drv.On("frmTransfer", Sub(f) f.DialogResult = DialogResult.Cancel)
                Click(frm, "rbInventoryTransfer")
                Assert.AreEqual("", drv.ToString())
            End Using
            Assert.AreEqual("Inventory Transfer", subject)
            ' The attachment names the report file, which must already exist and contain the first
            ' part's description.
            Assert.AreEqual("C:\Maintenance Coordinator ACC\TranReport.pdf", attached)
            StringAssert.Contains("Bearing 6204", File.ReadAllText(attached))
        End Sub

        <Test>
        Public Sub InventoryBarcodeAndLabelsForSelectedParts()
            ' A part may have no description; its barcode designer still opens.
            Exec("UPDATE Inventory SET Description = NULL WHERE PartCnt = 1")
            Dim frm = OpenMain()
            ' The barcode text sits on a layout group inside a tab page. The page is shown first,
            ' then the layout's tab is switched to the barcode group.
            ShowPageOf(frm, DirectCast(Part(frm, "picBarCode"), Control))
            DirectCast(Part(frm, "TabbedControlGroup1"), DevExpress.XtraLayout.TabbedControlGroup).SelectedTabPage = DirectCast(Part(frm, "groupBarcode"), DevExpress.XtraLayout.LayoutControlGroup)
            Application.DoEvents()
            DirectCast(Part(frm, "txtBarcodeText"), Control).Text = "BR62"
            Using drv As New Driver()
                drv.On("frmBarcodeDesigner", Sub(f) f.DialogResult = DialogResult.OK)
                Click(frm, "btnBarCodeDesigner")
                Assert.AreEqual("", drv.ToString())
            End Using
            Dim ck = DirectCast(Part(frm, "ckSelected"), DevExpress.XtraEditors.CheckEdit)
            ShowPageOf(frm, ck)
            ' Selected is checked on part 1 and Next moves on, then it is checked on part 2 and
            ' Previous returns. The save then stores both parts as selected.
            For Each go As String In {"rbDBNext", "rbDBPrevious"}
                ck.CheckState = CheckState.Checked
                Click(frm, go)
            Next
            Click(frm, "rbSaveChanges")
            Assert.AreEqual(2, Query("SELECT * FROM Inventory WHERE Selected = True").Rows.Count)
            Using drv As New Driver()
                ' The label options clear the selections after printing, and DialogForm is
                ' answered OK. PrintedPdfs is created before the click so that it sees the print.
                drv.On("frmLabelOptions", Sub(f)
                                              DirectCast(Part(f, "ckClearSelected"), CheckBox).Checked = True
                                              f.DialogResult = DialogResult.OK
                                          End Sub)
                drv.On("DialogForm", Sub(f) f.DialogResult = DialogResult.OK)
                Dim printed As New PrintedPdfs
                Click(frm, "rbPrintBarCode")
                Assert.AreEqual("", drv.ToString())
                ' One sheet holding a label for each selected part.
                Dim texts As List(Of String) = printed.Texts()
                Assert.AreEqual(1, texts.Count)
                StringAssert.Contains("Reference: BR62", texts(0))
                StringAssert.Contains("Reference: VB42", texts(0))
            End Using
            ' Clearing the selections turned both flags off again.
            Assert.AreEqual(0, Query("SELECT * FROM Inventory WHERE Selected = True").Rows.Count)
        End Sub

        <Test>
        Public Sub InventoryGridLayoutAndAbout()
            ' Registry path under the current user where the grid layout is kept. Finally deletes
            ' it, so a saved layout cannot reach later runs.
            Dim layoutKey As String = "Maintenance Coordinator ACC\Parts\Layouts\MainLayout"
            Try
                Dim frm = OpenMain()
                ' A hidden column, once the layout is saved, must stay hidden after the screen is
                ' reopened.
                DirectCast(Part(frm, "colManufacturer"), DevExpress.XtraGrid.Columns.GridColumn).Visible = False
                Using drv As New Driver()
                    drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.OK)
                    Click(frm, "rbGridSave")
                    Assert.AreEqual("", drv.ToString())
                End Using
                frm.Dispose()
                frm = OpenMain()
                Assert.IsFalse(DirectCast(Part(frm, "colManufacturer"), DevExpress.XtraGrid.Columns.GridColumn).Visible)
                Using drv As New Driver()
                    ' Reset asks for Yes, then reports with OK. Once the screen is reopened, the
                    ' column shows again.
                    drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                    drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.OK)
                    Click(frm, "rbGridReset")
                    Assert.AreEqual("", drv.ToString())
                End Using
                frm.Dispose()
                frm = OpenMain()
                Assert.IsTrue(DirectCast(Part(frm, "colManufacturer"), DevExpress.XtraGrid.Columns.GridColumn).Visible)
                Dim about As String = ""
                Using drv As New Driver()
                    drv.On("MessageBoxForm", Sub(f)
                                                 ' The about text is read from the message box's
                                                 ' private msgbox_text field by reflection.
                                                 about = CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
                                                 f.DialogResult = DialogResult.OK
                                             End Sub)
                    Click(frm, "rbAbout")
                    Assert.AreEqual("", drv.ToString())
                End Using
                Dim exe As String = GetType(LanbeRex.frmMainParts).Assembly.Location
                ' The text must hold the last build time. It is the file time of the assembly
                ' holding frmMainParts, formatted as GeneralDate in the current culture.
                StringAssert.Contains("Last Build: " & FormatDateTime(File.GetLastWriteTime(exe), DateFormat.GeneralDate), about)
            Finally
                ' False means no error is raised when the key was never written.
                Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(layoutKey, False)
            End Try
        End Sub

    End Class
End Namespace
