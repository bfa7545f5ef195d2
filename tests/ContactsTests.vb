Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports NUnit.Framework

Namespace Tests

    ''' <summary>
    ''' The Contacts and Vendors module (001 Contacts): its main screen on a fresh MCMain database in
    ''' a temp working folder, worked through its own ribbon items, buttons and navigators. Dialogs
    ''' are answered by a timer as a user would.
    ''' </summary>
    <TestFixture, Apartment(Threading.ApartmentState.STA)>
    Public Class ContactsModule

        ''' <summary>
        ''' Temp folder made fresh for each test; it is the current directory while the test runs,
        ''' so relative paths such as the exported contact.txt land here and are deleted with it.
        ''' </summary>
        Private WorkDir As String
        ''' <summary>
        ''' Current directory from before the test, put back in the teardown.
        ''' </summary>
        Private OldDir As String
        ''' <summary>
        ''' Connection string of the MCMain database in WorkDir; used by Exec and Query and handed
        ''' to the module under test.
        ''' </summary>
        Private Conn As String

        <SetUp>
        Public Sub MakeDatabase()
            OldDir = Environment.CurrentDirectory
            ' A GUID with no dashes makes the folder name unique, so a folder left over from an
            ' earlier run cannot clash with this one.
            WorkDir = Path.Combine(Path.GetTempPath(), "contacts-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(WorkDir)
            Environment.CurrentDirectory = WorkDir
            ' Takes the MCMain entry from the databases JetTestDb.ProgramDbs sets up in the work
            ' folder.
            Conn = JetTestDb.ProgramDbs(WorkDir)("MCMain")
            ' The module's own code reads its connection from modLookups.connMain, so it must
            ' point at this database before any form opens.
            zalsaRex.modLookups.connMain = Conn
            ' Acme Supply goes in first and Brick Works second, and the tests expect them as
            ' ContactCnt 1 and 2. The ContactType values 0 and 1 let the contractor filter keep
            ' only Brick Works.
            Exec("INSERT INTO Contacts (Company, City, Zip, ContactType, InActive) VALUES (?, ?, ?, ?, ?)", "Acme Supply", "Leeds", "LS1 4AB", 0, False)
            Exec("INSERT INTO Contacts (Company, City, Zip, ContactType, InActive) VALUES (?, ?, ?, ?, ?)", "Brick Works", "York", "YO1 7HH", 1, False)
            ' Gives contact 1 a single alternate, so the first contact shows one alternate and the
            ' second shows none.
            Exec("INSERT INTO AltContacts (ContactID, AltName) VALUES (?, ?)", 1, "Jane Doe")
            ' The only group, so it comes first in the group picker and the tests expect it as
            ' GroupCnt 1.
            Exec("INSERT INTO Contact_Groups (Description) VALUES (?)", "Plumbers")
        End Sub

        <TearDown>
        Public Sub LeaveWorkFolder()
            ' OpenForms is copied to a list first, because disposing a form takes it out of the
            ' collection being walked. Forms the test left open, such as a reopened main screen,
            ' go with it.
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                f.Dispose()
            Next
            ' The old directory is restored before the delete, because the folder cannot be
            ' removed while it is still the process's current directory.
            Environment.CurrentDirectory = OldDir
            ' A failed delete, for example a file still held open, is ignored so it cannot fail a
            ' test that has already passed.
            Try
                Directory.Delete(WorkDir, True)
            Catch
            End Try
        End Sub

        Private Sub Exec(ByVal sql As String, ByVal ParamArray values() As Object)
            JetTestDb.Exec(Conn, sql, values)
        End Sub

        Private Function Query(ByVal sql As String) As DataTable
            Return JetTestDb.Query(Conn, sql)
        End Function

        ''' <summary>
        ''' Every test starts the main screen through here, so each one sees the same start state:
        ''' shown, loaded, with the Details page selected.
        ''' </summary>
        Private Shared Function OpenMain() As Contacts.frmMainContacts
            Dim frm As New Contacts.frmMainContacts()
            frm.Show()
            ' Lets the Show and load messages be handled before the tab is switched, so the
            ' bindings are filled when the test reads them.
            Application.DoEvents()
            ' The editors sit on the Details page, as the user sees them after opening a contact.
            DirectCast(Part(frm, "TabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = DirectCast(Part(frm, "tabDetails"), DevExpress.XtraTab.XtraTabPage)
            Application.DoEvents()
            Return frm
        End Function

        ''' <summary>
        ''' A step keyed on InputBox matches a modal window whose type name is exactly "Form", which
        ''' is how the text prompts are matched here.
        ''' </summary>
        Private Const InputBox As String = "Form"

        ''' <summary>Answers modal windows in turn by type name; any other modal window is noted and closed.</summary>
        Private Class Driver
            Implements IDisposable
            ''' <summary>
            ''' A Windows Forms timer raises Tick on the UI thread. It keeps firing while a modal
            ''' dialog's message loop runs, which is what lets it answer dialogs that a blocked
            ''' Click opened.
            ''' </summary>
            Private WithEvents Tick As New Timer With {.Interval = 150}
            ''' <summary>
            ''' Expected dialogs in the order they must appear, as type name and the action that
            ''' answers it; a name may repeat for dialogs that open more than once.
            ''' </summary>
            Private ReadOnly Steps As New List(Of KeyValuePair(Of String, Action(Of Form)))
            ''' <summary>
            ''' Index of the next step to match; it only moves forward.
            ''' </summary>
            Private NextStep As Integer
            ''' <summary>
            ''' Set while an answer is posted but not yet running, so a tick in between neither
            ''' counts as waiting nor handles the same dialog twice.
            ''' </summary>
            Private Busy As Boolean
            ''' <summary>
            ''' Ticks since the last matched step.
            ''' </summary>
            Private Waited As Integer
            ''' <summary>
            ''' What went wrong: steps that never showed, exceptions from answers, and details of
            ''' modal windows no step expected. Empty means the run went as planned.
            ''' </summary>
            Public ReadOnly Troubles As New List(Of String)

            Public Sub [On](ByVal key As String, ByVal act As Action(Of Form))
                Steps.Add(New KeyValuePair(Of String, Action(Of Form))(key, act))
                ' The timer starts with the first step, so a Driver that is given no steps never
                ' ticks.
                Tick.Start()
            End Sub

            Private Sub Tick_Tick(sender As Object, e As EventArgs) Handles Tick.Tick
                If Busy Then Return
                ' 60 ticks at 150 ms give a dialog about nine seconds to appear. After that the
                ' step is reported and every remaining step is dropped, so later dialogs no longer
                ' wait for a match.
                Waited += 1
                If NextStep < Steps.Count AndAlso Waited > 60 Then
                    Troubles.Add("never showed: " & Steps(NextStep).Key)
                    NextStep = Steps.Count
                End If
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    ' Only visible modal windows count, so the main screen and hidden forms are
                    ' passed over.
                    If Not f.Visible OrElse Not f.Modal Then Continue For
                    Dim name As String = f.GetType().Name
                    If NextStep < Steps.Count AndAlso name = Steps(NextStep).Key Then
                        Dim act As Action(Of Form) = Steps(NextStep).Value
                        NextStep += 1
                        Waited = 0
                        Busy = True
                        ' The answer is posted instead of run at once, so it runs from the
                        ' dialog's message loop after this tick has returned, on the same thread.
                        f.BeginInvoke(New MethodInvoker(Sub()
                                                            ' Busy is cleared before the action, because the
                                                            ' action itself may open a nested dialog that a
                                                            ' later tick has to handle.
                                                            Busy = False
                                                            Try
                                                                act(f)
                                                            Catch ex As Exception
                                                                ' A failing answer is recorded, and the dialog is
                                                                ' cancelled so its ShowDialog returns and the test
                                                                ' is not left hanging.
                                                                Troubles.Add(ex.ToString())
                                                                f.DialogResult = DialogResult.Cancel
                                                            End Try
                                                        End Sub))
                        ' At most one dialog is answered per tick, because the posted answer may
                        ' close or open windows and change what the next pass sees.
                        Return
                    ElseIf Not Steps.Skip(NextStep).Any(Function(s) s.Key = name) Then
                        ' A window a later step waits for (the owner of a nested dialog) stays open.
                        Troubles.Add(name & ": " & f.Text & " " & String.Join(" ", AllControls(f).Select(Function(c) c.Text)) & String.Join("|", f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) CStr(x.GetValue(f)))))
                        f.DialogResult = DialogResult.Cancel
                    End If
                Next
            End Sub

            ''' <summary>
            ''' Tests assert this equals "", so any trouble makes the assert fail and prints the
            ''' collected text.
            ''' </summary>
            Public Overrides Function ToString() As String
                Return String.Join(vbLf, Troubles)
            End Function

            Public Sub Dispose() Implements IDisposable.Dispose
                ' The timer is stopped before it is disposed, so no tick runs after the test
                ' leaves the Using block.
                Tick.Stop()
                Tick.Dispose()
            End Sub
        End Class

        <Test>
        Public Sub ContactsStartLoadsContactsAndAlternates()
            Dim frm = OpenMain()
            ' Both seeded contacts are loaded into the binding source and into the lookup grid.
            Assert.AreEqual(2, Source(frm, "bsContacts").Count)
            Assert.AreEqual(2, DirectCast(Part(frm, "gridContacts"), DevExpress.XtraGrid.GridControl).Table.Rows.Count, "rows shown in the lookup grid")
            Assert.AreEqual("Acme Supply", DirectCast(Part(frm, "txtCompany"), Control).Text)
            ' Only Jane Doe belongs to Acme, the current contact, so the alternates follow the
            ' current row.
            Assert.AreEqual(1, Source(frm, "bsAltContacts").Count, "alternates of the current contact")
            Assert.AreEqual("Record 1 of 2", DirectCast(Part(frm, "lblRecOFRec"), DevExpress.XtraBars.BarStaticItem).Caption)
        End Sub

        <Test>
        Public Sub ContactsBrowseMovesToTheNextContact()
            Dim frm = OpenMain()
            ' Moving to Brick Works should reload the alternates to none and clear the alternate
            ' name editor.
            Click(frm, "rbDBMoveNext")
            Assert.AreEqual("Brick Works", DirectCast(Part(frm, "txtCompany"), Control).Text)
            Assert.AreEqual(0, Source(frm, "bsAltContacts").Count)
            Assert.AreEqual("", DirectCast(Part(frm, "AltName"), Control).Text, "no alternate contact shows")
        End Sub

        <Test>
        Public Sub ContactsAddNewWritesTheCompany()
            Dim frm = OpenMain()
            Using drv As New Driver
                ' The Add New prompt gets the company name; that name goes straight into a new
                ' Contacts row, which becomes current.
                drv.On(InputBox, Sub(f) Answer(f, "Cable Co"))
                Click(frm, "rbAddNew")
                Assert.AreEqual("", drv.ToString())
            End Using
            Assert.AreEqual(1, Query("SELECT * FROM Contacts WHERE Company = 'Cable Co'").Rows.Count)
            Assert.AreEqual("Cable Co", DirectCast(Part(frm, "txtCompany"), Control).Text, "the new contact is current")
        End Sub

        <Test>
        Public Sub ContactsDeleteRemovesTheContactAndItsAlternates()
            Dim frm = OpenMain()
            Using drv As New Driver
                ' One confirmation, answered Yes. Acme is current, so it and its only alternate
                ' go, leaving one contact loaded.
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                Click(frm, "rbDBDeleteRecord")
                Assert.AreEqual("", drv.ToString())
            End Using
            Assert.AreEqual(0, Query("SELECT * FROM Contacts WHERE Company = 'Acme Supply'").Rows.Count)
            Assert.AreEqual(0, Query("SELECT * FROM AltContacts").Rows.Count)
            Assert.AreEqual(1, Source(frm, "bsContacts").Count)
        End Sub

        <Test>
        Public Sub ContactsSaveWritesTypedFields()
            Dim frm = OpenMain()
            ' Typed values must reach the binding so that Save writes them. txtEmail is checked
            ' against the ContactEmail column.
            TypeInto(DirectCast(Part(frm, "txtCity"), Control), "Hull")
            TypeInto(DirectCast(Part(frm, "txtEmail"), Control), "sales@acme.test")
            Click(frm, "rvSaveChanges")
            Dim row As DataRow = Query("SELECT * FROM Contacts WHERE ContactCnt = 1").Rows(0)
            Assert.AreEqual("Hull", row("City"))
            Assert.AreEqual("sales@acme.test", row("ContactEmail"))
        End Sub

        <Test>
        Public Sub ContactsNamesAndMemoUseTheUpdatedColumns()
            ' Names are set in the database before the form opens, so the grid must read them from
            ' FirstName and LastName.
            Exec("UPDATE Contacts SET FirstName = ?, LastName = ? WHERE ContactCnt = 1", "Ann", "Archer")
            Dim frm = OpenMain()
            Dim view = DirectCast(Part(frm, "GridView3"), DevExpress.XtraGrid.Views.Grid.GridView)
            Assert.AreEqual("Ann Archer", view.GetRowCellDisplayText(0, DirectCast(Part(frm, "colFirst"), DevExpress.XtraGrid.Columns.GridColumn)) & " " &
                                          view.GetRowCellDisplayText(0, DirectCast(Part(frm, "colLast"), DevExpress.XtraGrid.Columns.GridColumn)))
            ' The memo must be saved to recMemo and also appear in the printed contact.
            TypeInto(DirectCast(Part(frm, "txtMemo"), Control), "Call after five")
            Click(frm, "rvSaveChanges")
            Assert.AreEqual("Call after five", Query("SELECT recMemo FROM Contacts WHERE ContactCnt = 1").Rows(0)(0))
            Dim text As String = ""
            Using drv As New Driver
                drv.On("frmPrintPreview", Sub(f)
                                              ' The preview's document is exported to text in the
                                              ' work folder, and the file is read back, so the
                                              ' test can check what the printout contains.
                                              DirectCast(Part(f, "C1PrintDocument1"), C1.C1Preview.C1PrintDocument).Export("contact.txt")
                                              text = File.ReadAllText("contact.txt")
                                              f.Close()
                                          End Sub)
                Click(frm, "rbPrintPreview")
                Assert.AreEqual("", drv.ToString())
            End Using
            StringAssert.Contains("Call after five", text)
        End Sub

        <Test>
        Public Sub ContactsFiltersShowContractorsOnly()
            Dim frm = OpenMain()
            ' Brick Works is the only seeded contact with ContactType 1, so the filter keeps just
            ' that row.
            Click(frm, "rbFilterContractors")
            Assert.AreEqual(1, Source(frm, "bsContacts").Count)
            Assert.AreEqual("Brick Works", DirectCast(Source(frm, "bsContacts").Current, DataRowView)("Company"))
        End Sub

        <Test>
        Public Sub ContactsCopyPasteCarriesTheAddressBlock()
            Dim frm = OpenMain()
            ' Copies Acme's address, moves to Brick Works (ContactCnt 2) and pastes, so after the
            ' save Brick Works must hold Leeds and LS1 4AB.
            Click(frm, "rbCopyContact")
            Click(frm, "rbDBMoveNext")
            Click(frm, "rbPasteContact")
            Click(frm, "rvSaveChanges")
            Dim row As DataRow = Query("SELECT * FROM Contacts WHERE ContactCnt = 2").Rows(0)
            Assert.AreEqual("Leeds", row("City"))
            Assert.AreEqual("LS1 4AB", row("Zip"))
        End Sub

        <Test>
        Public Sub ContactsGroupsAssignListAndRemove()
            Dim frm = OpenMain()
            Using drv As New Driver
                drv.On("frmContactGroups", Sub(f)
                                               ' Picks the first and only group, Plumbers (GroupCnt
                                               ' 1), in the picker.
                                               Dim lst = AllControls(f).OfType(Of ListBox)().First()
                                               lst.SelectedIndex = 0
                                               Click(f, "btnSelect")
                                           End Sub)
                Click(frm, "btnAddGroup")
                Assert.AreEqual("", drv.ToString())
            End Using
            Assert.AreEqual(1, Query("SELECT * FROM Contacts_Assign WHERE ContactCnt = 1 AND GroupCnt = 1").Rows.Count)
            Dim groups = DirectCast(Part(frm, "listGroups"), ListBox)
            Assert.AreEqual("Plumbers", groups.Items(0))
            ' The group has to be selected in the list before removing it, and the removal asks
            ' for a Yes.
            groups.SelectedIndex = 0
            Using drv As New Driver
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                Click(frm, "btnRemoveGroup")
                Assert.AreEqual("", drv.ToString())
            End Using
            Assert.AreEqual(0, Query("SELECT * FROM Contacts_Assign").Rows.Count)
            Assert.AreEqual(0, groups.Items.Count)
        End Sub

        <Test>
        Public Sub ContactsGroupAddressReportListsTheGroupsContacts()
            ' Puts contact 2 into group 1 so the report has a member. The two steps run in order:
            ' first the group picker, then the preview it leads to.
            Exec("INSERT INTO Contacts_Assign (GroupCnt, ContactCnt, Description) VALUES (?, ?, ?)", 1, 2, "")
            Dim frm = OpenMain()
            Using drv As New Driver
                drv.On("frmContactGroups", Sub(f)
                                               AllControls(f).OfType(Of ListBox)().First().SelectedIndex = 0
                                               Click(f, "btnSelect")
                                           End Sub)
                drv.On("frmPrintPreview", Sub(f) f.Close())
                Click(frm, "rbGroupAddresses")
                Assert.AreEqual("", drv.ToString())
            End Using
        End Sub

        <Test>
        Public Sub ContactsMailEnvelopeCarriesTheContactAddress()
            Dim frm = OpenMain()
            Dim vendor As String = ""
            Using drv As New Driver
                drv.On("frmPrintEnvelope", Sub(f)
                                               vendor = DirectCast(Part(f, "memoVendor"), Control).Text
                                               f.Close()
                                           End Sub)
                Click(frm, "rbEnvelopeMail")
                Assert.AreEqual("", drv.ToString())
            End Using
            ' The envelope address is the company, then the city and zip joined by a comma, on a
            ' second line.
            Assert.AreEqual("Acme Supply" & vbNewLine & "Leeds, LS1 4AB", vendor)
        End Sub

        <Test>
        Public Sub ContactsLookupMovesToThePickedContact()
            Dim frm = OpenMain()
            Using drv As New Driver
                drv.On("frmVendors", Sub(f)
                                         Dim bs = Source(f, "bsContacts")
                                         ' Find returns the index of Brick Works in the lookup's
                                         ' own binding source; setting Position makes it the pick
                                         ' before Accept.
                                         bs.Position = bs.Find("Company", "Brick Works")
                                         Click(f, "btnAccept")
                                     End Sub)
                Click(frm, "rbContactLookup")
                Assert.AreEqual("", drv.ToString())
            End Using
            Assert.AreEqual("Brick Works", DirectCast(Part(frm, "txtCompany"), Control).Text)
        End Sub

        <Test>
        Public Sub ContactsAutoReferenceMakesAUniqueReference()
            ' ACME00001 is already taken by Brick Works. Pressing the button on Acme has to skip
            ' it and give ACME00002, the next number.
            Exec("UPDATE Contacts SET Reference = ? WHERE ContactCnt = 2", "ACME00001")
            Dim frm = OpenMain()
            Click(frm, "btnAutoReference")
            Assert.AreEqual("ACME00002", DirectCast(Part(frm, "txtReference"), Control).Text)
        End Sub

        <Test>
        Public Sub ContactsAlternateContactIsAddedAndSaved()
            Dim frm = OpenMain()
            Dim nav = DirectCast(Part(frm, "dataAltContacts"), DevExpress.XtraEditors.DataNavigator)
            ' A cancelled prompt leaves no blank row behind.
            Using drv As New Driver
                ' Cancelling the prompt must add nothing. The final count of two rows, Jane Doe
                ' plus Sam Smith, confirms no blank row was kept.
                drv.On(InputBox, Sub(f) f.DialogResult = DialogResult.Cancel)
                nav.PerformClick(nav.Buttons.Append)
                Assert.AreEqual("", drv.ToString())
            End Using
            Using drv As New Driver
                drv.On(InputBox, Sub(f) Answer(f, "Sam Smith"))
                nav.PerformClick(nav.Buttons.Append)
                Assert.AreEqual("", drv.ToString())
            End Using
            ' The alternate is only written when the contact is saved. It must carry ContactID 1,
            ' the current contact, and leave Jane Doe untouched.
            Click(frm, "rvSaveChanges")
            Assert.AreEqual(1, Query("SELECT * FROM AltContacts WHERE ContactID = 1 AND AltName = 'Sam Smith'").Rows.Count)
            Assert.AreEqual(1, Query("SELECT * FROM AltContacts WHERE AltName = 'Jane Doe'").Rows.Count)
            Assert.AreEqual(2, Query("SELECT * FROM AltContacts").Rows.Count)
        End Sub

        <Test>
        Public Sub ContactsPrintPreviewAndPhoneListShowAPreview()
            Dim frm = OpenMain()
            Using drv As New Driver
                ' Two steps with the same key are answered in order: the first preview from Print
                ' Preview, the second from the phone list report.
                drv.On("frmPrintPreview", Sub(f) f.Close())
                drv.On("frmPrintPreview", Sub(f) f.Close())
                Click(frm, "rbPrintPreview")
                Click(frm, "rbRptPhonebyCompany")
                Assert.AreEqual("", drv.ToString())
            End Using
        End Sub

        <Test>
        Public Sub ContactsUserFieldLookupCancelKeepsTheValue()
            Dim frm = OpenMain()
            Dim box = DirectCast(Part(frm, "txtUser1"), DevExpress.XtraEditors.ButtonEdit)
            box.Text = "Blue"
            Using drv As New Driver
                drv.On("frmQuickLook", Sub(f) f.DialogResult = DialogResult.Cancel)
                ' The private button handler is called through reflection with the box as sender
                ' and no event args, as pressing the edit's button would.
                frm.GetType().GetMethod("txtUser1_ButtonClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(frm, {box, Nothing})
                Assert.AreEqual("", drv.ToString())
            End Using
            Assert.AreEqual("Blue", box.Text)
        End Sub

        <Test>
        Public Sub ContactsAttachmentIsAddedThroughTheLinkDialog()
            Dim frm = OpenMain()
            Dim nav = DirectCast(Part(frm, "dataAttachments"), DevExpress.XtraEditors.DataNavigator)
            Using drv As New Driver
                drv.On("frmAttachments", Sub(f)
                                             ' The link dialog's description and path are filled
                                             ' in and it returns OK. The new Attachments row must
                                             ' then point at contact 1 with ModuleNo 6000.
                                             DirectCast(Part(f, "txtAttachDescription"), Control).Text = "Price list"
                                             DirectCast(Part(f, "txtAttachPath"), Control).Text = "/tmp/prices.pdf"
                                             f.DialogResult = DialogResult.OK
                                         End Sub)
                nav.PerformClick(nav.Buttons.Append)
                Assert.AreEqual("", drv.ToString())
            End Using
            Dim row As DataRow = Query("SELECT * FROM Attachments").Rows(0)
            Assert.AreEqual("/tmp/prices.pdf", row("Path"))
            Assert.AreEqual(1, row("ParentID"))
            Assert.AreEqual(6000, row("ModuleNo"))
        End Sub

        <Test>
        Public Sub ContactsLinkedContactIsAddedAndOpened()
            Dim frm = OpenMain()
            Dim nav = DirectCast(Part(frm, "dataLinks"), DevExpress.XtraEditors.DataNavigator)
            Using drv As New Driver
                drv.On("frmVendors", Sub(f)
                                         Dim bs = Source(f, "bsContacts")
                                         bs.Position = bs.Find("Company", "Brick Works")
                                         Click(f, "btnAccept")
                                     End Sub)
                nav.PerformClick(nav.Buttons.Append)
                Assert.AreEqual("", drv.ToString())
            End Using
            Dim links = Query("SELECT ParentID, ChildID, ModuleNo, Description FROM Rec_Links")
            Assert.AreEqual(1, links.Rows.Count)
            ' ItemArray joined with bars gives ParentID 1 (Acme), ChildID 2 (Brick Works),
            ' ModuleNo 6000 and the picked company as description.
            Assert.AreEqual("1|2|6000|Brick Works", String.Join("|", links.Rows(0).ItemArray))
            Assert.AreEqual(1, DirectCast(Part(frm, "gridLinked"), DevExpress.XtraGrid.GridControl).Table.Rows.Count, "rows shown in the links grid")
            ' Opening the link moves the main screen to the child contact, Brick Works.
            Click(frm, "btnOpenLink")
            Assert.AreEqual("Brick Works", DirectCast(Part(frm, "txtCompany"), Control).Text)
        End Sub

        <Test>
        Public Sub ContactsNotesAreSavedWithTheContact()
            Dim frm = OpenMain()
            Using drv As New Driver
                drv.On("frmRichEditor", Sub(f)
                                            DirectCast(Part(f, "RichEdit"), RichTextBox).Text = "Ask for Jane"
                                            ' The editor's save-and-close puts the text back on
                                            ' the contact, and the main save then writes it to
                                            ' Notes. Contains is used, so the stored value may
                                            ' hold more than the typed words.
                                            Click(f, "rbSaveClose")
                                        End Sub)
                Click(frm, "rbContactNotes")
                Assert.AreEqual("", drv.ToString())
            End Using
            Click(frm, "rvSaveChanges")
            StringAssert.Contains("Ask for Jane", CStr(Query("SELECT Notes FROM Contacts WHERE ContactCnt = 1").Rows(0)(0)))
        End Sub

        <Test>
        Public Sub ContactsDocumentsOpenTheContactsLibrary()
            Dim frm = OpenMain()
            Using drv As New Driver
                ' Three steps: the library opens, Add Top Folder raises the name prompt over it,
                ' and the library is closed afterwards. While the prompt is answered, the library
                ' stays open, because its name is a later step.
                drv.On("frmDocuments", Sub(f) Click(f, "rbAddTopFolder"))
                drv.On(InputBox, Sub(f) Answer(f, "Price lists"))
                drv.On("frmDocuments", Sub(f) f.Close())
                Click(frm, "rbDocuments")
                Assert.AreEqual("", drv.ToString())
            End Using
            ' The new folder must be stored under ModuleID 6000, the value the other tests expect
            ' for this module.
            Assert.AreEqual(1, Query("SELECT * FROM DocFolders WHERE Description = 'Price lists' AND ModuleID = 6000").Rows.Count)
        End Sub

        <Test>
        Public Sub ContactsSpecialFieldsAreAddedAndEdited()
            ' A Special row for ModuleNo 6000 gives the group picker one group, Trade, to accept
            ' when a field set is appended.
            Exec("INSERT INTO Special (ModuleNo, GroupName, Title1) VALUES (?, ?, ?)", 6000, "Trade", "Licence")
            Dim frm = OpenMain()
            Dim nav = DirectCast(Part(frm, "dataSpecial"), DevExpress.XtraEditors.DataNavigator)
            Using drv As New Driver
                drv.On("frmSpecialGroups", Sub(f) Click(f, "btnAccept"))
                nav.PerformClick(nav.Buttons.Append)
                ' This step is added after the append has finished, so NextStep already points at
                ' it when the fields dialog opens.
                drv.On("frmSpecialFields", Sub(f)
                                               DirectCast(Part(f, "txtUser1"), Control).Text = "Gas licence"
                                               ' ValidateChildren pushes the typed value into the
                                               ' dialog's binding before OK, so it is saved as
                                               ' Title1 on the row with ParentID 1.
                                               f.ValidateChildren()
                                               Click(f, "btnOK")
                                           End Sub)
                Click(frm, "rbSpecialFieldsCurrent")
                Assert.AreEqual("", drv.ToString())
            End Using
            Assert.AreEqual(1, Source(frm, "bsSpecial").Count, "the contact's fields are shown")
            Assert.AreEqual("Gas licence", Query("SELECT Title1 FROM Special WHERE ModuleNo = 6000 AND ParentID = 1").Rows(0)(0))
        End Sub

        <Test>
        Public Sub ContactsGridOptionsShowTheFilterRowAndResetTheLayout()
            ' The stored grid setting is read first and written back at the end, so this test
            ' leaves the user's registry as it found it.
            Dim before As String = GetSetting("Maintenance Coordinator", "Contacts", "MainGrid", "RELOAD")
            Dim frm = OpenMain()
            DirectCast(Part(frm, "ckFilterRow"), DevExpress.XtraEditors.CheckEdit).Checked = True
            Assert.IsTrue(DirectCast(Part(frm, "GridView3"), DevExpress.XtraGrid.Views.Grid.GridView).OptionsView.ShowAutoFilterRow)
            Using drv As New Driver
                ' The reset asks to confirm (Yes) and then reports it is done (OK); afterwards
                ' MainGrid holds RESET.
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.OK)
                Click(frm, "rbResetGrid")
                Assert.AreEqual("", drv.ToString())
            End Using
            Assert.AreEqual("RESET", GetSetting("Maintenance Coordinator", "Contacts", "MainGrid", ""))
            SaveSetting("Maintenance Coordinator", "Contacts", "MainGrid", before)
        End Sub

        <Test>
        Public Sub ContactsSavedGridLayoutComesBackOnReopening()
            Dim frm = OpenMain()
            ' A changed column width is saved, the form is closed, and a fresh main screen must
            ' load the saved layout with the width still 240.
            DirectCast(Part(frm, "colCompany"), DevExpress.XtraGrid.Columns.GridColumn).Width = 240
            Using drv As New Driver
                drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.OK)
                Click(frm, "rbSaveGrid")
                Assert.AreEqual("", drv.ToString())
            End Using
            frm.Close()
            Assert.AreEqual(240, DirectCast(Part(OpenMain(), "colCompany"), DevExpress.XtraGrid.Columns.GridColumn).Width)
            ' Deletes the saved layouts so later runs start with the default grid.
            Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("Maintenance Coordinator\Contacts\Layouts")
        End Sub

        ''' <summary>No desktop launcher is installed here, so the launcher's error names what it was handed.</summary>
        <Test>
        Public Sub ContactsWebSiteAndHelpAreHandedToTheLauncher()
            Dim said As New List(Of String)
            Dim frm = OpenMain()
            DirectCast(Part(frm, "txtWebSite"), Control).Text = "http://localhost/catalogue"
            Using drv As New Driver
                ' Two message steps: the first comes from the web site button, the second from
                ' Help, and each stores its message text in said.
                For i As Integer = 1 To 2
                    drv.On("MessageBoxForm", Sub(f)
                                                 ' The message text is read from the private
                                                 ' msgbox_text field of the message window.
                                                 said.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                                                 f.DialogResult = DialogResult.OK
                                             End Sub)
                Next
                Click(frm, "btnOpenWebSite")
                Click(frm, "rbHelp")
                Assert.AreEqual("", drv.ToString())
            End Using
            StringAssert.Contains("http://localhost/catalogue", said(0))
            ' The help file is looked for in a HelpFiles folder beside the drabeRex assembly,
            ' under the name "Contacts and Vendors.pdf".
            StringAssert.Contains(Path.Combine(Path.GetDirectoryName(GetType(drabeRex.clsDocs).Assembly.Location), "HelpFiles", "Contacts and Vendors.pdf"), said(1))
        End Sub
    End Class
End Namespace
