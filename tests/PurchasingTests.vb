Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports NUnit.Framework

Namespace Tests

    ''' <summary>
    ''' The Purchasing program (018 ElleRia): its main screen as ElleRia.exe opens it, on fresh
    ''' MCMain and ZalroZa databases (with the start-up updates) in a temp working folder, worked
    ''' through its own ribbon items, buttons and dialogs; modal windows are answered by a timer.
    ''' </summary>
    <TestFixture, Apartment(Threading.ApartmentState.STA)>
    Public Class PurchasingScreen

        ''' <summary>
        ''' Per-test scratch folder under the system temp path; it becomes the current directory for
        ''' the test, so anything the program writes by a relative path lands here, and TearDown
        ''' deletes it.
        ''' </summary>
        Private WorkDir As String
        ''' <summary>
        ''' Current directory before SetUp changed it; TearDown puts it back before deleting
        ''' WorkDir.
        ''' </summary>
        Private OldDir As String
        ''' <summary>
        ''' Connection string for the main database, taken from the dictionary JetTestDb.ProgramDbs
        ''' returns under "MCMain"; Exec and Query take it as is.
        ''' </summary>
        Private Main As String
        ''' <summary>
        ''' Connection string for the purchase database, stored under "ZalroZa"; AddPO writes every
        ''' test document here.
        ''' </summary>
        Private Buy As String

        ''' <summary>
        ''' Runs before every test, so no two tests share a folder, databases or connection
        ''' settings.
        ''' </summary>
        <SetUp>
        Public Sub MakeDatabases()
            OldDir = Environment.CurrentDirectory
            ' Guid format "N" gives 32 hex digits with no hyphens, so every run gets a new folder
            ' name and leftovers from a failed run cannot collide with it.
            WorkDir = Path.Combine(Path.GetTempPath(), "buy-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(WorkDir)
            ' The current directory is switched before the databases are made and before any form
            ' opens, so relative paths resolve inside WorkDir.
            Environment.CurrentDirectory = WorkDir
            ' Indexing this dictionary throws KeyNotFoundException if either key is missing, which
            ' stops SetUp before any form is shown.
            Dim c As Dictionary(Of String, String) = JetTestDb.ProgramDbs(WorkDir)
            Main = c("MCMain")
            Buy = c("ZalroZa")
            ' As ElleRia.exe after GetMCSet: the settings' main and purchase databases.
            BellaVel.modGeneralFunctions.connMain = Main
            BellaVel.modGeneralFunctions.connBuy = Buy
            ' Assigned before the call below, so any use GetMCSet makes of connMain sees this
            ' test's main database.
            zalsaRex.modLookups.connMain = Main
            zalsaRex.modLookups.GetMCSet()
        End Sub

        ''' <summary>
        ''' Runs after each test, passed or failed, and undoes SetUp in reverse order.
        ''' </summary>
        <TearDown>
        Public Sub LeaveWorkFolder()
            ' ToList copies the collection first: disposing a form removes it from
            ' Application.OpenForms, and changing a collection while it is enumerated would throw.
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                f.Dispose()
            Next
            ' The connection fields are shared (module-level) state, so they are cleared here and
            ' no later test inherits this test's paths.
            BellaVel.modGeneralFunctions.connMain = ""
            BellaVel.modGeneralFunctions.connBuy = ""
            zalsaRex.modLookups.connMain = ""
            ' The working directory is restored before deleting, because Windows will not remove a
            ' folder that is still the process's current directory.
            Environment.CurrentDirectory = OldDir
            ' A failed delete (for example a file still locked) is swallowed: the temp folder is
            ' left behind rather than failing an otherwise passing test.
            Try
                Directory.Delete(WorkDir, True)
            Catch
            End Try
        End Sub

        Private Function Exec(ByVal conn As String, ByVal sql As String, ParamArray values() As Object) As Integer
            Using cn As New OleDbConnection(conn)
                cn.Open()
                Dim cmd As New OleDbCommand(sql, cn)
                For Each v In values
                    ' OleDb binds parameters by position, not name, so the repeated "@p" name is
                    ' harmless: the first value fills the first "?", the second the second, and so
                    ' on. AddWithValue picks the type from the .NET value, e.g. Today as a date
                    ' and 2.5 as a Double.
                    cmd.Parameters.AddWithValue("@p", v)
                Next
                cmd.ExecuteNonQuery()
                ' @@IDENTITY is scoped to the connection, so it must be read on this still-open
                ' connection; a fresh connection would not see the insert's key.
                Return CInt(New OleDbCommand("SELECT @@IDENTITY", cn).ExecuteScalar())
            End Using
        End Function

        ''' <summary>
        ''' The adapter opens and closes the connection itself and fills a disconnected table, so
        ''' each assertion sees the database as it is at the moment of the call.
        ''' </summary>
        Private Function Query(ByVal conn As String, ByVal sql As String) As DataTable
            Dim dt As New DataTable
            Using da As New OleDbDataAdapter(sql, conn)
                da.Fill(dt)
            End Using
            Return dt
        End Function

        ''' <summary>
        ''' Inserts a document dated today for supplier "Acme" with BlanketCnt -1 and returns its
        ''' new UniqueID; Status defaults to 1 and only PurchasingStartLoadsOpenDocuments passes
        ''' another value (3).
        ''' </summary>
        Private Function AddPO(ByVal PONum As String, ByVal DocType As Short, Optional ByVal Status As Short = 1) As Integer
            Return Exec(Buy, "INSERT INTO Purchase (PONum, PODate, DocType, Status, Supplier, BlanketCnt) VALUES (?, ?, ?, ?, ?, -1)", PONum, Today, DocType, Status, "Acme")
        End Function

        ''' <summary>
        ''' Shows the main screen non-modally, so the test keeps control; Shared because it uses no
        ''' fixture state.
        ''' </summary>
        Private Shared Function OpenMain() As ElleRia.frmMainPurchase
            Dim frm As New ElleRia.frmMainPurchase()
            frm.Show()
            ' One DoEvents pumps the pending messages, so the form's Load work has run before the
            ' test reads its binding sources or clicks.
            Application.DoEvents()
            Return frm
        End Function

        ''' <summary>
        ''' Answers windows in turn: each step waits for a visible modal window whose type name is
        ''' its key and acts on it. Any other modal window is noted and closed; a step missing for
        ''' nine seconds is noted and the run ends.
        ''' </summary>
        Private Class Driver
            Implements IDisposable
            ''' <summary>
            ''' A Windows Forms timer ticks on the UI thread through whatever message loop is
            ''' running, including a modal dialog's own loop, so it fires while a test is blocked
            ''' inside a Click that opened that dialog. 60 ticks at 150 ms each make the nine
            ''' seconds in the summary.
            ''' </summary>
            Private WithEvents Tick As New Timer With {.Interval = 150}
            ''' <summary>
            ''' Ordered steps, each a form type name and what to do with that form. Keys may repeat,
            ''' as with several "MessageBoxForm" steps, because steps are used strictly in order.
            ''' </summary>
            Private ReadOnly Steps As New List(Of KeyValuePair(Of String, Action(Of Form)))
            ''' <summary>
            ''' Index of the next step to match; it equals Steps.Count once every step is used or a
            ''' step has timed out.
            ''' </summary>
            Private NextStep As Integer
            ''' <summary>
            ''' True from the moment an action is queued until it starts, so ticks in between
            ''' neither match the same window again nor cancel it as unexpected.
            ''' </summary>
            Private Busy As Boolean
            ''' <summary>
            ''' Ticks since the last match; reset on each match. It grows only while the UI thread
            ''' is pumping messages, i.e. inside a modal loop or DoEvents.
            ''' </summary>
            Private Waited As Integer
            ''' <summary>
            ''' An empty list means every window that appeared was expected and every step was met;
            ''' the tests assert ToString() = "" and pass it as the failure message.
            ''' </summary>
            Public ReadOnly Troubles As New List(Of String)

            ''' <summary>
            ''' The timer starts here, so steps registered with On afterwards are still seen, as
            ''' long as they are registered before the click that opens their window.
            ''' </summary>
            Public Sub New()
                Tick.Start()
            End Sub

            ''' <summary>
            ''' Appends a step at the end of the queue; the escaped name [On] is needed because On
            ''' is a keyword in Visual Basic.
            ''' </summary>
            Public Sub [On](ByVal key As String, ByVal act As Action(Of Form))
                Steps.Add(New KeyValuePair(Of String, Action(Of Form))(key, act))
            End Sub

            ''' <summary>
            ''' Each tick handles at most one window: the front modal form either runs its step or
            ''' is logged and cancelled.
            ''' </summary>
            Private Sub Tick_Tick(sender As Object, e As EventArgs) Handles Tick.Tick
                ' An action is already queued; wait until it starts before looking at the windows
                ' again.
                If Busy Then Return
                Waited += 1
                ' Example: a step queued with no matching window for 61 ticks (about nine seconds)
                ' is logged as missing, and all remaining steps are dropped, so every later modal
                ' window counts as unexpected and is cancelled instead of blocking the test.
                If NextStep < Steps.Count AndAlso Waited > 60 Then
                    Troubles.Add("never showed: " & Steps(NextStep).Key)
                    NextStep = Steps.Count
                End If
                ' Only the modal window in front is answered: one behind it waits for its own step.
                For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible AndAlso x.Modal).Reverse().Take(1).ToList()
                    Dim name As String = f.GetType().Name
                    ' The match uses the exact runtime type name, so the key "Form" matches only a
                    ' window whose type is Form itself, not a subclass such as a message box or
                    ' dialog.
                    If NextStep < Steps.Count AndAlso name = Steps(NextStep).Key Then
                        Dim act As Action(Of Form) = Steps(NextStep).Value
                        ' The step is used up before its action runs, so a window the action
                        ' itself opens can match the following step.
                        NextStep += 1
                        Waited = 0
                        Busy = True
                        ' BeginInvoke posts the action to the message loop instead of running it
                        ' inside the tick. An action that opens a further modal window (for
                        ' example a preview) then blocks in that window's loop, where the timer
                        ' keeps ticking and Busy is already cleared, so the nested window is
                        ' answered too.
                        f.BeginInvoke(New MethodInvoker(Sub()
                                                            Busy = False
                                                            Try
                                                                act(f)
                                                            Catch ex As Exception
                                                                ' A failing action, including a failed NUnit Assert
                                                                ' inside it, is logged, and the window is cancelled
                                                                ' so the test's blocking Click can return instead of
                                                                ' hanging.
                                                                Troubles.Add(ex.ToString())
                                                                f.DialogResult = DialogResult.Cancel
                                                            End Try
                                                        End Sub))
                        ' Stop after one match; the next tick looks again.
                        Return
                    Else
                        ' An unexpected window is logged with its type name, caption and the text
                        ' of all its controls. Setting DialogResult on a modal form closes it,
                        ' which releases the code that showed it.
                        Troubles.Add(name & ": " & f.Text & " " & String.Join(" ", AllControls(f).Select(Function(c) c.Text)))
                        f.DialogResult = DialogResult.Cancel
                    End If
                Next
            End Sub

            ''' <summary>
            ''' Troubles joined with line feeds; it is the empty string only when nothing was
            ''' logged.
            ''' </summary>
            Public Overrides Function ToString() As String
                Return String.Join(vbLf, Troubles)
            End Function

            ''' <summary>
            ''' Stops the timer so it cannot tick into a later test; forms left open are disposed by
            ''' TearDown, not here.
            ''' </summary>
            Public Sub Dispose() Implements IDisposable.Dispose
                Tick.Stop()
                Tick.Dispose()
            End Sub
        End Class

        ''' <summary>Closes a message box (a Form under Mono) with its first button that has the text.</summary>
        Private Shared Sub Press(ByVal f As Form, ByVal text As String)
            ' "&" marks a mnemonic in button text, so "&Save" matches "Save". First throws
            ' InvalidOperationException when no button matches, and the driver then logs it and
            ' cancels the box.
            Dim b = AllControls(f).OfType(Of Button)().First(Function(x) x.Text.Replace("&", "") = text)
            ' The button's own click handling closes the box with that button's result.
            b.PerformClick()
        End Sub

        <Test>
        Public Sub PurchasingStartLoadsOpenDocuments()
            ' Three documents go in, one with status 3 and one with DocType 0; the screen is
            ' expected to list two of them with PO-1 current.
            AddPO("PO-1", 1)
            AddPO("RQ-2", 0)
            AddPO("PO-OLD", 1, 3)
            Using drv As New Driver()
                Dim frm = OpenMain()
                ' The driver's log is the assertion message, so an unexpected dialog during load
                ' shows in the failure text.
                Assert.AreEqual(2, Source(frm, "bsPurchase").Count, drv.ToString())
                Assert.AreEqual("PO-1", DirectCast(Source(frm, "bsPurchase").Current, DataRowView)("PONum"))
                ' No window may have appeared while the screen loaded.
                Assert.AreEqual("", drv.ToString())
            End Using
        End Sub


        <Test>
        Public Sub PurchasingHelpAndAboutNameTheProgramFolder()
            ' Message texts in the order shown: said(0) from Help, said(1) from About.
            Dim said As New List(Of String)
            Using drv As New Driver()
                Dim frm = OpenMain()
                ' A step is queued before each click, so each of the two message boxes is answered
                ' by its own step, in order.
                For Each item As String In {"rbHelp", "rbAbout"}
                    drv.On("MessageBoxForm", Sub(f)
                                                 ' The box is a Form whose text is kept in the
                                                 ' private field msgbox_text, read by reflection. If
                                                 ' the field did not exist, GetValue would throw, and
                                                 ' the driver would log it and cancel the box.
                                                 said.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                                                 f.DialogResult = DialogResult.OK
                                             End Sub)
                    Click(frm, item)
                Next
                Assert.AreEqual("", drv.ToString())
            End Using
            ' Folder of the program's own assembly; the Help and About texts are expected to name
            ' paths in it.
            Dim folder As String = Path.GetDirectoryName(GetType(ElleRia.frmMainPurchase).Assembly.Location)
            ' The message has to end with the full path of the help file, since the launch error
            ' names the file that was looked for.
            StringAssert.EndsWith(Path.Combine(folder, "HelpFiles", "Purchasing and Receiving.pdf"), said(0), "no help file ships: the launch error names the file looked for")
            StringAssert.Contains("Executable path: " & Path.Combine(folder, "ElleRia.exe"), said(1))
            ' The expected build time is formatted with FormatDateTime under the current culture
            ' from the executable's last write time, so it matches only if the About text uses the
            ' same general-date format.
            StringAssert.Contains("Last Build: " & FormatDateTime(File.GetLastWriteTime(Path.Combine(folder, "ElleRia.exe")), DateFormat.GeneralDate), said(1))
        End Sub

        <Test>
        Public Sub PurchasingFiltersOpenOrdersAndKeepsTheWizardSort()
            AddPO("PO-B", 1)
            AddPO("RQ-A", 0)
            AddPO("PO-A", 1)
            Using drv As New Driver()
                Dim frm = OpenMain()
                ' With the open-orders filter two of the three documents stay, since the
                ' requisition (DocType 0) is added next to two documents of DocType 1.
                Click(frm, "rbFilterOpenPOs")
                Dim bs = Source(frm, "bsPurchase")
                Assert.AreEqual(2, bs.Count)
                drv.On("frmPOWizard", Sub(f)
                                          ' Combo entries are chosen by index; the asserts below
                                          ' record what indexes 2 and 0 must produce: all three
                                          ' documents, sorted by PONum.
                                          DirectCast(Part(f, "cboPOTypes"), DevExpress.XtraEditors.ComboBoxEdit).SelectedIndex = 2
                                          DirectCast(Part(f, "cboSortBy"), DevExpress.XtraEditors.ComboBoxEdit).SelectedIndex = 0
                                          Click(f, "btnOK")
                                      End Sub)
                Click(frm, "rbFilterWizard")
                ' Sorted by PONum the order is PO-A, PO-B, RQ-A, so after the wizard PO-A is the
                ' current row.
                Assert.AreEqual(3, bs.Count, drv.ToString())
                Assert.AreEqual("PONum", bs.Sort)
                Assert.AreEqual("PO-A", DirectCast(bs.Current, DataRowView)("PONum"))
            End Using
        End Sub

        <Test>
        Public Sub PurchasingAddsEditsAndDeletesADocument()
            ' A document exists: the new row is not the list's first.
            Dim first = AddPO("PO-1", 1)
            Using drv As New Driver()
                Dim frm = OpenMain()
                ' rbDBAddNew raises one message box first; the answer No is expected to add a
                ' plain new row, whereas Yes opens frmNewPOWizard (see
                ' PurchasingWizardCreatesADocument).
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.No)
                Click(frm, "rbDBAddNew")
                ' The new row is found as the only one whose UniqueID differs from the first
                ' document's.
                Dim added = Query(Buy, "SELECT * FROM Purchase WHERE UniqueID <> " & first)
                Assert.AreEqual(1, added.Rows.Count, drv.ToString())
                Dim bs = Source(frm, "bsPurchase")
                Dim cur = DirectCast(bs.Current, DataRowView)
                ' After the add, the screen's current row has to be the new document, not the one
                ' already in the list.
                Assert.AreEqual(added.Rows(0)("UniqueID"), cur("UniqueID"))
                ' The edit goes through the bound DataRowView, as typing in the screen would, and
                ' reaches the database only when rbDBPostChanges runs.
                cur("Supplier") = "Bolt Supply"
                Click(frm, "rbDBPostChanges")
                Assert.AreEqual("Bolt Supply", Query(Buy, "SELECT Supplier FROM Purchase WHERE UniqueID <> " & first).Rows(0)(0))
                ' Yes confirms the delete; afterwards only the first document may remain.
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                Click(frm, "rbDBDelete")
                Assert.AreEqual(1, Query(Buy, "SELECT * FROM Purchase").Rows.Count, drv.ToString())
                Assert.AreEqual("", drv.ToString())
            End Using
        End Sub

        <Test>
        Public Sub PurchasingDuplicatesADocumentWithItsLinesAndSpecialFields()
            Dim id = AddPO("PO-7", 1)
            ' One line for the original document, with PartID -1.
            Exec(Buy, "INSERT INTO POItems (PO_ID, Description, Qty, UnitPrice, PartID) VALUES (?, ?, ?, ?, ?)", id, "Filter", 3, 2.5, -1)
            ' One special-field row (ModuleNo 5000) under the original; the copy is expected to
            ' get its own row with Field1 "B".
            Exec(Buy, "INSERT INTO Special (ParentID, ModuleNo, GroupName, Title1, Field1) VALUES (?, ?, ?, ?, ?)", id, 5000, "Site", "Dock", "B")
            Using drv As New Driver()
                Dim frm = OpenMain()
                ' Duplicating raises two boxes in turn: Yes to the first, OK to the second.
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.OK)
                Click(frm, "rbDuplicatePO")
                ' The copy is the only other document in the table.
                Dim docs = Query(Buy, "SELECT UniqueID FROM Purchase WHERE UniqueID <> " & id)
                Assert.AreEqual(1, docs.Rows.Count, drv.ToString())
                Dim newId = CInt(docs.Rows(0)(0))
                ' The copy's line hangs off the new UniqueID, so the line was copied, not moved.
                Assert.AreEqual(1, Query(Buy, "SELECT * FROM POItems WHERE PO_ID = " & newId).Rows.Count)
                Assert.AreEqual("B", Query(Buy, "SELECT Field1 FROM Special WHERE ParentID = " & newId).Rows(0)(0), drv.ToString())
            End Using
        End Sub


        <Test>
        Public Sub PurchasingAddsANonStockLineAndTotalsTheDocument()
            Dim id = AddPO("PO-9", 1)
            ' An existing line, item 1, 2 × 10 = 20.
            Exec(Buy, "INSERT INTO POItems (PO_ID, Description, Qty, UnitPrice, PartID, ItemNo) VALUES (?, ?, ?, ?, ?, ?)", id, "Belt", 2, 10, -1, 1)
            Using drv As New Driver()
                Dim frm = OpenMain()
                ' The line description is asked in a window of plain type Form; Answer puts
                ' "Gasket" into it.
                drv.On("Form", Sub(f) Answer(f, "Gasket"))
                Click(frm, "btnAddNonStock")
                Dim line = Query(Buy, "SELECT * FROM POItems WHERE Description = 'Gasket'")
                Assert.AreEqual(1, line.Rows.Count, drv.ToString())
                Assert.AreEqual(id, CInt(line.Rows(0)("PO_ID")))
                ' A new line starts with nothing received.
                Assert.AreEqual(0, CInt(line.Rows(0)("QtyReceived")))
                ' Numbered after the existing line: item 1 already exists, so the new one is item
                ' 2.
                Assert.AreEqual(2, CInt(line.Rows(0)("ItemNo")))
                ' The price is set straight in the database, so the total has to be computed from
                ' the stored lines.
                Exec(Buy, "UPDATE POItems SET UnitPrice = 4 WHERE Description = 'Gasket'")
                Click(frm, "btnCalculateTotal")
                Click(frm, "rbSaveChanges")
                ' Expected 24 = 2 × 10 for Belt plus 4 for Gasket at the new price, written to
                ' CostTotal by the save.
                Assert.AreEqual(24D, CDec(Query(Buy, "SELECT CostTotal FROM Purchase").Rows(0)(0)), drv.ToString())
            End Using
        End Sub

        <Test>
        Public Sub PurchasingReceivesAStockedLineIntoInventory()
            ' A stocked part with 3 in stock and OnOrder True; Exec returns its new PartCnt key.
            Dim partId = Exec(Main, "INSERT INTO Inventory (PartNo, Description, InStockQty, OnOrder, UnitPrice) VALUES (?, ?, ?, True, ?)", "V-1", "Valve", 3, 7)
            Dim id = AddPO("PO-R", 1)
            ' The stocked line: 5 ordered, none received, PartID pointing at the part.
            Exec(Buy, "INSERT INTO POItems (PO_ID, Description, Qty, QtyReceived, UnitPrice, PartID, ItemNo, Completed) VALUES (?, ?, ?, 0, ?, ?, 1, False)", id, "Valve", 5, 7, partId)
            ' A non-stock line as the new-document wizard writes it: no PartID.
            Exec(Buy, "INSERT INTO POItems (PO_ID, Description, Qty, QtyReceived, UnitPrice, ItemNo, Completed) VALUES (?, ?, ?, 0, ?, 2, False)", id, "Rags", 4, 1)
            Using drv As New Driver()
                Dim frm = OpenMain()
                ' Two receive dialogs come up in turn: 5 for the Valve line, then 4 for the Rags
                ' line.
                drv.On("frmReceiveItem", Sub(f)
                                             DirectCast(Part(f, "spinReceiving"), DevExpress.XtraEditors.BaseEdit).EditValue = 5
                                             Click(f, "btnAccept")
                                         End Sub)
                drv.On("frmReceiveItem", Sub(f)
                                             DirectCast(Part(f, "spinReceiving"), DevExpress.XtraEditors.BaseEdit).EditValue = 4
                                             Click(f, "btnAccept")
                                         End Sub)
                ' The one message box at the end of receiving is answered Yes.
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                Click(frm, "rbReceiveAllItems")
                Click(frm, "rbSaveChanges")
                Dim inv = Query(Main, "SELECT InStockQty, OnOrder FROM Inventory").Rows(0)
                ' 3 in stock + 5 received = 8; Rags has no PartID, so only the Valve line changes
                ' Inventory.
                Assert.AreEqual(8, CInt(inv("InStockQty")), drv.ToString())
                Assert.IsFalse(CBool(inv("OnOrder")))
                ' Exactly one movement row is written, and only for the stocked part.
                Assert.AreEqual(1, Query(Main, "SELECT * FROM Parts_Move WHERE PartCnt = " & partId).Rows.Count)
                Assert.AreEqual(0, Query(Buy, "SELECT * FROM POItems WHERE Completed = False").Rows.Count)
                ' With every line completed, the document's status has to be 3.
                Assert.AreEqual(3, CInt(Query(Buy, "SELECT Status FROM Purchase").Rows(0)(0)), drv.ToString())
            End Using
        End Sub


        ''' <summary>
        ''' Reads the preview's text by invoking a non-public BodyText method on its
        ''' C1PrintDocument1 through reflection; it runs inside a driver action, so a missing method
        ''' is logged there rather than hanging the test.
        ''' </summary>
        Private Shared Function PreviewText(ByVal f As Form) As String
            Dim doc = Part(f, "C1PrintDocument1")
            Return CStr(doc.GetType().GetMethod("BodyText", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(doc, Nothing))
        End Function

        <Test>
        Public Sub PurchasingPreviewsThePurchaseOrderWithItsLines()
            Dim id = AddPO("PO-P", 1)
            ' One line, so the preview must list it by its description.
            Exec(Buy, "INSERT INTO POItems (PO_ID, Description, Qty, UnitPrice, PartID, ItemNo) VALUES (?, ?, ?, ?, ?, ?)", id, "Hose clamp", 4, 1.5, -1, 1)
            ' a company with no logo stored
            Exec(Main, "INSERT INTO MainSettings (Company) VALUES (?)", "Test Co")
            Dim text As String = ""
            Using drv As New Driver()
                Dim frm = OpenMain()
                ' The preview's text is captured, then the preview is cancelled so the ribbon
                ' click returns.
                drv.On("frmPrintPreview", Sub(f)
                                              text = PreviewText(f)
                                              f.DialogResult = DialogResult.Cancel
                                          End Sub)
                Click(frm, "rbPrintPreviewCurrent")
                Assert.AreEqual("", drv.ToString())
            End Using
            ' Checked after the Using ends, with the driver disposed, against the text the step
            ' captured.
            StringAssert.Contains("PO-P", text)
            StringAssert.Contains("Hose clamp", text)
        End Sub

        <Test>
        Public Sub PurchasingExportsTheDocumentToTheChosenFile()
            Dim id = AddPO("RQ-E", 0)
            Exec(Buy, "INSERT INTO POItems (PO_ID, Description, Qty, UnitPrice, PartID, ItemNo) VALUES (?, ?, ?, ?, ?, ?)", id, "Fan belt", 1, 9, -1, 1)
            Using drv As New Driver()
                Dim frm = OpenMain()
                ' The save dialog offers the document number, here in the working folder; Save takes it.
                DirectCast(Part(frm, "SaveDialog"), SaveFileDialog).InitialDirectory = WorkDir
                ' The save dialog comes up as a form named DialogForm; Press clicks its Save
                ' button, taking the offered file name.
                drv.On("DialogForm", Sub(f) Press(f, "Save"))
                Click(frm, "rbExportCurrent")
                ' The pattern matches any file whose name starts with the document number,
                ' whatever its extension.
                Dim written = Directory.GetFiles(WorkDir, "RQ-E*")
                Assert.AreEqual(1, written.Length, drv.ToString())
                StringAssert.Contains("Fan belt", File.ReadAllText(written(0)))
            End Using
        End Sub



        <Test>
        Public Sub PurchasingSetupSavesTheTaxRate()
            Using drv As New Driver()
                Dim frm = OpenMain()
                drv.On("frmPOSetup", Sub(f)
                                         ' The tax rate is set on the current row of the setup
                                         ' screen's binding source and saved by btnOK.
                                         DirectCast(Source(f, "bsPOSetup").Current, DataRowView)("TaxRate") = "7.5"
                                         Click(f, "btnOK")
                                     End Sub)
                Click(frm, "rbPurchasingSetup")
                ' Read back through CStr, so the stored value must give "7.5" as text.
                Assert.AreEqual("7.5", CStr(Query(Buy, "SELECT TaxRate FROM POSetup").Rows(0)(0)), drv.ToString())
            End Using
        End Sub

        <Test>
        Public Sub PurchasingAddsBlanketOrdersAndAttachesOrdersToThem()
            ' Two documents; the UPDATE below has no WHERE, so both get CostTotal 30.
            Dim orders = {AddPO("PO-A", 1), AddPO("PO-B", 1)}
            Exec(Buy, "UPDATE Purchase SET CostTotal = 30")
            ' Values read inside the dialog are kept here and asserted only after the driver is
            ' disposed.
            Dim shown As Integer = -1, opened As Object = Nothing
            Using drv As New Driver()
                Dim frm = OpenMain()
                drv.On("frmBlanketPOs", Sub(f)
                                            ' "+" with none, then with one present; the first takes both orders.
                                            Dim nav = DirectCast(Part(f, "dataBlanketPOs"), DevExpress.XtraEditors.DataNavigator)
                                            ' The first Append creates a blanket with none
                                            ' present, the second with one already there.
                                            nav.PerformClick(nav.Buttons.Append)
                                            nav.PerformClick(nav.Buttons.Append)
                                            Dim bs = Source(f, "bsBlanketPO")
                                            bs.MoveFirst()
                                            ' The first blanket gets 100; after both 30 orders are
                                            ' attached, the balance should be 100 − 30 − 30 = 40.
                                            DirectCast(bs.Current, DataRowView)("Amount") = 100
                                            ' Each btnAddExisting opens frmPOLookup, answered by
                                            ' the two lookup steps queued below in the order of
                                            ' orders.
                                            Click(f, "btnAddExisting")
                                            Click(f, "btnAddExisting")
                                            ' Recalculate, save, then refresh, so the counts read
                                            ' next come from the saved data.
                                            Click(f, "btnRecalulate")
                                            Click(f, "btnSaveChanges")
                                            Click(f, "btnRefreshData")
                                            shown = Source(f, "bsPurchase").Count
                                            ' The DateOpen cell of the grid's first row, expected
                                            ' to be today.
                                            opened = DirectCast(Part(f, "GridView1"), DevExpress.XtraGrid.Views.Grid.GridView).GetRowCellValue(0, DirectCast(Part(f, "colDateOpen"), DevExpress.XtraGrid.Columns.GridColumn))
                                            f.DialogResult = DialogResult.Cancel
                                        End Sub)
                ' Each lambda captures its own iteration's po, so the first lookup picks PO-A and
                ' the second PO-B.
                For Each po In orders
                    drv.On("frmPOLookup", Sub(f)
                                              Dim bs = Source(f, "bsPurchase")
                                              ' Find returns the list index of the row whose
                                              ' UniqueID equals the order's key; the lookup's
                                              ' current row then becomes that order.
                                              bs.Position = bs.Find("UniqueID", po)
                                              Click(f, "btnAccept")
                                          End Sub)
                Next
                ' The blanket dialog, its lookups and their steps all run inside this one click.
                Click(frm, "rbBlanketPOs")
                Assert.AreEqual("", drv.ToString())
            End Using
            ' Only blankets with a number, sorted by BlanketCnt, so Rows(0) is the one that
            ' received the amount and the orders.
            Dim blankets = Query(Buy, "SELECT BlanketCnt, Balance FROM BlanketPO WHERE PONum <> '' ORDER BY BlanketCnt")
            Assert.AreEqual(2, blankets.Rows.Count)
            Assert.AreEqual(40D, CDec(blankets.Rows(0)("Balance")))
            ' Both orders must carry the first blanket's key in their BlanketCnt.
            Assert.AreEqual(2, Query(Buy, "SELECT * FROM Purchase WHERE BlanketCnt = " & blankets.Rows(0)("BlanketCnt").ToString).Rows.Count)
            Assert.AreEqual(2, shown)
            Assert.AreEqual(Today, opened)
        End Sub

        <Test>
        Public Sub PurchasingTurnsUnderStockPartsIntoARequisition()
            ' Lamp: 1 in stock against a minimum of 5, so it is under stock; reorder quantity 10.
            Dim low = Exec(Main, "INSERT INTO Inventory (PartNo, Description, InStockQty, MinLevel, Reorder, OnOrder) VALUES (?, ?, 1, 5, 10, False)", "L-1", "Lamp")
            ' Fuse: 9 in stock against a minimum of 5, so it must not be listed.
            Exec(Main, "INSERT INTO Inventory (PartNo, Description, InStockQty, MinLevel, Reorder, OnOrder) VALUES (?, ?, 9, 5, 10, False)", "F-1", "Fuse")
            Using drv As New Driver()
                Dim frm = OpenMain()
                drv.On("frmUnderStock", Sub(f)
                                            ' This assertion runs inside the driver: if it fails,
                                            ' the failure is logged in Troubles and the screen is
                                            ' cancelled.
                                            Assert.AreEqual(1, Source(f, "bsInventory").Count)
                                            Click(f, "rbSelectAll")
                                            Click(f, "rbCreateRequistion")
                                            Click(f, "rbClose")
                                        End Sub)
                ' Three message boxes follow in turn: Yes, OK, Yes.
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.OK)
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                Click(frm, "rbUnderStock")
                ' After Close the main screen must be enabled again.
                Assert.IsTrue(frm.Enabled, "Purchasing is usable again after Close")
                Dim req = Query(Buy, "SELECT UniqueID, DocType FROM Purchase")
                Assert.AreEqual(1, req.Rows.Count, drv.ToString())
                ' The requisition is the only document and has DocType 0.
                Assert.AreEqual(0, CInt(req.Rows(0)("DocType")))
                Dim line = Query(Buy, "SELECT PartID, Qty FROM POItems WHERE PO_ID = " & req.Rows(0)("UniqueID").ToString)
                Assert.AreEqual(1, line.Rows.Count, drv.ToString())
                Assert.AreEqual(low, CInt(line.Rows(0)("PartID")))
                ' The line takes the part's reorder quantity, 10, and points at Lamp's key.
                Assert.AreEqual(10, CInt(line.Rows(0)("Qty")))
                ' Making the requisition flips the part's OnOrder to True.
                Assert.IsTrue(CBool(Query(Main, "SELECT OnOrder FROM Inventory WHERE PartCnt = " & low).Rows(0)(0)))
            End Using
        End Sub


        <Test>
        Public Sub PurchasingWizardCreatesADocument()
            ' A stocked part with reorder quantity 2 and OnOrder False.
            Dim partId = Exec(Main, "INSERT INTO Inventory (PartNo, Description, Reorder, OnOrder) VALUES (?, ?, 2, False)", "V-1", "Valve")
            Using drv As New Driver()
                Dim frm = OpenMain()
                ' Answering Yes to the first box opens frmNewPOWizard; compare the No answer in
                ' PurchasingAddsEditsAndDeletesADocument.
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                ' A stocked line and a non-stock line added, then both removed (Yes to each).
                drv.On("frmNewPOWizard", Sub(f)
                                             ' The wizard's line list, read again after each click
                                             ' below.
                                             Dim items = Source(f, "bsPOItems")
                                             DirectCast(Source(f, "bsPurchase").Current, DataRowView)("Supplier") = "Wizard Parts"
                                             Click(f, "btnAddPart")
                                             Click(f, "btnAddNonStock")
                                             Assert.AreEqual(2, items.Count)
                                             ' Adding the stocked part already sets OnOrder in
                                             ' Inventory, before the document is accepted.
                                             Assert.IsTrue(CBool(Query(Main, "SELECT OnOrder FROM Inventory").Rows(0)(0)))
                                             ' The non-stock line is selected first; the second
                                             ' remove then takes the remaining stocked line.
                                             items.Position = items.Find("Description", "Temp line")
                                             Click(f, "btnRemovePart")
                                             Click(f, "btnRemovePart")
                                             Assert.AreEqual(0, items.Count)
                                             Click(f, "btnAccept")
                                         End Sub)
                ' btnAddPart opens frmAddPart, where V-1 is selected and accepted.
                drv.On("frmAddPart", Sub(f)
                                         Source(f, "bsInventory").Position = Source(f, "bsInventory").Find("PartNo", "V-1")
                                         Click(f, "btnAccept")
                                     End Sub)
                ' btnAddNonStock asks for the description in a plain Form, answered "Temp line".
                drv.On("Form", Sub(f) Answer(f, "Temp line"))
                ' The two confirmations for the two removes, both Yes.
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                Click(frm, "rbDBAddNew")
                ' Removing the stocked line must put its OnOrder back to False.
                Assert.IsFalse(CBool(Query(Main, "SELECT OnOrder FROM Inventory WHERE PartCnt = " & partId).Rows(0)(0)), drv.ToString())
                Dim docs = Query(Buy, "SELECT UniqueID, Supplier FROM Purchase")
                Assert.AreEqual(1, docs.Rows.Count, drv.ToString())
                Assert.AreEqual("Wizard Parts", docs.Rows(0)("Supplier"))
                ' After the wizard the main screen's current row is the new document.
                Assert.AreEqual(docs.Rows(0)("UniqueID"), DirectCast(Source(frm, "bsPurchase").Current, DataRowView)("UniqueID"))
                Assert.AreEqual("", drv.ToString())
            End Using
        End Sub

        <Test>
        Public Sub PurchasingKeepsCommentsOnTheDocument()
            AddPO("PO-C", 1)
            Using drv As New Driver()
                Dim frm = OpenMain()
                drv.On("frmComments", Sub(f)
                                          ' The comment is typed into the dialog's box; it reaches
                                          ' the database only on rbSaveChanges.
                                          DirectCast(Part(f, "txtComments"), Control).Text = "Deliver to gate 3"
                                          Click(f, "btnAccept")
                                      End Sub)
                Click(frm, "rbPOComments")
                Click(frm, "rbSaveChanges")
                Assert.AreEqual("Deliver to gate 3", Query(Buy, "SELECT Comments FROM Purchase").Rows(0)(0), drv.ToString())
            End Using
        End Sub

        <Test>
        Public Sub PurchasingAgingReportListsOpenOrders()
            Dim id = AddPO("PO-AGE", 1)
            ' Ordered 40 days before today, with a vendor reference; the aging report must still
            ' list it.
            Exec(Buy, "UPDATE Purchase SET DateOrdered = ?, VendorReference = ? WHERE UniqueID = ?", Today.AddDays(-40), "ACME", id)
            Dim text As String = ""
            Using drv As New Driver()
                Dim frm = OpenMain()
                drv.On("frmPrintPreview", Sub(f)
                                              text = PreviewText(f)
                                              f.DialogResult = DialogResult.Cancel
                                          End Sub)
                Click(frm, "rbRptAging30")
                Assert.AreEqual("", drv.ToString())
            End Using
            StringAssert.Contains("PO-AGE", text)
        End Sub


        <Test>
        Public Sub PurchasingVendorReportTakesTheChosenDatesOnADayFirstMachine()
            ' The two order dates have day and month swapped, so the first, written day-first as
            ' under en-GB, reads month-first as the second. The report for the first day must list
            ' PO-JAN and must not list PO-MAY.
            For Each po In {New KeyValuePair(Of String, Date)("PO-JAN", New Date(2025, 1, 5)), New KeyValuePair(Of String, Date)("PO-MAY", New Date(2025, 5, 1))}
                Exec(Buy, "INSERT INTO Purchase (PONum, PODate, DocType, Status, Supplier, BlanketCnt, VendorID) VALUES (?, ?, 1, 1, ?, -1, 4)", po.Key, po.Value, "Acme")
            Next
            Dim text As String = ""
            Dim culture = Threading.Thread.CurrentThread.CurrentCulture
            ' Only this thread's culture changes, and the Finally below restores it even when an
            ' assertion fails.
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
            Try
                Using drv As New Driver()
                    Dim frm = OpenMain()
                    drv.On("frmVendorsRpt", Sub(f)
                                                ' as the vendor lookup sets them
                                                DirectCast(Part(f, "txtVendor"), Control).Text = "Acme"
                                                ' Tag 4 matches the VendorID 4 of both documents, as
                                                ' the comment above says the vendor lookup would set
                                                ' it.
                                                DirectCast(Part(f, "txtVendor"), Control).Tag = 4
                                                ' Start and end are the same day, so only PO-JAN's
                                                ' date is inside the range.
                                                DirectCast(Part(f, "dateStart"), DevExpress.XtraEditors.DateEdit).EditValue = New Date(2025, 1, 5)
                                                DirectCast(Part(f, "dateEnd"), DevExpress.XtraEditors.DateEdit).EditValue = New Date(2025, 1, 5)
                                                Click(f, "btnAccept")
                                            End Sub)
                    ' The report asks for a title in a plain Form, answered "Acme orders".
                    drv.On("Form", Sub(f) Answer(f, "Acme orders"))
                    drv.On("frmPrintPreview", Sub(f)
                                                  text = PreviewText(f)
                                                  f.DialogResult = DialogResult.Cancel
                                              End Sub)
                    Click(frm, "rbVendorRpt")
                    Assert.AreEqual("", drv.ToString())
                End Using
            Finally
                Threading.Thread.CurrentThread.CurrentCulture = culture
            End Try
            StringAssert.Contains("PO-JAN", text)
            StringAssert.DoesNotContain("PO-MAY", text)
        End Sub

        <Test>
        Public Sub PurchasingWritesTheDocumentToTheAssetHistory()
            Dim id = AddPO("PO-H", 1)
            ' Asset 12: the history row must be written for EquipID 12 in the main database.
            Exec(Buy, "UPDATE Purchase SET AssetID = 12 WHERE UniqueID = ?", id)
            Exec(Buy, "INSERT INTO POItems (PO_ID, Description, Qty, UnitPrice, PartID, ItemNo) VALUES (?, ?, ?, ?, ?, ?)", id, "Bearing", 2, 3, -1, 1)
            Using drv As New Driver()
                Dim frm = OpenMain()
                ' One OK to the notice after writing the history.
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.OK)
                Click(frm, "rbAssetHistory")
                Dim log = Query(Main, "SELECT * FROM EquipLog WHERE EquipID = 12")
                Assert.AreEqual(1, log.Rows.Count, drv.ToString())
                ' The log entry names the document, and its details carry the line's description.
                StringAssert.Contains("PO-H", CStr(log.Rows(0)("Entry")))
                StringAssert.Contains("Bearing", CStr(log.Rows(0)("Details")))
                Assert.AreEqual("", drv.ToString())
            End Using
        End Sub




        <Test>
        Public Sub PurchasingMailsTheApprovalNoticeToTheLocalSink()
            AddPO("PO-M", 1)
            ' The sink and the driver are both disposed at the end; the sink's Port is where the
            ' mail account below sends.
            Using sink As New SmtpSink(60), drv As New Driver()
                Exec(Main, "INSERT INTO MailAccts (UserName, UserEmail, SmtpServer, SmtpPort, SmtpUseSPA, SSLType, SPAUser, SPAPass) VALUES (?, ?, ?, ?, ?, ?, ?, ?)",
                     "Buyer", "buyer@plant.example", "127.0.0.1", sink.Port, False, "None", "", "")
                ' UseOutlook False, so the mail has to go out through the SMTP account above.
                Exec(Main, "INSERT INTO MainSettings (Company, UseOutlook) VALUES (?, ?)", "Test Co", False)
                ' SaveSetting writes to the current user's Visual Basic settings in the registry,
                ' so it outlives the test; the Finally below removes it.
                SaveSetting("Maintenance Coordinator", "Purchasing", "Approval Email", "boss@plant.example")
                Try
                    Dim frm = OpenMain()
                    Click(frm, "rbSendApprovalEmail")
                Finally
                    DeleteSetting("Maintenance Coordinator", "Purchasing", "Approval Email")
                End Try
                Assert.AreEqual(1, sink.Messages.Count, drv.ToString())
                ' Recipients may come wrapped in angle brackets, which are trimmed before
                ' comparing.
                Assert.AreEqual("boss@plant.example", sink.Messages(0).Recipients(0).Trim("<"c, ">"c))
                ' The decoded body has to carry the document number.
                StringAssert.Contains("Document No: PO-M", SmtpSink.Decoded(sink.Messages(0)))
            End Using
        End Sub


        <Test>
        Public Sub PurchasingGridResetSkipsTheSavedLayoutOnce()
            Using drv As New Driver()
                Dim frm = OpenMain()
                ' Resetting the grid raises a Yes question and then an OK notice.
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.OK)
                Click(frm, "rbGridReset")
                ' The section here is "Purchase", not the "Purchasing" used for the approval
                ' address.
                Assert.AreEqual("RESET", GetSetting("Maintenance Coordinator", "Purchase", "MainGrid", ""), drv.ToString())
                ' Opening a second main screen reads the flag once and turns "RESET" into
                ' "RELOAD".
                OpenMain()
                Assert.AreEqual("RELOAD", GetSetting("Maintenance Coordinator", "Purchase", "MainGrid", ""))
            End Using
        End Sub


        <Test>
        Public Sub PurchasingPreviewsAFaxCoverSheet()
            Dim text As String = ""
            Using drv As New Driver()
                Dim frm = OpenMain()
                drv.On("frmFaxCover", Sub(f)
                                          ' Recipient and fax number typed into the cover-sheet
                                          ' dialog; both must appear in the preview text.
                                          DirectCast(Part(f, "txtTo"), Control).Text = "Jo Supplier"
                                          DirectCast(Part(f, "txtFaxNumber"), Control).Text = "555-0100"
                                          ' The spin's up arrow: a two-page fax.
                                          DirectCast(Part(f, "spinPages"), DevExpress.XtraEditors.SpinEdit).PerformClick(New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.SpinUp))
                                          ' btnPreview opens frmPrintPreview while this action is
                                          ' still running; the driver answers it from the
                                          ' preview's own loop, then this action resumes and
                                          ' cancels the cover-sheet dialog.
                                          Click(f, "btnPreview")
                                          f.DialogResult = DialogResult.Cancel
                                      End Sub)
                drv.On("frmPrintPreview", Sub(f)
                                              text = PreviewText(f)
                                              f.DialogResult = DialogResult.Cancel
                                          End Sub)
                Click(frm, "rbFaxCoverSheet")
                Assert.AreEqual("", drv.ToString())
            End Using
            StringAssert.Contains("Jo Supplier", text)
            StringAssert.Contains("555-0100", text)
            ' The page count appears in the preview with two decimals.
            StringAssert.Contains("2.00", text)
        End Sub

        <Test>
        Public Sub PurchasingReportChartsOnePointAGroup()
            For Each po In {New KeyValuePair(Of String, Integer)("Plant", 10), New KeyValuePair(Of String, Integer)("Shop", 20)}
                Dim id = AddPO("PO-" & po.Key, 1)
                ' Two cost centres ordered today: Plant with 10 and Shop with 20.
                Exec(Buy, "UPDATE Purchase SET DateOrdered = ?, CostCenter = ?, CostTotal = ? WHERE UniqueID = ?", Today, po.Key, po.Value, id)
            Next
            ' The report draws its chart on the program's default frmCharts.
            Dim forms = GetType(ElleRia.frmMainPurchase).Assembly.GetType("ElleRia.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
            ' Chart1 is taken before the report runs and read after it, so its series hold what
            ' the report drew.
            Dim chart = DirectCast(Part(Part(forms, "frmCharts"), "Chart1"), DevExpress.XtraCharts.ChartControl)
            Using drv As New Driver()
                Dim frm = OpenMain()
                drv.On("frmPOWizard", Sub(f)
                                          ' Sort index 3, which the final assertion expects to
                                          ' give one chart point for each cost centre.
                                          DirectCast(Part(f, "cboSortBy"), DevExpress.XtraEditors.ComboBoxEdit).SelectedIndex = 3
                                          Click(f, "btnOK")
                                      End Sub)
                ' The report title is asked in a plain Form, answered "Cost centres".
                drv.On("Form", Sub(f) Answer(f, "Cost centres"))
                drv.On("frmPrintPreview", Sub(f) f.DialogResult = DialogResult.Cancel)
                Click(frm, "rbReporWizard")
                Assert.AreEqual("", drv.ToString())
            End Using
            ' One point per cost centre, argument = name and value = total, in the order Plant,
            ' Shop.
            Assert.AreEqual({"Plant=10", "Shop=20"}, chart.Series(0).Points.Select(Function(p) p.Argument & "=" & p.Value).ToArray())
        End Sub


        <Test>
        Public Sub PurchasingItemsReportGroupsTheLinesOfThePeriod()
            Dim id = AddPO("PO-I", 1)
            ' Today's line on account MRO, 2 × 30.
            Exec(Buy, "INSERT INTO POItems (PO_ID, Description, Qty, UnitPrice, PartID, ItemNo, PODate, Account) VALUES (?, ?, ?, ?, ?, ?, ?, ?)", id, "Drive chain", 2, 30, -1, 1, Today, "MRO")
            ' A line dated two years back; the report of the period must leave it out.
            Exec(Buy, "INSERT INTO POItems (PO_ID, Description, Qty, UnitPrice, PartID, ItemNo, PODate, Account) VALUES (?, ?, ?, ?, ?, ?, ?, ?)", id, "Old belt", 1, 5, -1, 2, Today.AddYears(-2), "MRO")
            Dim text As String = ""
            Using drv As New Driver()
                Dim frm = OpenMain()
                drv.On("frmPOItemsRpt", Sub(f)
                                            ' Grouping index 2; the report text must carry the
                                            ' account "MRO".
                                            DirectCast(Part(f, "cboGroupBy"), DevExpress.XtraEditors.ComboBoxEdit).SelectedIndex = 2
                                            Click(f, "btnOK")
                                        End Sub)
                drv.On("frmPrintPreview", Sub(f)
                                              text = PreviewText(f)
                                              f.DialogResult = DialogResult.Cancel
                                          End Sub)
                Click(frm, "rbPurchaseItemsReport")
                Assert.AreEqual("", drv.ToString())
            End Using
            StringAssert.Contains("Drive chain", text)
            StringAssert.Contains("MRO", text)
            StringAssert.DoesNotContain("Old belt", text)
        End Sub

        <Test>
        Public Sub PurchasingBudgetTakesItsActualsFromTheOrdersOfItsAccount()
            ' Account MRO under item type 3030, the same number the budgets below use as BudType.
            Exec(Main, "INSERT INTO QuickAssign (ItemType, QItem) VALUES (?, ?)", 3030, "MRO")
            ' A budget saved before as Add Category saves one, every month at zero: the new one is the second.
            Exec(Main, "INSERT INTO Budgets (BudType, BudYear, BudCat) VALUES (?, ?, ?)", 3030, Today.Year, "Freight")
            ' Builds one SET list from every month and both prefixes, e.g. m = 1 gives "bud_JAN =
            ' 0, act_JAN = 0" under an English culture, 24 assignments in all. With no WHERE it
            ' touches every budget row present, here only Freight.
            Exec(Main, "UPDATE Budgets SET " & String.Join(", ", From m In Enumerable.Range(1, 12) From p In {"bud_", "act_"} Select p & UCase(MonthName(m, True)) & " = 0"))
            Dim id = AddPO("PO-BUD", 1)
            ' A 2 × 30 line on MRO: 60 is the actual expected for this month.
            Exec(Buy, "INSERT INTO POItems (PO_ID, Description, Qty, UnitPrice, PartID, ItemNo, Account) VALUES (?, ?, ?, ?, ?, ?, ?)", id, "Drive chain", 2, 30, -1, 1, "MRO")
            Dim text As String = "", shown As String = ""
            ' Opened before the driver exists, so no window is expected while it loads.
            Dim frm = OpenMain()
            Using drv As New Driver()
                drv.On("frmPOBudgets", Sub(f)
                                           ' In one visit: add a category (a quick-look dialog,
                                           ' accepted), fetch actuals, preview the current budget,
                                           ' then close.
                                           Click(f, "rbAddCategory")
                                           Click(f, "rbGetActuals")
                                           Click(f, "rbReportCurrent")
                                           Click(f, "rbClose")
                                       End Sub)
                ' btnAccept on the quick look takes its current entry; the assertions expect MRO.
                drv.On("frmQuickLook", Sub(f) Click(f, "btnAccept"))
                drv.On("frmPrintPreview", Sub(f)
                                              text = PreviewText(f)
                                              f.DialogResult = DialogResult.Cancel
                                          End Sub)
                Click(frm, "rbBudgets")
                Assert.AreEqual("", drv.ToString())
            End Using
            ' Reopened: both budgets, the first shown.
            Using drv As New Driver()
                drv.On("frmPOBudgets", Sub(f)
                                           ' The count of budgets and the accounting type shown on
                                           ' opening, joined by a space.
                                           shown = Source(f, "bsBudgets").Count & " " & DirectCast(Part(f, "txtAccountingType"), Control).Text
                                           Click(f, "rbClose")
                                       End Sub)
                Click(frm, "rbBudgets")
                Assert.AreEqual("", drv.ToString())
            End Using
            ' Two budgets exist, and the screen opens on Freight, the first.
            Assert.AreEqual("2 Freight", shown)
            Dim bud = Query(Main, "SELECT * FROM Budgets WHERE BudCat <> 'Freight'")
            Assert.AreEqual(1, bud.Rows.Count)
            Assert.AreEqual("MRO", bud.Rows(0)("BudCat"))
            Assert.AreEqual(Today.Year, CInt(bud.Rows(0)("BudYear")))
            ' The current month's actual must equal the 2 × 30 = 60 from the order line on MRO.
            Assert.AreEqual(60D, CDec(bud.Rows(0)("act_" & UCase(MonthName(Today.Month, True)))))
            ' The budget preview shows that actual with two decimals.
            StringAssert.Contains("60.00", text)
        End Sub

        <Test>
        Public Sub PurchasingBudgetWithEmptyMonthsCloses()
            ' A budget saved without month values: its month boxes are empty.
            Exec(Main, "INSERT INTO Budgets (BudType, BudYear, BudCat) VALUES (?, ?, ?)", 3030, Today.Year, "Freight")
            ' Opened before the driver, as in the test above; only the budget window's open and
            ' close are driven.
            Dim frm = OpenMain()
            Using drv As New Driver()
                drv.On("frmPOBudgets", Sub(f) Click(f, "rbClose"))
                Click(frm, "rbBudgets")
                ' Passing means no error box or other window appeared while the empty months were
                ' loaded and the screen closed.
                Assert.AreEqual("", drv.ToString())
            End Using
        End Sub

        <Test>
        Public Sub PurchasingBatchReceivesTheOutstandingQuantityOfTheSelectedLines()
            ' A stocked part with 3 in stock and OnOrder True.
            Dim partId = Exec(Main, "INSERT INTO Inventory (PartNo, Description, InStockQty, OnOrder, UnitPrice) VALUES (?, ?, ?, True, ?)", "V-2", "Valve", 3, 7)
            Dim id = AddPO("PO-BR", 1)
            ' Valve: 5 ordered, 2 already received, so 3 are still outstanding.
            Exec(Buy, "INSERT INTO POItems (PO_ID, Description, Qty, QtyReceived, UnitPrice, PartID, ItemNo) VALUES (?, ?, ?, ?, ?, ?, 1)", id, "Valve", 5, 2, 7, partId)
            ' A non-stock line as the new-document wizard writes it: no PartID.
            Exec(Buy, "INSERT INTO POItems (PO_ID, Description, Qty, QtyReceived, UnitPrice, ItemNo) VALUES (?, ?, ?, ?, ?, 2)", id, "Rags", 4, 0, 1)
            Using drv As New Driver()
                ' The batch screen reads the document of the program's main window (its default instance).
                Dim forms = GetType(ElleRia.frmMainPurchase).Assembly.GetType("ElleRia.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
                ' The default instance is used instead of New, because the batch screen reads the
                ' document from it; it is shown and pumped as OpenMain does.
                Dim frm = DirectCast(Part(forms, "frmMainPurchase"), ElleRia.frmMainPurchase)
                frm.Show()
                Application.DoEvents()
                drv.On("frmBatchReceive", Sub(f)
                                              Click(f, "rbSelectAll")
                                              Click(f, "rbReceiveSelected")
                                              Click(f, "rbClose")
                                          End Sub)
                ' The batch screen, its select-all, receive and close all run inside this click.
                Click(frm, "rbBtachReceive")
                Assert.AreEqual("", drv.ToString())
            End Using
            Dim inv = Query(Main, "SELECT InStockQty, OnOrder FROM Inventory").Rows(0)
            ' 3 in stock + 3 outstanding received = 6; the two already received are not counted
            ' again.
            Assert.AreEqual(6, CInt(inv("InStockQty")))
            Assert.IsFalse(CBool(inv("OnOrder")))
            ' The movement row records only the 3 received now.
            Assert.AreEqual(3, CInt(Query(Main, "SELECT Qty FROM Parts_Move WHERE PartCnt = " & partId).Rows(0)(0)))
            Dim lines = Query(Buy, "SELECT Completed, QtyReceived FROM POItems ORDER BY ItemNo")
            Assert.IsTrue(CBool(lines.Rows(0)("Completed")) AndAlso CBool(lines.Rows(1)("Completed")))
            ' Received rises from 2 to the full 5 ordered.
            Assert.AreEqual(5, CInt(lines.Rows(0)("QtyReceived")))
        End Sub

        <Test>
        Public Sub PurchasingClipboardCutsAndPastesTheSelectedText()
            AddPO("PO-CLIP", 1)
            Dim frm = OpenMain()
            ' A DevExpress TextEdit; its MaskBox is the inner text box that holds focus and
            ' selection, which the clipboard commands act on.
            Dim box = DirectCast(Part(frm, "txtBarcodeFind"), DevExpress.XtraEditors.TextEdit)
            box.Text = "ABC-1"
            ' The form is activated and messages pumped so the Focus call below takes effect on
            ' the inner box.
            frm.Activate()
            Application.DoEvents()
            box.MaskBox.Focus()
            box.MaskBox.SelectAll()
            ' Clipboard access needs an STA thread, which the fixture's Apartment attribute gives
            ' each test.
            Click(frm, "rbClipCut")
            Assert.AreEqual("", box.Text)
            ' Paste puts the cut text back, so it has to have gone to the clipboard, not just been
            ' deleted.
            Click(frm, "rbClipPaste")
            Assert.AreEqual("ABC-1", box.Text)
        End Sub

        <Test>
        Public Sub PurchasingOpensThePartsSuppliersAndEmployeesLists()
            ' One row each for parts, suppliers and employees; every list must show exactly one.
            Exec(Main, "INSERT INTO Inventory (PartNo, Description, InStockQty) VALUES (?, ?, ?)", "B-7", "Bearing", 2)
            Exec(Main, "INSERT INTO Contacts (Company, Reference) VALUES (?, ?)", "Acme Vendor", "ACME")
            Exec(Main, "INSERT INTO Employees (Name) VALUES (?)", "Jo Buyer")
            Dim seen As New List(Of String)
            Using drv As New Driver()
                Dim frm = OpenMain()
                ' Each entry is "ribbon item:form type:binding source", split on the colon.
                For Each item In {"rbInvntoryDB:frmPartsLook:bsInventory", "rbSuppliersDB:frmVendors:bsContacts", "rbEmployeeDB:frmEmployLook:bsEmployees"}
                    Dim p = item.Split(":"c)
                    ' The step for each item is queued before its click and captures that
                    ' iteration's p.
                    drv.On(p(1), Sub(f)
                                     seen.Add(p(1) & " " & Source(f, p(2)).Count)
                                     f.DialogResult = DialogResult.Cancel
                                 End Sub)
                    Click(frm, p(0))
                Next
                Assert.AreEqual("", drv.ToString())
            End Using
            ' The lists are checked in the order they were opened.
            Assert.AreEqual({"frmPartsLook 1", "frmVendors 1", "frmEmployLook 1"}, seen.ToArray())
        End Sub

        <Test>
        Public Sub PurchasingKeepsAttachmentsAndSpecialFieldsOnTheDocument()
            Dim id = AddPO("PO-ATT", 1)
            Using drv As New Driver()
                Dim frm = OpenMain()
                ' Navigator of the document's special fields on the main screen; its Append opens
                ' the groups dialog.
                Dim special = DirectCast(Part(frm, "dataSpecial"), DevExpress.XtraEditors.DataNavigator)
                ' A group made in the dialog, its titles saved, then taken for the document.
                drv.On("frmSpecialGroups", Sub(f)
                                               ' A new group in the dialog; the name prompt that
                                               ' follows is answered "Site" by the Form step queued
                                               ' below.
                                               Click(f, "btnAddNew")
                                               ' The details page is selected before the field
                                               ' boxes on it are filled.
                                               DirectCast(Part(f, "XtraTabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = Part(f, "tabDetails")
                                               TypeInto(DirectCast(Part(f, "txtField1"), Control), "Dock")
                                               TypeInto(DirectCast(Part(f, "txtField2"), Control), "Gate")
                                               ' Saving stores the group's titles; Accept then
                                               ' takes the group for the document.
                                               Click(f, "btnSaveChanges")
                                               Click(f, "btnAccept")
                                           End Sub)
                drv.On("Form", Sub(f) Answer(f, "Site"))
                ' Append opens frmSpecialGroups, and the group name prompt is answered while that
                ' dialog's action waits.
                special.PerformClick(special.Buttons.Append)
                ' EndEdit commits the appended row, so the document's field row is written.
                special.PerformClick(special.Buttons.EndEdit)
                ' The group itself is kept as a row with ModuleNo 7000 and its titles, Title2
                ' "Gate".
                Dim group = Query(Buy, "SELECT Title1, Title2 FROM Special WHERE ModuleNo = 7000 AND GroupName = 'Site'")
                Assert.AreEqual(1, group.Rows.Count, drv.ToString())
                Assert.AreEqual("Gate", group.Rows(0)("Title2"), drv.ToString())
                ' The document's field row, ModuleNo 5000 under its UniqueID, takes the first
                ' title "Dock".
                Dim fields = Query(Buy, "SELECT * FROM Special WHERE ModuleNo = 5000 AND ParentID = " & id)
                Assert.AreEqual(1, fields.Rows.Count, drv.ToString())
                Assert.AreEqual("Dock", fields.Rows(0)("Title1"))
                Dim nav = DirectCast(Part(frm, "dataAttachments"), DevExpress.XtraEditors.DataNavigator)
                drv.On("frmAttachments", Sub(f)
                                             DirectCast(Part(f, "txtAttachPath"), Control).Text = "quote.pdf"
                                             DirectCast(Part(f, "txtAttachDescription"), Control).Text = "Vendor quote"
                                             Click(f, "btnOK")
                                         End Sub)
                ' Append on the attachments navigator opens frmAttachments; OK writes the row with
                ' the path as Link and the document as ParentID.
                nav.PerformClick(nav.Buttons.Append)
                Dim att = Query(Buy, "SELECT * FROM Attachments")
                Assert.AreEqual(1, att.Rows.Count, drv.ToString())
                Assert.AreEqual(id, CInt(att.Rows(0)("ParentID")))
                Assert.AreEqual("quote.pdf", att.Rows(0)("Link"))
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                ' Remove asks for confirmation, answered Yes by the step queued above, and the
                ' attachment row is deleted.
                nav.PerformClick(nav.Buttons.Remove)
                Assert.AreEqual(0, Query(Buy, "SELECT * FROM Attachments").Rows.Count, drv.ToString())
            End Using
        End Sub

    End Class
End Namespace
