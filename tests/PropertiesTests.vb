Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports NUnit.Framework

Namespace Tests

    ''' <summary>
    ''' The Properties module (017 BelmeTec): its main screen on fresh MCMain and MCWork databases in
    ''' a temp working folder, worked through its own ribbon items, buttons and navigators. Dialogs
    ''' are answered by a timer as a user would.
    ''' </summary>
    <TestFixture, Apartment(Threading.ApartmentState.STA)>
    Public Class PropertiesModule

        ''' <summary>
        ''' Fresh temporary folder for each test and its current directory. Removed in teardown.
        ''' </summary>
        Private WorkDir As String
        ''' <summary>
        ''' The working directory from before the test, restored in teardown.
        ''' </summary>
        Private OldDir As String
        ''' <summary>
        ''' Connection string of the test MCMain database. Exec and Query use it by default.
        ''' </summary>
        Private Conn As String
        ''' <summary>
        ''' The Properties program's assembly, used to reach its module fields and methods by name.
        ''' </summary>
        Private Shared ReadOnly Prog As Assembly = GetType(BelmeTec.frmMainProperties).Assembly

        <SetUp>
        Public Sub MakeDatabases()
            ' Saved before switching so teardown can restore it.
            OldDir = Environment.CurrentDirectory
            WorkDir = Path.Combine(Path.GetTempPath(), "props-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(WorkDir)
            ' Relative paths now resolve inside the temporary folder.
            Environment.CurrentDirectory = WorkDir
            ' Connection strings for the test databases, keyed by database name.
            Dim c As Dictionary(Of String, String) = JetTestDb.ProgramDbs(WorkDir)
            Conn = c("MCMain")
            ' The module's globals are set before any form opens, so forms built by the test read
            ' these databases.
            SetGlobal("connMain", Conn)
            SetGlobal("connWork", c("MCWork"))
            ' Two properties, which the tests treat as UniqueIDs 1 and 2, plus one asset and one
            ' inventory item for the first.
            Exec("INSERT INTO Properties (Description, City) VALUES (?, ?)", "Harbour House", "Leeds")
            Exec("INSERT INTO Properties (Description, City) VALUES (?, ?)", "Mill Yard", "York")
            Exec("INSERT INTO Equipment (Description, PropertyID) VALUES (?, ?)", "Boiler", 1)
            Exec("INSERT INTO Prop_Inventory (ParentUID, Description, RoomArea) VALUES (?, ?, ?)", 1, "Desk", "Office")
        End Sub

        <TearDown>
        Public Sub LeaveWorkFolder()
            ' Every open window is disposed, hidden ones included. The list is copied first
            ' because disposing removes forms from OpenForms.
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                f.Dispose()
            Next
            ' Restored before deleting, so the folder is no longer the working directory.
            Environment.CurrentDirectory = OldDir
            ' A delete failure is swallowed so cleanup cannot fail the test.
            Try
                Directory.Delete(WorkDir, True)
            Catch
            End Try
        End Sub

        ''' <summary>
        ''' GetField with no flags finds public members only, so this reaches only the module's
        ''' public shared fields.
        ''' </summary>
        Private Shared Sub SetGlobal(ByVal name As String, ByVal value As Object)
            Prog.GetType("BelmeTec.modProperties").GetField(name).SetValue(Nothing, value)
        End Sub

        Private Shared Function GetGlobal(ByVal name As String) As Object
            Return Prog.GetType("BelmeTec.modProperties").GetField(name).GetValue(Nothing)
        End Function

        Private Sub Exec(ByVal sql As String, ByVal ParamArray values() As Object)
            JetTestDb.Exec(Conn, sql, values)
        End Sub

        ''' <summary>
        ''' With no connection string given, the query runs against MCMain.
        ''' </summary>
        Private Function Query(ByVal sql As String, Optional ByVal conString As String = Nothing) As DataTable
            Return JetTestDb.Query(If(conString, Conn), sql)
        End Function

        ''' <summary>The main screen, shown and loaded as the program starts it.</summary>
        Private Shared Function OpenMain() As BelmeTec.frmMainProperties
            ' Shown and pumped once, so Load and any messages it queued have run before the test
            ' reads the form's state.
            Dim frm As New BelmeTec.frmMainProperties()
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
            ''' Ticks on the UI thread, also inside a dialog's modal loop. It starts when the first
            ''' step is added.
            ''' </summary>
            Private WithEvents Tick As New Timer With {.Interval = 150}
            ''' <summary>
            ''' Steps in the order their windows are expected.
            ''' </summary>
            Private ReadOnly Steps As New List(Of KeyValuePair(Of String, Action(Of Form)))
            ''' <summary>
            ''' Index of the step being waited for.
            ''' </summary>
            Private NextStep As Integer
            ''' <summary>
            ''' True from queuing an action until it starts, so a window is not matched twice.
            ''' </summary>
            Private Busy As Boolean
            ''' <summary>
            ''' Ticks since the last matched step.
            ''' </summary>
            Private Waited As Integer
            ''' <summary>
            ''' Problems noted during the run. Empty means every window was answered.
            ''' </summary>
            Public ReadOnly Troubles As New List(Of String)

            ''' <summary>
            ''' Start on an already running timer leaves it running, so adding several steps is
            ''' harmless.
            ''' </summary>
            Public Sub [On](ByVal key As String, ByVal act As Action(Of Form))
                Steps.Add(New KeyValuePair(Of String, Action(Of Form))(key, act))
                Tick.Start()
            End Sub

            Private Sub Tick_Tick(sender As Object, e As EventArgs) Handles Tick.Tick
                If Busy Then Return
                Waited += 1
                ' 61 ticks of 150 ms, about nine seconds, without a match abandons the pending
                ' step and all later ones. This check runs before the scan.
                If NextStep < Steps.Count AndAlso Waited > 60 Then
                    Troubles.Add("never showed: " & Steps(NextStep).Key)
                    NextStep = Steps.Count
                End If
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    ' Only visible modal windows count, so the main screen and other non-modal
                    ' windows are never answered or cancelled.
                    If Not f.Visible OrElse Not f.Modal Then Continue For
                    Dim name As String = f.GetType().Name
                    If NextStep < Steps.Count AndAlso name = Steps(NextStep).Key Then
                        Dim act As Action(Of Form) = Steps(NextStep).Value
                        NextStep += 1
                        Waited = 0
                        Busy = True
                        ' Queued so the tick returns before the action runs. A dialog the action
                        ' opens can then be served by later ticks.
                        f.BeginInvoke(New MethodInvoker(Sub()
                                                            ' Cleared first so the timer can serve a window that
                                                            ' the action opens.
                                                            Busy = False
                                                            Try
                                                                act(f)
                                                            Catch ex As Exception
                                                                ' The failure is recorded and the window cancelled,
                                                                ' so its modal loop ends.
                                                                Troubles.Add(ex.ToString())
                                                                f.DialogResult = DialogResult.Cancel
                                                            End Try
                                                        End Sub))
                        ' At most one step per tick.
                        Return
                    Else
                        ' A modal window that is not the next step, including one of a later
                        ' step's type, is recorded with its texts and cancelled.
                        Troubles.Add(name & ": " & f.Text & " " & String.Join(" ", AllControls(f).Select(Function(c) c.Text)))
                        f.DialogResult = DialogResult.Cancel
                    End If
                Next
            End Sub

            ''' <summary>
            ''' Only noted troubles are reported. A step still waiting when the driver is disposed
            ''' appears only if the nine seconds had already passed.
            ''' </summary>
            Public Overrides Function ToString() As String
                Return String.Join(vbLf, Troubles)
            End Function

            ''' <summary>
            ''' Stopping first keeps the timer from ticking once the test goes on.
            ''' </summary>
            Public Sub Dispose() Implements IDisposable.Dispose
                Tick.Stop()
                Tick.Dispose()
            End Sub
        End Class

        <Test>
        Public Sub PropertiesStartLoadsPropertiesAssetsAndInventory()
            ' A third property with a city but no description.
            Exec("INSERT INTO Properties (City) VALUES (?)", "Hull")
            Dim frm = OpenMain()
            ' Three properties with Harbour House current, showing its one asset and one inventory
            ' item.
            Assert.AreEqual(3, Source(frm, "bsProperties").Count)
            Assert.AreEqual("Harbour House", DirectCast(Source(frm, "bsProperties").Current, DataRowView)("Description"))
            Assert.AreEqual(1, Source(frm, "bsAssets").Count, "assets of the current property")
            Assert.AreEqual(1, Source(frm, "bsInventory").Count)
            ' Mill Yard has no assets.
            Source(frm, "bsProperties").MoveNext()
            Assert.AreEqual(0, Source(frm, "bsAssets").Count)
            ' A property with no description: the caption clears, and saving and its notes work.
            Source(frm, "bsProperties").MoveNext()
            ' The third property's caption is blank because it has no description.
            Assert.AreEqual("", DirectCast(Part(frm, "lblCurrentRecord"), DevExpress.XtraBars.BarItem).Caption)
            ' Edited through the bound row and saved, then checked in the database.
            DirectCast(Source(frm, "bsProperties").Current, DataRowView)("City") = "Hull Quay"
            Click(frm, "rbSaveChanges")
            Assert.AreEqual(1, Query("SELECT * FROM Properties WHERE City = 'Hull Quay'").Rows.Count)
            Using drv As New Driver()
                ' The notes editor is cancelled at once. Afterward the notes item must be enabled
                ' again.
                drv.On("frmRichEditor", Sub(f) f.DialogResult = DialogResult.Cancel)
                Click(frm, "rbPropNotes")
                Assert.AreEqual("", drv.ToString())
            End Using
            Assert.IsTrue(DirectCast(Part(frm, "rbPropNotes"), DevExpress.XtraBars.BarItem).Enabled)
        End Sub

        <Test>
        Public Sub PropertiesNotesAndPrintWithNoPropertyDoNothing()
            ' With no properties at all, notes and print must return without disabling the item or
            ' leaving a wait cursor.
            Exec("DELETE FROM Properties")
            Dim frm = OpenMain()
            Click(frm, "rbPropNotes")
            Click(frm, "rbPrintPreview")
            Assert.IsTrue(DirectCast(Part(frm, "rbPropNotes"), DevExpress.XtraBars.BarItem).Enabled)
            Assert.AreEqual(Cursors.Default, frm.Cursor)
        End Sub

        <Test>
        Public Sub PropertiesRightsReadTheirOwnCharacters()
            Try
                ' The rights string uses only 0 and 1. The asserts check three of the flags it
                ' sets.
                SetGlobal("Rt_Admin", True)
                SetGlobal("UserModRights", "0001111111111011111")
                ' AssignModuleRights is private and shared, so the flags must name NonPublic and
                ' Static.
                Prog.GetType("BelmeTec.modProperties").GetMethod("AssignModuleRights", BindingFlags.Static Or BindingFlags.NonPublic).Invoke(Nothing, Nothing)
                Assert.IsTrue(CBool(GetGlobal("Rt_Parts")))
                Assert.IsFalse(CBool(GetGlobal("Rt_Tree")))
                Assert.IsTrue(CBool(GetGlobal("Rt_Notes")))
            Finally
                ' All thirteen rights flags are set back to True, so later tests run with full
                ' rights.
                For Each r As String In {"Rt_Admin", "Rt_Edit", "Rt_New", "Rt_Delete", "Rt_Print", "Rt_Reports", "Rt_Grid", "Rt_Setup", "Rt_Assets", "Rt_Parts", "Rt_Tree", "Rt_Notes", "Rt_WOs"}
                    SetGlobal(r, True)
                Next
            End Try
        End Sub

        <Test>
        Public Sub PropertiesBrowseAddSaveAndDelete()
            Dim frm = OpenMain()
            Dim bs = Source(frm, "bsProperties")
            ' Moves from Harbour House to Mill Yard.
            Click(frm, "rbDBMoveNext")
            Assert.AreEqual("Mill Yard", DirectCast(bs.Current, DataRowView)("Description"))
            Using drv As New Driver()
                ' The new property's description is typed into the input box.
                drv.On(InputBox, Sub(f) Answer(f, "Quay Lofts"))
                Click(frm, "rbAddNew")
                Assert.AreEqual("", drv.ToString())
            End Using
            Assert.AreEqual("Quay Lofts", DirectCast(bs.Current, DataRowView)("Description"))
            DirectCast(bs.Current, DataRowView)("City") = "Hull"
            Click(frm, "rbSaveChanges")
            Assert.AreEqual("Hull", Query("SELECT City FROM Properties WHERE Description = 'Quay Lofts'").Rows(0)(0))
            Click(frm, "rbDBMoveFirst")
            Using drv As New Driver()
                ' Deletion is confirmed with Yes.
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                Click(frm, "rbDBDelete")
                Assert.AreEqual("", drv.ToString())
            End Using
            ' Harbour House's inventory is gone from the database as soon as the delete runs.
            Assert.AreEqual(0, Query("SELECT * FROM Prop_Inventory WHERE ParentUID = 1").Rows.Count)
            Click(frm, "rbSaveChanges")
            ' The property row itself goes only when the changes are saved.
            Assert.AreEqual(0, Query("SELECT * FROM Properties WHERE Description = 'Harbour House'").Rows.Count)
            ' Ordered by UniqueID, so the added property follows Mill Yard.
            Assert.AreEqual("Mill Yard|Quay Lofts", String.Join("|", Query("SELECT Description FROM Properties ORDER BY UniqueID").Rows.Cast(Of DataRow)().Select(Function(r) r(0))))
            Assert.AreEqual(2, bs.Count)
        End Sub

        <Test>
        Public Sub PropertiesDeletedPropertyLeavesTheScreen()
            Dim frm = OpenMain()
            Using drv As New Driver()
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                Click(frm, "rbDBDelete")
                Assert.AreEqual("", drv.ToString())
            End Using
            ' Deleting the current property moves the screen on to Mill Yard.
            Assert.AreEqual("Mill Yard", DirectCast(Part(frm, "lblCurrentRecord"), DevExpress.XtraBars.BarItem).Caption)
            ' The screen must drop the deleted property's inventory and assets.
            Assert.AreEqual(0, Source(frm, "bsInventory").Count, "Harbour House's inventory is gone from the screen")
            Assert.AreEqual(0, Source(frm, "bsAssets").Count)
        End Sub

        <Test>
        Public Sub PropertiesLookupFillsFromItsOwnList()
            ' Two QuickAssign rows with different item types. Only the first must reach the
            ' contact title list.
            Exec("INSERT INTO QuickAssign (ItemType, QItem) VALUES (?, ?)", 6640, "Caretaker")
            Exec("INSERT INTO QuickAssign (ItemType, QItem) VALUES (?, ?)", 6620, "Sofa")
            Dim frm = OpenMain()
            Dim combo = DirectCast(Part(frm, "cboContactTitle"), DevExpress.XtraEditors.ComboBoxEdit)
            Assert.AreEqual("Caretaker", String.Join("|", combo.Properties.Items.Cast(Of Object)()))
            Using drv As New Driver()
                drv.On("frmQuickLook", Sub(f) Click(f, "btnAccept"))
                ' The button opens the quick-look list. Accepting it must put the entry into the
                ' combo text.
                Click(frm, "btnContactTitle")
                Assert.AreEqual("", drv.ToString())
            End Using
            Assert.AreEqual("Caretaker", combo.Text)
        End Sub

        <Test>
        Public Sub PropertiesTextEditorWritesDirections()
            Dim frm = OpenMain()
            ' The second tab is selected, and DoEvents lets the change finish before its editor is
            ' opened.
            DirectCast(Part(frm, "tabControl"), DevExpress.XtraTab.XtraTabControl).SelectedTabPageIndex = 1
            Application.DoEvents()
            Using drv As New Driver()
                drv.On("frmRichEditor", Sub(f)
                                            DirectCast(Part(f, "RichEdit"), RichTextBox).Text = "Gate on Mill Lane"
                                            Click(f, "rbSaveClose")
                                        End Sub)
                ' The editor's text is saved and closed, then must appear in the directions box
                ' and, after the save, in the database.
                Click(frm, "btnEditDirections")
                Assert.AreEqual("", drv.ToString())
            End Using
            Dim box = DirectCast(Part(frm, "txtDirections"), Control)
            Assert.AreEqual("Gate on Mill Lane", box.Text)
            TypeInto(box, box.Text)
            Click(frm, "rbSaveChanges")
            Assert.AreEqual("Gate on Mill Lane", Query("SELECT Directions FROM Properties WHERE UniqueID = 1").Rows(0)(0))
        End Sub

        <Test>
        Public Sub PropertiesSpecialFieldsRenameCaptions()
            ' Special fields for property 1 under module 7000, titled "Field 1".
            Exec("INSERT INTO Special (ParentID, ModuleNo, GroupName, Title1) VALUES (?, ?, ?, ?)", 1, 7000, "Site", "Field 1")
            Dim frm = OpenMain()
            Assert.AreEqual(1, Source(frm, "bsSpecial").Count)
            Using drv As New Driver()
                drv.On("frmUserFields", Sub(f)
                                            TypeInto(DirectCast(Part(f, "txtUser1"), Control), "Roof type")
                                            Click(f, "btnOK")
                                        End Sub)
                ' The new title typed in the user-fields dialog must be stored and must also
                ' relabel the first user field on screen.
                Click(frm, "rbSpecialSelected")
                Assert.AreEqual("", drv.ToString())
            End Using
            Assert.AreEqual("Roof type", Query("SELECT Title1 FROM Special").Rows(0)(0), "stored")
            Assert.AreEqual("Roof type", DirectCast(Part(frm, "lblUser1"), DevExpress.XtraLayout.LayoutControlItem).Text)
        End Sub

        <Test>
        Public Sub PropertiesNewSpecialGroupIsShown()
            ' A module 7000 group with no ParentID.
            Exec("INSERT INTO Special (ModuleNo, GroupName, Title1) VALUES (?, ?, ?)", 7000, "Site", "Roof type")
            Dim frm = OpenMain()
            Click(frm, "rbDBMoveNext")
            Dim nav = DirectCast(Part(frm, "dataSpecial"), DevExpress.XtraEditors.DataNavigator)
            Using drv As New Driver()
                drv.On("frmSpecialGroups", Sub(f) Click(f, "btnAccept"))
                ' Appending on Mill Yard's special-fields navigator and accepting the group dialog
                ' must add a row for property 2 and show it.
                nav.PerformClick(nav.Buttons.Append)
                Assert.AreEqual("", drv.ToString())
            End Using
            Assert.AreEqual(1, Query("SELECT * FROM Special WHERE ModuleNo = 7000 AND ParentID = 2").Rows.Count)
            Assert.AreEqual(1, Source(frm, "bsSpecial").Count, "Mill Yard's new fields are shown")
        End Sub

        <Test>
        Public Sub PropertiesWithoutSpecialFieldsShowsThemEmpty()
            ' The Inventory module's special fields of part 1; Harbour House (1) has none, Mill Yard (2) has its own.
            Exec("INSERT INTO Special (ParentID, ModuleNo, GroupName, Field1) VALUES (?, ?, ?, ?)", 1, 3000, "Parts", "Bearing data")
            ' Mill Yard's own module 7000 row.
            Exec("INSERT INTO Special (ParentID, ModuleNo, GroupName, Field1) VALUES (?, ?, ?, ?)", 2, 7000, "Site", "Slate roof")
            Dim frm = OpenMain()
            DirectCast(Part(frm, "tabControl"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = DirectCast(Part(frm, "tabDetails"), DevExpress.XtraTab.XtraTabPage)
            Click(frm, "rbDBMoveNext")
            ' Showing on the Details tab, the first user field holds Mill Yard's value.
            Assert.AreEqual("Slate roof", DirectCast(Part(frm, "txtUser1"), Control).Text)
            Click(frm, "rbDBMovePrevious")
            ' Back on Harbour House, whose only row belongs to module 3000, nothing must be bound
            ' and the field must be empty, not left showing Mill Yard's value.
            Assert.AreEqual(0, Source(frm, "bsSpecial").Count)
            Assert.AreEqual("", DirectCast(Part(frm, "txtUser1"), Control).Text)
        End Sub

        <Test>
        Public Sub PropertiesInventoryItemIsAddedToTheProperty()
            Dim frm = OpenMain()
            Dim nav = DirectCast(Part(frm, "dataInventory"), DevExpress.XtraEditors.DataNavigator)
            ' Append starts a new inventory row and EndEdit commits it. The row is stored under
            ' property 1 with the description "new item".
            nav.PerformClick(nav.Buttons.Append)
            DirectCast(Source(frm, "bsInventory").Current, DataRowView)("RoomArea") = "Hall"
            nav.PerformClick(nav.Buttons.EndEdit)
            Dim rows = Query("SELECT Description, RoomArea FROM Prop_Inventory WHERE ParentUID = 1 ORDER BY UniqueID")
            Assert.AreEqual("Desk Office|new item Hall", String.Join("|", rows.Rows.Cast(Of DataRow)().Select(Function(r) r(0) & " " & r(1))))
        End Sub

        <Test>
        Public Sub PropertiesAssetWorkOrdersListOpenOrdersOfTheAsset()
            Dim work As String = CStr(GetGlobal("connWork"))
            ' Each pair is AssetID then Status. Only the first order, asset 1 with status 2, must
            ' be listed. The others differ in asset or in status.
            For Each wo In {({1, 2}), ({1, 9}), ({5, 2})}
                ' OleDb matches ? placeholders by position, so the parameter names do not matter,
                ' only the order they are added in.
                Using cn As New OleDbConnection(work), cm As New OleDbCommand("INSERT INTO WorkOrders (AssetID, Status, Subject, Location) VALUES (?, ?, 'Leak', 'Plant room')", cn)
                    cm.Parameters.AddWithValue("a", wo(0))
                    cm.Parameters.AddWithValue("s", wo(1))
                    cn.Open()
                    cm.ExecuteNonQuery()
                End Using
            Next
            Dim frm = OpenMain()
            Dim shown As Integer = -1, cells As String = ""
            Using drv As New Driver()
                drv.On("frmAssetWOs", Sub(f)
                                          shown = Source(f, "bsWorkOrders").Count
                                          Dim row = AllControls(f).OfType(Of DataGridView)().First().Rows(0)
                                          cells = row.Cells("colSubject").Value & " " & row.Cells("colLocation").Value
                                          Click(f, "btnClose")
                                          ' Setting the result as well ends the dialog even if the
                                          ' close button does not.
                                          f.DialogResult = DialogResult.Cancel
                                      End Sub)
                Click(frm, "btnAssetWOs")
                Assert.AreEqual("", drv.ToString())
            End Using
            Assert.AreEqual(1, shown)
            Assert.AreEqual("Leak Plant room", cells)
        End Sub

        <Test>
        Public Sub PropertiesFolderTreeKeepsNewIds()
            ' An existing root folder row for module 7000, with ParentID -1.
            Exec("INSERT INTO Folders (ParentID, IsParent, ModuleID, DocType, Description) VALUES (-1, True, 7000, 0, 'Zoning')")
            Dim frm = OpenMain()
            Dim tree = DirectCast(Part(frm, "TreeView1"), TreeView)
            Using drv As New Driver()
                ' The three input boxes are answered in order across the three clicks below, so
                ' one driver serves them all.
                drv.On(InputBox, Sub(f) Answer(f, "Leases"))
                drv.On(InputBox, Sub(f) Answer(f, "2026"))
                drv.On(InputBox, Sub(f) Answer(f, "Lease A"))
                ' The message box shown during the clicks is answered OK.
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.OK)
                Click(frm, "rbAddRootFolder")
                Dim root As TreeNode = tree.Nodes.Cast(Of TreeNode)().First(Function(n) n.Text = "Leases")
                Dim rootId = Query("SELECT FolderID FROM Folders WHERE Description = 'Leases'").Rows(0)(0)
                ' Tree nodes carry their database IDs: a root's Tag is "R" plus its FolderID, a
                ' subfolder's Name is "F" plus its FolderID, and a document's Name is "P" plus its
                ' UniqueID.
                Assert.AreEqual("R" & rootId.ToString, root.Tag)
                tree.SelectedNode = root
                Click(frm, "rbAddSubFolder")
                Dim subId = Query("SELECT FolderID, ParentID FROM Folders WHERE Description = '2026'").Rows(0)
                ' The subfolder row must point to the new root's FolderID.
                Assert.AreEqual(CInt(rootId), CInt(subId("ParentID")))
                Dim subNode As TreeNode = root.Nodes.Cast(Of TreeNode)().First(Function(n) n.Text = "2026")
                Assert.AreEqual("F" & subId("FolderID").ToString, subNode.Name)
                tree.SelectedNode = subNode
                Click(frm, "rbAddNewDoc")
                Assert.AreEqual("", drv.ToString())
                Dim doc = Query("SELECT UniqueID, FolderUID FROM TreeDocs WHERE Description = 'Lease A'").Rows(0)
                ' The document row must be filed under the new subfolder.
                Assert.AreEqual(CInt(subId("FolderID")), CInt(doc("FolderUID")))
                Assert.AreEqual("P" & doc("UniqueID").ToString, subNode.Nodes(0).Name)
            End Using
        End Sub

        <Test>
        Public Sub PropertiesReportShowsTheProperty()
            ' Notes stored as RTF text.
            Exec("UPDATE Properties SET Notes = ? WHERE UniqueID = 1", "{\rtf1 Roof checked}")
            ' A group using one of its eight titles: the other titles are null.
            Exec("INSERT INTO Special (ParentID, ModuleNo, GroupName, Title1, Field1) VALUES (?, ?, ?, ?, ?)", 1, 7000, "Site", "Roof type", "Slate")
            Dim frm = OpenMain()
            Dim text As String = ""
            Using drv As New Driver()
                drv.On("frmPrintPreview", Sub(f)
                                              Dim doc = Part(f, "C1PrintDocument1")
                                              ' BodyText is a private method, so its flags must
                                              ' name Instance and NonPublic.
                                              text = CStr(doc.GetType().GetMethod("BodyText", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(doc, Nothing))
                                              f.DialogResult = DialogResult.Cancel
                                          End Sub)
                Click(frm, "rbPrintPreview")
                Assert.AreEqual("", drv.ToString())
            End Using
            StringAssert.Contains("Harbour House", text)
            StringAssert.Contains("Boiler", text)
            StringAssert.Contains("Desk", text)
            StringAssert.Contains("Slate", text)
            Dim notesButton = DirectCast(Part(frm, "rbPrintNotes"), DevExpress.XtraBars.BarItem)
            ' Starts True, so the check below fails if the preview never appeared.
            Dim enabledWhilePrinting As Boolean = True
            Using drv As New Driver()
                drv.On("frmPrintPreview", Sub(f)
                                              enabledWhilePrinting = notesButton.Enabled
                                              f.DialogResult = DialogResult.Cancel
                                          End Sub)
                Click(frm, "rbPrintNotes")
                Assert.AreEqual("", drv.ToString())
            End Using
            Assert.IsFalse(enabledWhilePrinting, "Print Notes is off while its report shows")
            Assert.IsTrue(notesButton.Enabled)
        End Sub

        <Test>
        Public Sub PropertiesGridSearchTogglesTheFindPanel()
            Dim frm = OpenMain()
            Dim view = DirectCast(Part(frm, "GridView1"), DevExpress.XtraGrid.Views.Grid.GridView)
            Dim tabs = DirectCast(Part(frm, "tabControl"), DevExpress.XtraTab.XtraTabControl)
            ' The second tab is selected first, to check that search switches back to the first
            ' one.
            tabs.SelectedTabPageIndex = 1
            Click(frm, "rbSearch")
            ' Search shows the grid's find panel and brings its tab forward. A second click hides
            ' the panel.
            Assert.IsTrue(view.IsFindPanelVisible)
            Assert.AreEqual(0, tabs.SelectedTabPageIndex)
            Click(frm, "rbSearch")
            Assert.IsFalse(view.IsFindPanelVisible)
        End Sub

        <Test>
        Public Sub PropertiesHelpOpensTheHelpFileBesideTheProgram()
            Dim frm = OpenMain()
            Dim said As String = ""
            Using drv As New Driver()
                drv.On("MessageBoxForm", Sub(f)
                                             ' The message text is read from a private field of
                                             ' the message box window.
                                             said = CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
                                             f.DialogResult = DialogResult.OK
                                         End Sub)
                Click(frm, "rbHelp")
            End Using
            ' The shown path must name the help file in a HelpFiles folder beside the program's
            ' assembly.
            StringAssert.Contains(Path.Combine(Path.GetDirectoryName(Prog.Location), "HelpFiles", "Properties Database.pdf"), said)
        End Sub
    End Class
End Namespace
