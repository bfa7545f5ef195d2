Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports NUnit.Framework
Imports drabeRex

Namespace Tests

    ''' <summary>
    ''' The documents library (023 drabeRex) through clsDocs, as the module programs call it, on a
    ''' fresh MCMain database in a temp working folder. The dialogs are worked by a timer as a user
    ''' would: each step waits for its window, any other box is noted and closed.
    ''' </summary>
    <TestFixture, Apartment(Threading.ApartmentState.STA)>
    Public Class DocsLibrary

        ''' <summary>
        ''' WorkDir is a new folder under the temp path for each test; it is made the current
        ''' directory so any relative path the programs use lands inside it, and TearDown deletes
        ''' it.
        ''' </summary>
        Private WorkDir As String
        ''' <summary>
        ''' OldDir and OldConn keep what SetUp replaces, because the current directory and the
        ''' lookups library's connection string are shared by the whole process and the next fixture
        ''' expects them back.
        ''' </summary>
        Private OldDir As String
        Private Conn As String
        Private OldConn As String

        <SetUp>
        Public Sub MakeDatabase()
            OldDir = Environment.CurrentDirectory
            ' The "N" format gives the GUID as 32 hex digits without hyphens, so every test gets
            ' its own folder name and no two runs share a database file.
            WorkDir = Path.Combine(Path.GetTempPath(), "docs-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(WorkDir)
            Environment.CurrentDirectory = WorkDir
            ' The connection string ProgramDbs gives for "MCMain" in this folder is the one Query
            ' reads and the one passed to clsDocs, so the asserts see exactly what the dialogs
            ' wrote.
            Conn = JetTestDb.ProgramDbs(WorkDir)("MCMain")
            ' The module programs read their main database from the settings (GetMCSet).
            OldConn = zalsaRex.modLookups.connMain
            ' Set only after the old value is saved, so TearDown can restore it.
            zalsaRex.modLookups.connMain = Conn
        End Sub

        ''' <summary>
        ''' TearDown also runs after a failed test, so it is where windows left open by a broken
        ''' driver run get disposed.
        ''' </summary>
        <TearDown>
        Public Sub LeaveWorkFolder()
            ' Notes a module shows for some seconds (028's) are closed with the test.
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                ' The loop walks a copy made by ToList, because disposing a form removes it from
                ' OpenForms while the loop is still running.
                f.Dispose()
            Next
            ' Both shared values are put back before the folder is deleted, so nothing left
            ' pointing into the folder outlives it.
            zalsaRex.modLookups.connMain = OldConn
            Environment.CurrentDirectory = OldDir
            ' Delete throws if a file in the folder is still in use; the empty Catch lets the test
            ' end without failing on cleanup and leaves the folder in the temp path.
            Try
                Directory.Delete(WorkDir, True)
            Catch
            End Try
        End Sub

        Private Function Query(ByVal sql As String) As DataTable
            Return JetTestDb.Query(Conn, sql)
        End Function

        ''' <summary>
        ''' Ribbon items are DevExpress BarItems and dialog buttons are WinForms Buttons; the part
        ''' is tested for Button first and cast to BarItem otherwise, so any other kind throws
        ''' InvalidCastException, which inside a driver step becomes a noted trouble.
        ''' </summary>
        Private Shared Sub Click(ByVal frm As Form, ByVal name As String)
            Dim p As Object = Part(frm, name)
            If TypeOf p Is Button Then
                DirectCast(p, Button).PerformClick()
            Else
                DirectCast(p, DevExpress.XtraBars.BarItem).PerformClick()
            End If
        End Sub

        Private Shared Function Node(ByVal frm As Form, ByVal text As String) As TreeNode
            ' Only the root nodes of TreeView1 are searched, and First throws when no root has
            ' exactly this text, so a subfolder has to be reached through its parent's Nodes.
            Return DirectCast(Part(frm, "TreeView1"), TreeView).Nodes.Cast(Of TreeNode)().First(Function(n) n.Text = text)
        End Function

        ''' <summary>The type name of the window InputBox shows under Mono.</summary>
        Private Const InputBox As String = "Form"

        ''' <summary>Answers a text prompt (InputBox) with the given text.</summary>
        Private Shared Sub Answer(ByVal f As Form, ByVal text As String)
            ' The prompt has a single text box, so the first one found is the answer field;
            ' setting DialogResult on the modal window closes it with OK, which is what makes the
            ' caller take the typed text.
            Dim box As TextBox = AllControls(f).OfType(Of TextBox)().First()
            box.Text = text
            f.DialogResult = DialogResult.OK
        End Sub

        ''' <summary>
        ''' Runs the steps in turn: each waits until a visible window whose type name is its key
        ''' shows, then acts on it (posted, so a dialog the act opens runs its own loop). A modal
        ''' window that no step names, or a message box that the next step does not name, is noted and
        ''' closed; after the last step, a failed step or nine seconds of waiting, the first window is
        ''' closed.
        ''' </summary>
        Private Class Driver
            Implements IDisposable
            ''' <summary>
            ''' Ticks fire only while a message loop runs, i.e. inside the modal loop of the dialog
            ''' the test opened; 150 ms per tick with the 60-tick limit below gives the nine
            ''' seconds: 60 × 150 = 9000 ms.
            ''' </summary>
            Private WithEvents Tick As New Timer With {.Interval = 150}
            ''' <summary>
            ''' A list rather than a dictionary, because the same key recurs many times in one
            ''' script (frmDocuments is waited for again after each dialog it opens).
            ''' </summary>
            Private ReadOnly Steps As New List(Of KeyValuePair(Of String, Action(Of Form)))
            ''' <summary>
            ''' Index of the step now waited for; setting it to Steps.Count marks the run as over,
            ''' which makes the tick handler close the first window.
            ''' </summary>
            Private NextStep As Integer
            ''' <summary>
            ''' Set while a matched step's action is posted but not yet started, so a tick in
            ''' between cannot match the same still-visible window to the following step too.
            ''' </summary>
            Private Busy As Boolean
            ''' <summary>
            ''' The window the first step matched, i.e. the root dialog the test is blocked on;
            ''' closing it is what returns control to the test.
            ''' </summary>
            Private First As Form
            ''' <summary>
            ''' Ticks since the last step matched; reset to zero on each match.
            ''' </summary>
            Private Waited As Integer
            ''' <summary>
            ''' Empty when the run went exactly as scripted, which is why every test asserts that
            ''' ToString gives "".
            ''' </summary>
            Public ReadOnly Troubles As New List(Of String)

            ''' <summary>
            ''' All steps are added before the test calls the code that shows the first window,
            ''' because that call blocks the test thread until the window closes; calling Start
            ''' again on a running timer changes nothing.
            ''' </summary>
            Public Sub [On](ByVal key As String, ByVal act As Action(Of Form))
                Steps.Add(New KeyValuePair(Of String, Action(Of Form))(key, act))
                Tick.Start()
            End Sub

            Private Sub Tick_Tick(sender As Object, e As EventArgs) Handles Tick.Tick
                If Busy Then Return
                Waited += 1
                ' Waited counts ticks, so the limit is passed on the 61st tick, about 9.15 seconds
                ' after the last match or the first On.
                If NextStep < Steps.Count AndAlso Waited > 60 Then
                    ' Nine seconds without the next window: the job stopped short.
                    Troubles.Add("never showed: " & Steps(NextStep).Key)
                    ' Skipping to the end leaves the remaining steps unused and lets the check at
                    ' the bottom close the root window, so the blocked call returns and the test
                    ' can report.
                    NextStep = Steps.Count
                End If
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    ' Hidden windows are skipped, so a form that has closed but is still listed is
                    ' never acted on.
                    If Not f.Visible Then Continue For
                    Dim name As String = f.GetType().Name
                    ' "Form" is the bare type name a prompt has and is too general to trust, so
                    ' for that key only a modal window counts; every other key matches any visible
                    ' window of that type.
                    If NextStep < Steps.Count AndAlso name = Steps(NextStep).Key AndAlso (name <> InputBox OrElse f.Modal) Then
                        If First Is Nothing Then First = f
                        Dim act As Action(Of Form) = Steps(NextStep).Value
                        NextStep += 1
                        Waited = 0
                        Busy = True
                        ' BeginInvoke posts the action to the window's queue so this handler
                        ' returns first; if the action opens another dialog, that dialog runs its
                        ' own modal loop in which the timer keeps ticking and later steps can
                        ' answer it.
                        f.BeginInvoke(New MethodInvoker(Sub()
                                                            ' Cleared before the action runs, so ticks during a
                                                            ' dialog the action opens are not ignored.
                                                            Busy = False
                                                            Try
                                                                act(f)
                                                            Catch ex As Exception
                                                                ' A failed step ends the run: the first window closes.
                                                                Troubles.Add(ex.ToString())
                                                                NextStep = Steps.Count
                                                            End Try
                                                        End Sub))
                        ' One step per tick: the remaining windows are looked at again on the next
                        ' tick.
                        Return
                    ElseIf f.Modal AndAlso f IsNot First AndAlso (name = "MessageBoxForm" OrElse Not Steps.Any(Function(s) name = s.Key)) Then
                        ' The note lists the box's type, title and the texts of its controls, so a
                        ' failed assert shows what the unexpected box said.
                        Troubles.Add(name & ": " & f.Text & " " & String.Join(" ", AllControls(f).Select(Function(c) c.Text)))
                        f.DialogResult = DialogResult.Cancel
                    End If
                Next
                ' Repeats on every tick while the root window stays visible; after the last step
                ' this is what closes a dialog that no step closes itself.
                If NextStep >= Steps.Count AndAlso First IsNot Nothing AndAlso First.Visible Then First.DialogResult = DialogResult.Cancel
            End Sub

            Public Overrides Function ToString() As String
                ' Joined with line feeds; with no troubles this is "", the value the tests expect.
                Return String.Join(vbLf, Troubles)
            End Function

            Public Sub Dispose() Implements IDisposable.Dispose
                ' Stopping the timer ends all further ticks, so no step of this driver can act on
                ' a window of a later test.
                Tick.Stop()
                Tick.Dispose()
            End Sub
        End Class

        ''' <summary>
        ''' Contacts opens the library and the driver plays the whole session: two top folders, a
        ''' rich text document in the first, a look at it in the viewer, a move to the second
        ''' folder, then a second document made straight in the second folder.
        ''' </summary>
        <Test>
        Public Sub DocsAddFolderAddOpenAndMoveDocument()
            ' Filled by the viewer step with the text the stored document shows when reopened.
            Dim shown As String = ""
            Dim drv As New Driver()
            ' This first frmDocuments match becomes the driver's root window, the one closed if
            ' the run stops short.
            drv.On("frmDocuments", Sub(f) Click(f, "rbAddTopFolder"))
            drv.On(InputBox, Sub(f) Answer(f, "Manuals"))
            drv.On("frmDocuments", Sub(f) Click(f, "rbAddTopFolder"))
            drv.On(InputBox, Sub(f) Answer(f, "Archive"))
            drv.On("frmDocuments", Sub(f)
                ' Selecting the folder first makes the new document go into it; Node finds it
                ' because it is a top folder.
                DirectCast(Part(f, "TreeView1"), TreeView).SelectedNode = Node(f, "Manuals")
                Click(f, "rbAddNewDocument")
            End Sub)
            drv.On("frmNewDoc", Sub(f)
                DirectCast(Part(f, "txtDocName"), Control).Text = "Pump notes"
                ' Index 0 is the choice the asserts below find stored with DocType 0 and RTF text
                ' in DocLink.
                DirectCast(Part(f, "RadioGroup1"), DevExpress.XtraEditors.RadioGroup).SelectedIndex = 0
                Click(f, "btnSelect")
            End Sub)
            drv.On("frmRichEditor", Sub(f)
                DirectCast(Part(f, "RichEdit"), RichTextBox).Text = "Check the seals"
                Click(f, "rbSaveClose")
            End Sub)
            drv.On("frmDocuments", Sub(f)
                ' Only one document exists at this point, so the first tile is the one just saved.
                Dim tile = DirectCast(Part(f, "TileGroup2"), DevExpress.XtraEditors.TileGroup).Items(0)
                tile.PerformDoubleClick()
            End Sub)
            drv.On("frmRTFViewer", Sub(f)
                shown = DirectCast(Part(f, "RichEdit"), RichTextBox).Text
                ' Closing the viewer returns to the library, where the next step waits.
                f.Close()
            End Sub)
            drv.On("frmDocuments", Sub(f)
                ' Clicking the tile makes that document the current one, and the move acts on the
                ' current document.
                DirectCast(Part(f, "TileGroup2"), DevExpress.XtraEditors.TileGroup).Items(0).PerformClick()
                Click(f, "rbMoveFolder")
            End Sub)
            drv.On("frmDoctoFolder", Sub(f)
                DirectCast(Part(f, "TreeView1"), TreeView).SelectedNode = Node(f, "Archive")
                Click(f, "btnMovetoFolder")
            End Sub)
            ' The move asks for confirmation; Yes lets it go on and the library shows again.
            drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
            ' A second document in the folder that holds the first.
            drv.On("frmDocuments", Sub(f)
                DirectCast(Part(f, "TreeView1"), TreeView).SelectedNode = Node(f, "Archive")
                Click(f, "rbAddNewDocument")
            End Sub)
            drv.On("frmNewDoc", Sub(f)
                DirectCast(Part(f, "txtDocName"), Control).Text = "Pump parts"
                DirectCast(Part(f, "RadioGroup1"), DevExpress.XtraEditors.RadioGroup).SelectedIndex = 0
                Click(f, "btnSelect")
            End Sub)
            drv.On("frmRichEditor", Sub(f) Click(f, "rbSaveClose"))
            ' The last step closes the library itself, so the root window is already gone when the
            ' driver checks it.
            drv.On("frmDocuments", Sub(f) Click(f, "rbClose"))
            ' Contacts (001): its Documents ribbon item opens the library for module 6000.
            Using main As New Contacts.frmMainContacts()
                ' Shown non-modally with DoEvents so its Load runs; the click then blocks inside
                ' the library's modal loop, where the timer plays the steps.
                main.Show()
                Application.DoEvents()
                Click(main, "rbDocuments")
                ' Checked after the click returns, so it proves the Contacts window was enabled
                ' again once the library closed.
                Assert.IsTrue(main.Enabled, "Contacts is usable again after Close Documents")
            End Using
            ' Disposed before reading Troubles, so no later tick can add to them.
            drv.Dispose()
            Assert.AreEqual("", drv.ToString())
            Dim folders As DataTable = Query("SELECT FolderID, Description, ParentID, IsParent FROM DocFolders WHERE ModuleID = 6000 ORDER BY FolderID")
            ' The join in FolderID order matches creation order only if FolderID grows with each
            ' new folder, as the expected "Manuals|Archive" needs.
            Assert.AreEqual("Manuals|Archive", String.Join("|", folders.Rows.Cast(Of DataRow).Select(Function(r) r("Description"))))
            ' ParentID -1 marks a top folder, so Archive was made with rbAddTopFolder.
            Assert.AreEqual(-1, CInt(folders.Rows(1)("ParentID")))
            Dim doc As DataTable = Query("SELECT Description, DocType, DocLink, FolderID FROM Documents ORDER BY DocCnt")
            Assert.AreEqual("Pump notes|Pump parts", String.Join("|", doc.Rows.Cast(Of DataRow).Select(Function(r) r("Description"))))
            ' Both documents sharing one FolderID shows that the moved one ended up where the
            ' second was created directly.
            Assert.AreEqual(doc.Rows(0)("FolderID"), doc.Rows(1)("FolderID"))
            Assert.AreEqual(0, CInt(doc.Rows(0)("DocType")))
            ' The stored link begins with the RTF header, so the editor's text is saved as RTF and
            ' not as plain text.
            StringAssert.StartsWith("{\rtf", CStr(doc.Rows(0)("DocLink")))
            StringAssert.Contains("Check the seals", shown)
            ' Moved from Manuals to Archive.
            Assert.AreEqual(CInt(folders.Rows(1)("FolderID")), CInt(doc.Rows(0)("FolderID")))
        End Sub

        <Test>
        Public Sub DocsMovesSubFolderToRoot()
            ' A top folder gets a subfolder, which is then moved to the root; no step closes the
            ' library, so the driver closes it after the last step.
            Dim drv As New Driver()
            drv.On("frmDocuments", Sub(f) Click(f, "rbAddTopFolder"))
            drv.On(InputBox, Sub(f) Answer(f, "Manuals"))
            drv.On("frmDocuments", Sub(f)
                DirectCast(Part(f, "TreeView1"), TreeView).SelectedNode = Node(f, "Manuals")
                Click(f, "rbAddSubFolder")
            End Sub)
            drv.On(InputBox, Sub(f) Answer(f, "Old pumps"))
            drv.On("frmDocuments", Sub(f)
                ' Part returns Object; the assignment to a TreeView variable converts it at run
                ' time.
                Dim tree As TreeView = Part(f, "TreeView1")
                ' The subfolder is not a root node, so Node cannot find it directly and it is
                ' taken as the first child of its parent.
                tree.SelectedNode = Node(f, "Manuals").Nodes(0)
                Click(f, "rbMoveToRoot")
            End Sub)
            Dim docs As New clsDocs
            ' ShowDocs is called directly, without a module program, and returns only after the
            ' driver closes the library window.
            docs.ShowDocs(Conn, clsDocs.mods.Assets, "", False, "", "")
            drv.Dispose()
            Assert.AreEqual("", drv.ToString())
            Dim moved As DataTable = Query("SELECT ParentID, IsParent FROM DocFolders WHERE Description = 'Old pumps'")
            ' After the move the subfolder carries the same marks as a folder made at the top:
            ' ParentID -1 and IsParent True.
            Assert.AreEqual(-1, CInt(moved.Rows(0)("ParentID")))
            Assert.IsTrue(CBool(moved.Rows(0)("IsParent")))
        End Sub

        <Test>
        Public Sub DocsSpecialGroupAddedToRecordAndEdited()
            ' Tools (028): a group made in the special lists, added to a tool by the navigator, its field renamed.
            Using cn As New OleDbConnection(Conn), cm As New OleDbCommand("INSERT INTO Tools (Description, IsAvailable) VALUES ('Saw', True)", cn)
                ' The tool is inserted before the window opens so the module loads it as its
                ' current record; the query below expects it as ParentID 1.
                cn.Open()
                cm.ExecuteNonQuery()
            End Using
            Dim shown As String = ""
            Dim drv As New Driver()
            ' The first step's window, frmMainTools, becomes the root; it is shown with ShowDialog
            ' below and closed by the driver after the last step.
            drv.On("frmMainTools", Sub(f) Click(f, "rbSpecialCurrent"))
            drv.On("frmSpecialGroups", Sub(f) Click(f, "btnAddNew"))
            drv.On(InputBox, Sub(f) Answer(f, "Motor data"))
            ' The group is now defined in the special lists; Cancel leaves the list without adding
            ' it to the tool.
            drv.On("frmSpecialGroups", Sub(f) Click(f, "btnCancel"))
            drv.On("frmMainTools", Sub(f)
                Dim nav As DevExpress.XtraEditors.DataNavigator = Part(f, "dataSpecial")
                ' Appending on the special navigator opens the group list again, this time to
                ' choose a group for the current tool.
                nav.PerformClick(nav.Buttons.Append)
            End Sub)
            ' Accept adds the selected group to the tool.
            drv.On("frmSpecialGroups", Sub(f) Click(f, "btnAccept"))
            drv.On("frmMainTools", Sub(f) Click(f, "rbSpecialLists"))
            drv.On("frmSpecialFields", Sub(f)
                DirectCast(Part(f, "txtUser1"), Control).Text = "Voltage"
                ' Leaving the box for the button validates it, which writes the binding.
                f.ValidateChildren()
                Click(f, "btnOK")
            End Sub)
            drv.On("frmMainTools", Sub(f)
                ' bsSpecial holds the tool's special rows; Count 1 and the renamed Title1 show the
                ' one row added and edited in place.
                Dim bs As BindingSource = Part(f, "bsSpecial")
                shown = bs.Count & " " & DirectCast(bs.Current, DataRowView)("Title1").ToString
            End Sub)
            Using main As New Tools_Database.frmMainTools()
                ' Blocks until the driver closes the window after the last step.
                main.ShowDialog()
            End Using
            drv.Dispose()
            Assert.AreEqual("", drv.ToString())
            Assert.AreEqual("1 Voltage", shown)
            ' The tool's own row is filed under the module number the module reads and deletes by.
            Dim added As DataTable = Query("SELECT GroupName, Title1 FROM Special WHERE ParentID = 1 AND ModuleNo = 6000")
            Assert.AreEqual(1, added.Rows.Count)
            Assert.AreEqual("Motor data", added.Rows(0)("GroupName"))
            Assert.AreEqual("Voltage", added.Rows(0)("Title1"))
        End Sub

        <Test>
        Public Sub DocsEditsRichTextNotes()
            ' The editor is opened directly; its return value tells saving from cancelling: 1
            ' after Save & Close, 2 after Cancel, as asserted below.
            Dim docs As New clsDocs
            Dim before As String = ""
            Dim drv As New Driver()
            drv.On("frmRichEditor", Sub(f)
                Dim box As RichTextBox = Part(f, "RichEdit")
                ' The text the editor loaded from the RTF it was given, checked below to prove the
                ' passed notes were shown.
                before = box.Text
                box.AppendText(" Replace the belt.")
                Click(f, "rbSaveClose")
            End Sub)
            Assert.AreEqual(1, docs.ShowRTFEditor("{\rtf1\ansi Oil monthly.\par}", True, "Asset Notes", ""))
            drv.Dispose()
            Assert.AreEqual("", drv.ToString())
            StringAssert.Contains("Oil monthly.", before)
            ' After saving, RichText holds the edited notes as RTF with the appended sentence.
            StringAssert.StartsWith("{\rtf", docs.RichText)
            StringAssert.Contains("Replace the belt.", docs.RichText)

            ' A new driver, since the first one's only step is used up and it is disposed.
            drv = New Driver()
            drv.On("frmRichEditor", Sub(f) Click(f, "rbCancel"))
            Assert.AreEqual(2, docs.ShowRTFEditor("{\rtf1\ansi Other.\par}", True, "Asset Notes", ""))
            drv.Dispose()
            ' After cancelling, RichText still holds the notes from the saved run and not the new
            ' RTF passed in.
            StringAssert.Contains("Replace the belt.", docs.RichText)
        End Sub

        <Test>
        Public Sub DocsEmployeeDocumentDeleteThatFailsIsShown()
            ' FolderID 7 is the number passed to ShowEmployDocs below, so the window lists this
            ' row.
            JetTestDb.Exec(Conn, "INSERT INTO Documents (GrpCnt, DocType, Description, DocLink, FolderID) VALUES (?, ?, ?, ?, ?)", 850, 2, "Contract", "/tmp/contract.pdf", 7)
            Dim shown As String = ""
            Dim drv As New Driver()
            drv.On("frmSingleEmployee", Sub(f)
                ' Another user renames the document while it is shown here.
                JetTestDb.Exec(Conn, "UPDATE Documents SET Description = 'Contract 2024'")
                Dim nav = DirectCast(Part(f, "dataDocs"), DevExpress.XtraEditors.DataNavigator)
                ' Remove asks for confirmation first; the next step answers that box.
                nav.PerformClick(nav.Buttons.Remove)
            End Sub)
            drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
            drv.On("frmSingleEmployee", Sub(f)
                Dim nav = DirectCast(Part(f, "dataDocs"), DevExpress.XtraEditors.DataNavigator)
                ' EndEdit sends the pending delete to the database, where the changed row makes
                ' the write fail and an error box show.
                nav.PerformClick(nav.Buttons.EndEdit)
            End Sub)
            drv.On("MessageBoxForm", Sub(f)
                ' The box's title is kept to check it is the update error.
                shown = f.Text
                f.DialogResult = DialogResult.OK
            End Sub)
            ' Call with New runs the method on an instance that is never stored.
            Call New clsDocs().ShowEmployDocs(7, "Documents for: Bob Baker", Conn)
            drv.Dispose()
            Assert.AreEqual("", drv.ToString())
            Assert.AreEqual("Update Record Error", shown)
            ' The failed delete leaves the row in the table.
            Assert.AreEqual(1, Query("SELECT * FROM Documents").Rows.Count)
        End Sub

        <Test>
        Public Sub DocsLinksAttachment()
            Dim docs As New clsDocs
            Dim drv As New Driver()
            drv.On("frmAttachments", Sub(f)
                DirectCast(Part(f, "txtAttachDescription"), Control).Text = "Pump manual"
                DirectCast(Part(f, "txtAttachPath"), Control).Text = "manuals/pump.pdf"
                Click(f, "btnOK")
            End Sub)
            ' ShowLinks returns a number that matches MsgBoxResult.Ok when the dialog is closed
            ' with OK.
            Assert.AreEqual(MsgBoxResult.Ok, CType(docs.ShowLinks("New", ""), MsgBoxResult))
            drv.Dispose()
            Assert.AreEqual("", drv.ToString())
            ' The values typed into the dialog are kept in LinkDescription and LinkPath after it
            ' closes.
            Assert.AreEqual("Pump manual", docs.LinkDescription)
            Assert.AreEqual("manuals/pump.pdf", docs.LinkPath)
        End Sub

    End Class

End Namespace
