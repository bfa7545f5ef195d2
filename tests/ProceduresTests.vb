Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports NUnit.Framework
Imports Procedures

Namespace Tests

    ''' <summary>
    ''' The Procedures program (021): its main screen as Procedures.exe opens it, on a fresh MCMain
    ''' database in a temp working folder, worked by a timer as a user would.
    ''' </summary>
    <TestFixture, Apartment(Threading.ApartmentState.STA)>
    Public Class ProceduresScreen

        ''' <summary>
        ''' Set per test and restored in LeaveWorkFolder: the current directory as it was before the
        ''' test, and the temp folder made for this test.
        ''' </summary>
        Private WorkDir As String
        Private OldDir As String
        ''' <summary>
        ''' The shared connMain as it stood before MakeDatabase replaced it, put back in
        ''' LeaveWorkFolder so later fixtures see their own value.
        ''' </summary>
        Private OldConn As String
        Private Conn As String

        <SetUp>
        Public Sub MakeDatabase()
            ' Each test gets a new folder, named by a fresh GUID, so tests never share a database
            ' or leftover files.
            OldDir = Environment.CurrentDirectory
            WorkDir = Path.Combine(Path.GetTempPath(), "procs-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(WorkDir)
            Environment.CurrentDirectory = WorkDir
            Conn = JetTestDb.ProgramDbs(WorkDir)("MCMain")
            ' As a fresh Procedures.exe: settings read (here handed in), no module number, no documents library connection.
            OldConn = zalsaRex.modLookups.connMain
            ' The screen reads its connection from this shared field, so it is pointed at the
            ' fresh database before any form is made.
            zalsaRex.modLookups.connMain = Conn
            drabeRex.modTreeView.ModuleNo = 0
            ' DocsConnect is private and shared, so reflection is the only way to empty it from
            ' outside the module.
            GetType(drabeRex.modDocsData).GetField("DocsConnect", BindingFlags.Static Or BindingFlags.NonPublic).SetValue(Nothing, "")
        End Sub

        <TearDown>
        Public Sub LeaveWorkFolder()
            ' The old directory is restored before the delete, since a folder still in use as the
            ' current directory may not be removable.
            zalsaRex.modLookups.connMain = OldConn
            Environment.CurrentDirectory = OldDir
            ' A failed delete, such as a file the database engine still holds, leaves the temp
            ' folder behind rather than failing the test.
            Try
                Directory.Delete(WorkDir, True)
            Catch
            End Try
        End Sub

        Private Function Query(ByVal sql As String) As DataTable
            Return JetTestDb.Query(Conn, sql)
        End Function

        Private Function Exec(ByVal sql As String, ParamArray values() As Object) As Integer
            Using cn As New OleDbConnection(Conn)
                cn.Open()
                Dim cmd As New OleDbCommand(sql, cn)
                For Each v In values
                    cmd.Parameters.AddWithValue("@p", v)
                Next
                cmd.ExecuteNonQuery()
                Return CInt(New OleDbCommand("SELECT @@IDENTITY", cn).ExecuteScalar())
            End Using
        End Function

        Private Function AddFolder(ByVal name As String, Optional ByVal moduleID As Integer = 0) As Integer
            ' ParentID -1 with IsParent True is a top-level folder, the same pair the first test
            ' expects after a move to root. ModuleID 0 matches the ModuleNo set in MakeDatabase;
            ' the last test passes 7.
            Return Exec("INSERT INTO DocFolders (ParentID, IsParent, Description, ModuleID, DocType) VALUES (-1, True, ?, ?, 0)", name, moduleID)
        End Function

        Private Function AddNote(ByVal folder As Integer, ByVal name As String, ByVal text As String) As Integer
            Dim rtf As String
            ' DocLink holds the body as RTF, so a RichTextBox turns the plain text into RTF; the
            ' box is disposed once its Rtf is read.
            Using box As New RichTextBox With {.Text = text}
                rtf = box.Rtf
            End Using
            Return Exec("INSERT INTO Procedures (FolderID, Description, DocLink, DocType) VALUES (?, ?, ?, 0)", folder, name, rtf)
        End Function

        Private Shared Sub Click(ByVal frm As Form, ByVal name As String)
            Dim p As Object = Part(frm, name)
            ' Only Buttons and DevExpress bar items are handled; any other type throws
            ' InvalidCastException, which a Driver step records as a trouble.
            If TypeOf p Is Button Then DirectCast(p, Button).PerformClick() Else DirectCast(p, DevExpress.XtraBars.BarItem).PerformClick()
        End Sub

        ''' <summary>Selects the folder of that name anywhere in the screen's tree.</summary>
        Private Shared Sub PickFolder(ByVal frm As Form, ByVal text As String)
            Dim tree As TreeView = Part(frm, "TreeView1")
            ' First throws when no node has that text; with duplicate names the first one in
            ' Nodes' order wins.
            tree.SelectedNode = Nodes(tree.Nodes).First(Function(n) n.Text = text)
        End Sub

        Private Shared Function Nodes(ByVal list As TreeNodeCollection) As IEnumerable(Of TreeNode)
            ' Flattens the tree depth first, each parent before its children: Pumps with child
            ' Seals, then Valves, gives Pumps, Seals, Valves.
            Return list.Cast(Of TreeNode)().SelectMany(Function(n) {n}.Concat(Nodes(n.Nodes)))
        End Function

        Private Shared Function Tiles(ByVal frm As Form) As List(Of DevExpress.XtraEditors.TileItem)
            ' Tiles come in the group's order, which the documents test expects to follow
            ' insertion order.
            Return DirectCast(Part(frm, "TileGroup2"), DevExpress.XtraEditors.TileGroup).Items.Cast(Of DevExpress.XtraEditors.TileItem)().ToList()
        End Function

        ''' <summary>The type name of the window InputBox shows under Mono.</summary>
        Private Const InputBox As String = "Form"

        ''' <summary>What a box says: Mono's message box draws its text, kept in msgbox_text.</summary>
        Private Shared Function Says(ByVal f As Form) As String
            ' Returns the window caption, a space, then the box's text: the private field when
            ' Mono's box has it, otherwise every control's text joined by spaces.
            Dim fi As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            If fi IsNot Nothing Then Return f.Text & " " & CStr(fi.GetValue(f))
            Return f.Text & " " & String.Join(" ", AllControls(f).Select(Function(c) c.Text))
        End Function

        Private Shared Function Yes() As Action(Of Form)
            ' Setting DialogResult on a modal window closes it with that answer, here confirming
            ' the question.
            Return Sub(f) f.DialogResult = DialogResult.Yes
        End Function

        ''' <summary>
        ''' Runs the steps in turn: each waits for a visible window of its type name and acts on it
        ''' (posted, so a dialog it opens runs its own loop). A modal window no step names is noted
        ''' and closed; after the last step, a failed step or nine seconds, the first window closes.
        ''' </summary>
        Friend Class Driver
            Implements IDisposable
            ''' <summary>
            ''' 150 ms ticks: the limit of 60 ticks in Tick_Tick gives 60 × 150 ms = 9 s of waiting
            ''' for one step's window.
            ''' </summary>
            Private WithEvents Tick As New Timer With {.Interval = 150}
            ''' <summary>
            ''' Keyed by form type name; the same name may appear many times, and each entry is used
            ''' once, in order.
            ''' </summary>
            Private ReadOnly Steps As New List(Of KeyValuePair(Of String, Action(Of Form)))
            Private NextStep As Integer
            ''' <summary>
            ''' True from posting an action until that action starts, so no second step is posted
            ''' while one is still queued.
            ''' </summary>
            Private Busy As Boolean
            ''' <summary>
            ''' The window the first step matched; closing it ends ShowDialog in Run. It is never
            ''' closed as an unexpected modal window.
            ''' </summary>
            Private First As Form
            Private Waited As Integer
            Public ReadOnly Troubles As New List(Of String)

            ''' <summary>
            ''' Adding a step also starts the timer, so a Driver with no steps never ticks.
            ''' </summary>
            Public Sub [On](ByVal key As String, ByVal act As Action(Of Form))
                Steps.Add(New KeyValuePair(Of String, Action(Of Form))(key, act))
                Tick.Start()
            End Sub

            Private Sub Tick_Tick(sender As Object, e As EventArgs) Handles Tick.Tick
                If Busy Then Return
                Waited += 1
                ' A step whose window has not shown within 60 ticks is recorded, and all remaining
                ' steps are skipped so the screen gets closed.
                If NextStep < Steps.Count AndAlso Waited > 60 Then
                    Troubles.Add("never showed: " & Steps(NextStep).Key)
                    NextStep = Steps.Count
                End If
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Not f.Visible Then Continue For
                    Dim name As String = f.GetType().Name
                    ' Only the next step's type name is matched, and one step at most is posted
                    ' per tick, because of the Return below.
                    If NextStep < Steps.Count AndAlso name = Steps(NextStep).Key Then
                        If First Is Nothing Then First = f
                        Dim act As Action(Of Form) = Steps(NextStep).Value
                        NextStep += 1
                        Waited = 0
                        Busy = True
                        ' The action is posted, not run in the tick, so a dialog it opens runs its
                        ' own message loop, where the timer keeps ticking and drives that dialog.
                        ' Busy is cleared before the action runs for that reason.
                        f.BeginInvoke(New MethodInvoker(Sub()
                                                            Busy = False
                                                            Try
                                                                act(f)
                                                            Catch ex As Exception
                                                                Troubles.Add(ex.ToString())
                                                                ' An exception skips the remaining steps so the
                                                                ' first window still closes and Run reports the
                                                                ' trouble.
                                                                NextStep = Steps.Count
                                                            End Try
                                                        End Sub))
                        Return
                    ElseIf f.Modal AndAlso f IsNot First AndAlso Not Steps.Any(Function(s) name = s.Key) Then
                        Troubles.Add(name & ": " & Says(f))
                        f.DialogResult = DialogResult.Cancel
                    End If
                Next
                ' Once no steps remain, cancelling the first window ends its ShowDialog; this
                ' repeats each tick while it is still visible.
                If NextStep >= Steps.Count AndAlso First IsNot Nothing AndAlso First.Visible Then First.DialogResult = DialogResult.Cancel
            End Sub

            Public Overrides Function ToString() As String
                Return String.Join(vbLf, Troubles)
            End Function

            Public Sub Dispose() Implements IDisposable.Dispose
                Tick.Stop()
                Tick.Dispose()
            End Sub
        End Class

        ''' <summary>Opens the main screen modally while the driver works it.</summary>
        Private Shared Sub Run(ByVal drv As Driver)
            Using f As New frmMainProcedures
                ' Blocks until the driver closes the screen; the timer is stopped only afterwards.
                ' Any recorded trouble fails the test with the whole list.
                f.ShowDialog()
            End Using
            drv.Dispose()
            Assert.AreEqual("", drv.ToString())
        End Sub

        ''' <summary>
        ''' The type name of the main screen, used as the key of its steps.
        ''' </summary>
        Private Const Main As String = "frmMainProcedures"

        <Test>
        Public Sub ProceduresFolderTreeAddRenameMoveDelete()
            Dim drv As New Driver()
            ' With no folder chosen, the folder actions do nothing.
            drv.On(Main, Sub(f)
                ' These clicks need a folder chosen; only rbAddTopFolder, last, opens an InputBox,
                ' answered by the next step.
                Click(f, "rbAddSubFolder")
                Click(f, "rbRenameFolder")
                Click(f, "rbDeleteFolder")
                Click(f, "rbAddTopFolder")
            End Sub)
            drv.On(InputBox, Sub(f) Answer(f, "Pumps"))
            drv.On(Main, Sub(f) Click(f, "rbAddTopFolder"))
            drv.On(InputBox, Sub(f) Answer(f, "Valves"))
            drv.On(Main, Sub(f)
                PickFolder(f, "Pumps")
                Click(f, "rbAddSubFolder")
            End Sub)
            drv.On(InputBox, Sub(f) Answer(f, "Seals"))
            drv.On(Main, Sub(f)
                PickFolder(f, "Seals")
                Click(f, "rbRenameFolder")
            End Sub)
            drv.On(InputBox, Sub(f) Answer(f, "Gaskets"))
            drv.On(Main, Sub(f)
                PickFolder(f, "Gaskets")
                Click(f, "rbMoveToRoot")
            End Sub)
            drv.On(Main, Sub(f)
                PickFolder(f, "Valves")
                Click(f, "rbDeleteFolder")
            End Sub)
            ' Confirms deleting Valves. The expected rows follow from that: Valves gone, and Seals
            ' renamed to Gaskets and moved to root.
            drv.On("MessageBoxForm", Yes())
            Run(drv)
            Dim folders As DataTable = Query("SELECT Description, ParentID, IsParent, ModuleID FROM DocFolders ORDER BY Description")
            Assert.AreEqual("Gaskets|Pumps", String.Join("|", folders.Rows.Cast(Of DataRow).Select(Function(r) r("Description"))))
            ' The sub folder, renamed, now stands at the top.
            Assert.AreEqual(-1, CInt(folders.Rows(0)("ParentID")))
            Assert.IsTrue(CBool(folders.Rows(0)("IsParent")))
        End Sub

        <Test>
        Public Sub ProceduresShowsTheDocumentsOfTheChosenFolder()
            Dim pumps As Integer = AddFolder("Pumps")
            Dim valves As Integer = AddFolder("Valves")
            AddNote(pumps, "Prime the pump", "a")
            AddNote(valves, "Grease the valve", "b")
            AddNote(pumps, "Check the seals", "c")
            Dim seen As New List(Of String)
            Dim drv As New Driver()
            ' The tiles are read in the following step, a tick later, after the screen has handled
            ' the new selection.
            drv.On(Main, Sub(f) PickFolder(f, "Pumps"))
            drv.On(Main, Sub(f)
                seen.Add(String.Join("|", Tiles(f).Select(Function(t) t.Text)))
                PickFolder(f, "Valves")
            End Sub)
            drv.On(Main, Sub(f) seen.Add(String.Join("|", Tiles(f).Select(Function(t) t.Text))))
            Run(drv)
            Assert.AreEqual("Prime the pump|Check the seals", seen(0))
            Assert.AreEqual("Grease the valve", seen(1))
        End Sub

        <Test>
        Public Sub ProceduresNewRichTextDocument()
            Dim pumps As Integer = AddFolder("Pumps")
            Dim names As String = ""
            Dim drv As New Driver()
            drv.On(Main, Sub(f)
                PickFolder(f, "Pumps")
                Click(f, "rbAddNewDocument")
            End Sub)
            drv.On("frmNewDoc", Sub(f)
                DirectCast(Part(f, "txtDocName"), Control).Text = "Lockout steps"
                ' Index 0 of the radio group gives DocType 0, the rich text kind the test then
                ' reads back.
                DirectCast(Part(f, "RadioGroup1"), DevExpress.XtraEditors.RadioGroup).SelectedIndex = 0
                Click(f, "btnSelect")
            End Sub)
            drv.On("frmRichEditor", Sub(f)
                DirectCast(Part(f, "RichEdit"), RichTextBox).Text = "Isolate the supply"
                Click(f, "rbSaveClose")
            End Sub)
            drv.On(Main, Sub(f) names = String.Join("|", Tiles(f).Select(Function(t) t.Text)))
            Run(drv)
            Dim doc As DataTable = Query("SELECT Description, DocType, DocLink, FolderID FROM Procedures")
            Assert.AreEqual(1, doc.Rows.Count)
            Assert.AreEqual("Lockout steps", doc.Rows(0)("Description"))
            Assert.AreEqual(pumps, CInt(doc.Rows(0)("FolderID")))
            Assert.AreEqual(0, CInt(doc.Rows(0)("DocType")))
            StringAssert.Contains("Isolate the supply", CStr(doc.Rows(0)("DocLink")))
            Assert.AreEqual("Lockout steps", names)
        End Sub

        <Test>
        Public Sub ProceduresViewsDocumentOnDoubleClick()
            AddNote(AddFolder("Pumps"), "Prime the pump", "Open the bleed valve")
            Dim shown As String = ""
            Dim drv As New Driver()
            drv.On(Main, Sub(f) PickFolder(f, "Pumps"))
            drv.On(Main, Sub(f) Tiles(f)(0).PerformDoubleClick())
            drv.On("frmRTFViewer", Sub(f)
                shown = DirectCast(Part(f, "RichEdit"), RichTextBox).Text
                f.Close()
            End Sub)
            Run(drv)
            StringAssert.Contains("Open the bleed valve", shown)
        End Sub

        <Test>
        Public Sub ProceduresRenamesEditsMovesAndDeletesDocument()
            Dim pumps As Integer = AddFolder("Pumps")
            Dim valves As Integer = AddFolder("Valves")
            Dim id As Integer = AddNote(pumps, "Prime", "Open the bleed valve")
            Dim afterMove As DataRow = Nothing
            Dim drv As New Driver()
            drv.On(Main, Sub(f)
                PickFolder(f, "Pumps")
                Tiles(f)(0).PerformClick()
                Click(f, "rbRenameDocument")
            End Sub)
            drv.On(InputBox, Sub(f) Answer(f, "Prime the pump"))
            drv.On(Main, Sub(f)
                Tiles(f)(0).PerformClick()
                Click(f, "rbEditDoc")
            End Sub)
            drv.On("frmRichEditor", Sub(f)
                DirectCast(Part(f, "RichEdit"), RichTextBox).AppendText(" then start")
                Click(f, "rbSaveClose")
            End Sub)
            drv.On(Main, Sub(f)
                Tiles(f)(0).PerformClick()
                Click(f, "rbMoveFolder")
            End Sub)
            drv.On("frmDoctoFolder", Sub(f)
                PickFolder(f, "Valves")
                Click(f, "btnMovetoFolder")
            End Sub)
            ' The first confirmation is for the move; the one after the delete click is for the
            ' delete.
            drv.On("MessageBoxForm", Yes())
            drv.On(Main, Sub(f)
                ' The row is read here, after the move and before the delete empties the table.
                afterMove = Query("SELECT * FROM Procedures").Rows(0)
                PickFolder(f, "Valves")
                Tiles(f)(0).PerformClick()
                Click(f, "rbDeleteDocument")
            End Sub)
            drv.On("MessageBoxForm", Yes())
            Run(drv)
            Assert.AreEqual("Prime the pump", afterMove("Description"))
            StringAssert.Contains("then start", CStr(afterMove("DocLink")))
            Assert.AreEqual(valves, CInt(afterMove("FolderID")))
            Assert.AreEqual(0, Query("SELECT * FROM Procedures").Rows.Count)
        End Sub

        <Test>
        Public Sub ProceduresFindsAndOpensDocument()
            AddNote(AddFolder("Boilers"), "Boiler start-up", "Purge for five minutes")
            AddNote(AddFolder("Pumps"), "Prime the pump", "a")
            Dim found As String = ""
            Dim shown As String = ""
            Dim drv As New Driver()
            drv.On(Main, Sub(f) Click(f, "rbFindDoc"))
            drv.On("frmDocSearch", Sub(f)
                ' Lower case "boiler" is expected to find "Boiler start-up", so the search must
                ' ignore case; subitem 1 carries the folder name.
                DirectCast(Part(f, "txtSearch"), Control).Text = "boiler"
                Click(f, "btnSearch")
                Dim lv As ListView = Part(f, "lvDocs")
                found = String.Join("|", lv.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & "/" & i.SubItems(1).Text))
                lv.Items(0).Selected = True
                Click(f, "btnOpen")
            End Sub)
            drv.On("frmRTFViewer", Sub(f)
                shown = DirectCast(Part(f, "RichEdit"), RichTextBox).Text
                f.Close()
            End Sub)
            ' The search window comes back after the viewer step, and btnClose ends it so the main
            ' screen can be closed.
            drv.On("frmDocSearch", Sub(f) Click(f, "btnClose"))
            Run(drv)
            Assert.AreEqual("Boiler start-up/Boilers", found)
            StringAssert.Contains("Purge for five minutes", shown)
        End Sub

        <Test>
        Public Sub ProceduresHelpOpensTheHelpFile()
            Dim shown As String = ""
            Dim drv As New Driver()
            drv.On(Main, Sub(f) Click(f, "rbHelp"))
            drv.On("MessageBoxForm", Sub(f)
                shown = Says(f)
                f.DialogResult = DialogResult.OK
            End Sub)
            Run(drv)
            ' Only the message text is checked: it must name the help file.
            StringAssert.Contains("Procedures Database.pdf", shown)
        End Sub

        <Test>
        Public Sub ProceduresCloses()
            Dim f As New frmMainProcedures
            ' Shown without a driver: DoEvents pumps the messages for the load and then for the
            ' close, after which a closed non-modal form is disposed.
            f.Show()
            Application.DoEvents()
            Click(f, "rbClose")
            Application.DoEvents()
            Assert.IsTrue(f.IsDisposed)
        End Sub

        <Test>
        Public Sub ProceduresReadsTheRightsOfTheLaunchingUser()
            SelveZaTests.NewDataFolder()
            ' Procedures is module 10: its 20 rights start at character 200; this clerk may view, not edit.
            Dim levels As String = StrDup(199, "0") & "01100000000000000000"
            Dim id As Integer = SelveZaTests.AddUser("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Maintenance Coordinator ACC\MCMain.mdb", "CLERK", "X", levels, 2)
            Try
                ReadUserRights("05496|" & id)
                Assert.IsFalse(Rt_Admin)
                Assert.IsFalse(Rt_Edit)
            Finally
                ' The shared rights are set back to True so later tests are not left with this
                ' clerk's rights.
                Rt_Admin = True
                Rt_Edit = True
            End Try
        End Sub

        <Test>
        Public Sub ProceduresShowsOnlyTheFoldersOfItsModule()
            AddFolder("Pumps")
            AddFolder("Lathes", 7)
            Dim names As String = ""
            Dim drv As New Driver()
            drv.On(Main, Sub(f) names = String.Join("|", Nodes(DirectCast(Part(f, "TreeView1"), TreeView).Nodes).Select(Function(n) n.Text)))
            Using f As New frmMainProcedures
                ' LoadandConnect with module 7 is called before ShowDialog, so only folders of
                ' ModuleID 7 appear: Lathes shows, and Pumps, with ModuleID 0, does not.
                f.LoadandConnect(Conn, 7)
                f.ShowDialog()
            End Using
            drv.Dispose()
            Assert.AreEqual("", drv.ToString())
            Assert.AreEqual("Lathes", names)
        End Sub

    End Class

End Namespace
