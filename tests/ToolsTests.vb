Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports NUnit.Framework
Imports Tools_Database

Namespace Tests

    ''' <summary>
    ''' The Tools program (028): its main screen as ToolsDatabase.exe opens it, on a fresh MCMain
    ''' database (with the start-up updates) in a temp working folder, worked by a timer as a user
    ''' would through its ribbon, buttons and dialogs.
    ''' </summary>
    <TestFixture, Apartment(Threading.ApartmentState.STA)>
    Public Class ToolsScreen

        ''' <summary>
        ''' Working folder made for each test and deleted in TearDown.
        ''' </summary>
        Private WorkDir As String
        Private OldDir As String
        ''' <summary>
        ''' connMain as it was before the test. TearDown puts it back, so the module field does not
        ''' carry this test's database into others.
        ''' </summary>
        Private OldConn As String
        Private Conn As String

        <SetUp>
        Public Sub MakeDatabase()
            OldDir = Environment.CurrentDirectory
            WorkDir = Path.Combine(Path.GetTempPath(), "tools-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(WorkDir)
            Environment.CurrentDirectory = WorkDir
            ' A fresh set of program databases in the working folder, of which only MCMain is
            ' used.
            Conn = JetTestDb.ProgramDbs(WorkDir)("MCMain")
            ' As a fresh ToolsDatabase.exe after GetMCSet: the settings' main database.
            OldConn = zalsaRex.modLookups.connMain
            ' The Tools screen reads its database from this module field, so it must be set before
            ' the screen is opened.
            zalsaRex.modLookups.connMain = Conn
        End Sub

        <TearDown>
        Public Sub LeaveWorkFolder()
            zalsaRex.modLookups.connMain = OldConn
            Environment.CurrentDirectory = OldDir
            ' Deleting the folder is attempted and any error is ignored, so TearDown always
            ' finishes.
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
                ' Run on the same open connection, @@IDENTITY gives the AutoNumber of the row just
                ' inserted. AddTool returns it as the new ToolID.
                Return CInt(New OleDbCommand("SELECT @@IDENTITY", cn).ExecuteScalar())
            End Using
        End Function

        Private Function AddTool(ByVal description As String, Optional ByVal reference As String = "") As Integer
            ' Every tool added here is available and costs 12.5, the figure the detail sheet test
            ' looks for.
            Return Exec("INSERT INTO Tools (Description, Reference, IsAvailable, Cost) VALUES (?, ?, True, 12.5)", description, reference)
        End Function

        Private Shared Sub Click(ByVal frm As Form, ByVal name As String)
            Dim p As Object = Part(frm, name)
            ' Handles a plain button or a ribbon bar item; any other part fails the cast.
            If TypeOf p Is Button Then DirectCast(p, Button).PerformClick() Else DirectCast(p, DevExpress.XtraBars.BarItem).PerformClick()
        End Sub

        ''' <summary>Moves the binding source to the row whose column holds the value.</summary>
        Private Shared Sub GoTo_(ByVal frm As Form, ByVal bs As String, ByVal column As String, ByVal value As Object)
            Dim b As BindingSource = Part(frm, bs)
            ' Find gives the index of the first row whose column equals the value.
            b.Position = b.Find(column, value)
        End Sub

        ''' <summary>Opens the Details tab, and the layout tab of that name below it.</summary>
        Private Shared Sub Details(ByVal frm As Form, Optional ByVal group As String = "groupCheckout")
            ' Selects the Details page of the main tab control first, then the named page of the
            ' layout's tab group, which is Checkout unless another is given.
            DirectCast(Part(frm, "tabControl"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = Part(frm, "tabDetails")
            DirectCast(Part(frm, "TabbedControlGroup1"), DevExpress.XtraLayout.TabbedControlGroup).SelectedTabPage = Part(frm, group)
        End Sub

        Private Shared Function Current(ByVal frm As Form, ByVal bs As String) As DataRowView
            ' The binding source's current row, so its columns can be read and written by name.
            Return DirectCast(DirectCast(Part(frm, bs), BindingSource).Current, DataRowView)
        End Function

        ''' <summary>What a box says: Mono's message box draws its text, kept in msgbox_text.</summary>
        Private Shared Function Says(ByVal f As Form) As String
            Dim fi As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            ' The caption comes first. Without Mono's field, the text of every control is used
            ' instead.
            If fi IsNot Nothing Then Return f.Text & " " & CStr(fi.GetValue(f))
            Return f.Text & " " & String.Join(" ", AllControls(f).Select(Function(c) c.Text))
        End Function

        Private Shared Function Yes() As Action(Of Form)
            ' Setting DialogResult on a modal form closes it with that answer.
            Return Sub(f) f.DialogResult = DialogResult.Yes
        End Function

        ' The steps are run by the Procedures tests' driver (the same one).

        ''' <summary>Opens the main screen modally while the driver works it.</summary>
        Private Shared Sub Run(ByVal drv As ProceduresScreen.Driver)
            Using f As New frmMainTools
                ' Blocks until the driver's steps close the main screen.
                f.ShowDialog()
            End Using
            ' The driver is disposed only after the screen closes, and its text must then be
            ' empty. Otherwise the assert shows what it reports.
            drv.Dispose()
            Assert.AreEqual("", drv.ToString())
        End Sub

        Private Const Main As String = "frmMainTools"

        ''' <summary>The "No Elements" notes open now, closed once counted.</summary>
        Private Shared Function Notes() As Integer
            ' A note is a form with a single control whose text starts "No Elements". The counted
            ' notes are disposed, so a later count starts from none.
            Dim open As List(Of Form) = Application.OpenForms.Cast(Of Form).Where(Function(o) o.Controls.Count = 1 AndAlso o.Controls(0).Text.StartsWith("No Elements")).ToList()
            open.ForEach(Sub(o) o.Dispose())
            Return open.Count
        End Function

        <Test>
        Public Sub ToolsLoadAddEditAndSave()
            ' With no tools the start shows the "No Elements" note once; with one tool, none.
            Dim shown As String = ""
            Dim empty As New ProceduresScreen.Driver()
            ' The first run, with the Tools table empty, records how many notes were open.
            empty.On(Main, Sub(f) shown = CStr(Notes()))
            Run(empty)
            AddTool("Pipe wrench")
            Dim loaded As Integer = -1
            Dim drv As New ProceduresScreen.Driver()
            drv.On(Main, Sub(f)
                ' The one tool added before this run.
                loaded = DirectCast(Part(f, "bsTools"), BindingSource).Count
                shown &= " " & Notes()
                ' Add New. The message box that follows is answered Yes by the next step.
                Click(f, "rbDBAddNew")
            End Sub)
            drv.On("MessageBoxForm", Yes())
            Dim before As String = ""
            drv.On(Main, Sub(f)
                ' The default description and position of the new row, expected to be "New
                ' Tool@0".
                before = Current(f, "bsTools")("Description") & "@" & DirectCast(Part(f, "bsTools"), BindingSource).Position

                ' The new row's description is changed through the binding source, then saved.
                Current(f, "bsTools")("Description") = "Torque wrench"
                Click(f, "rbSaveChanges")
            End Sub)
            Run(drv)
            ' "1 0" means one note on the empty start and none once a tool exists.
            Assert.AreEqual("1 0", shown)
            Assert.AreEqual(1, loaded)
            Assert.AreEqual("New Tool@0", before)
            ' Sorted by description, so the added tool is second. It must be saved as available,
            ' with the default title of its first user field.
            Dim tools As DataTable = Query("SELECT Description, IsAvailable, UserTitle1 FROM Tools ORDER BY Description")
            Assert.AreEqual("Pipe wrench|Torque wrench", String.Join("|", tools.Rows.Cast(Of DataRow).Select(Function(r) r("Description"))))
            Assert.IsTrue(CBool(tools.Rows(1)("IsAvailable")))
            Assert.AreEqual("User Field 1", tools.Rows(1)("UserTitle1"))
        End Sub
        <Test>
        Public Sub ToolsDeleteRemovesToolAndItsHistory()
            Dim saw As Integer = AddTool("Saw")
            AddTool("Pipe wrench")
            ' History rows for the saw in both tables, expected to be gone along with the tool.
            Exec("INSERT INTO Checkout (ToolID, EmployName) VALUES (?, ?)", saw, "Ann Lee")
            Exec("INSERT INTO ToolInspect (ToolID, Inspector) VALUES (?, ?)", saw, "Bob")
            Dim drv As New ProceduresScreen.Driver()
            drv.On(Main, Sub(f)
                GoTo_(f, "bsTools", "Description", "Saw")
                ' Delete is confirmed with Yes, and Post Changes then writes the removal to the
                ' database.
                Click(f, "rbDBDelete")
            End Sub)
            drv.On("MessageBoxForm", Yes())
            drv.On(Main, Sub(f) Click(f, "rbDBPostChanges"))
            Run(drv)
            Assert.AreEqual("Pipe wrench", Query("SELECT Description FROM Tools").Rows.Cast(Of DataRow).Single()(0))
            Assert.AreEqual(0, Query("SELECT * FROM Checkout").Rows.Count)
            Assert.AreEqual(0, Query("SELECT * FROM ToolInspect").Rows.Count)
        End Sub

        <Test>
        Public Sub ToolsAutoReferenceTakesNextFreeNumber()
            ' TORQ00001 is already taken, so the auto reference for the second tool is expected to
            ' come out as TORQ00002.
            AddTool("Torque wrench", "TORQ00001")
            AddTool("Torque set")
            Dim made As String = ""
            Dim drv As New ProceduresScreen.Driver()
            drv.On(Main, Sub(f)
                GoTo_(f, "bsTools", "Description", "Torque set")
                Details(f)
                Click(f, "btnAutoReference")
                made = DirectCast(Part(f, "txtReference"), Control).Text
            End Sub)
            Run(drv)
            Assert.AreEqual("TORQ00002", made)
        End Sub

        <Test>
        Public Sub ToolsQuickListFillsAndPicksLocation()
            AddTool("Saw")
            ' Only the ItemType 9002 row is expected in the location list; the 9012 row is not.
            Exec("INSERT INTO QuickAssign (QItem, ItemType) VALUES (?, ?)", "Bay 3", 9002)
            Exec("INSERT INTO QuickAssign (QItem, ItemType) VALUES (?, ?)", "Model X", 9012)
            Dim listed As String = ""
            Dim picked As String = ""
            Dim drv As New ProceduresScreen.Driver()
            drv.On(Main, Sub(f)
                listed = String.Join("|", DirectCast(Part(f, "cboLocation"), DevExpress.XtraEditors.ComboBoxEdit).Properties.Items.Cast(Of Object))
                Details(f)
                Click(f, "btnLocation")
            End Sub)
            drv.On("frmQuickLook", Sub(f)
                ' Bay 3 is selected in the quick list and accepted. The next step reads it back
                ' from the location box.
                GoTo_(f, "bsQuickAssign", "QItem", "Bay 3")
                Click(f, "btnAccept")
            End Sub)
            drv.On(Main, Sub(f) picked = DirectCast(Part(f, "cboLocation"), Control).Text)
            Run(drv)
            Assert.AreEqual("Bay 3", listed)
            Assert.AreEqual("Bay 3", picked)
        End Sub

        <Test>
        Public Sub ToolsNewToolCheckOutInAndInspectionKeepHistory()
            ' The only employee, so the lookup can be accepted on its current row.
            Exec("INSERT INTO Employees (Name, Reference) VALUES (?, ?)", "Ann Lee", "E-7")
            Dim outState As String = ""
            Dim history As String = ""
            Dim drv As New ProceduresScreen.Driver()
            drv.On(Main, Sub(f) Click(f, "rbDBAddNew"))
            drv.On("MessageBoxForm", Yes())
            drv.On(Main, Sub(f)
                Details(f)
                Click(f, "btnCheckout")
            End Sub)
            drv.On("frmToolCheckout", Sub(f) Click(f, "btnSelectEmployee"))
            drv.On("frmEmployLook", Sub(f)
                Click(f, "btnAccept")
            End Sub)
            drv.On("frmToolCheckout", Sub(f)
                ' A due date a week ahead, then the checkout is accepted.
                DirectCast(Part(f, "DueDate"), DevExpress.XtraEditors.DateEdit).EditValue = Today.AddDays(7)
                Click(f, "btnAccept")
            End Sub)
            drv.On(Main, Sub(f)
                Click(f, "rbSaveChanges")
            End Sub)
            drv.On(Main, Sub(f)
                ' Read from the database after the save: the tool is no longer available and
                ' carries the employee's name and reference.
                Dim t As DataRow = Query("SELECT IsAvailable, EmployName, EmployRef FROM Tools").Rows(0)
                outState = t(0).ToString & "|" & t(1).ToString & "|" & t(2).ToString
                ' Checkout on a tool that is out is the check-in, done here with condition Good.
                Click(f, "btnCheckout")
            End Sub)
            drv.On("frmToolCheckout", Sub(f)
                DirectCast(Part(f, "cboCondition"), Control).Text = "Good"
                Click(f, "btnAccept")
            End Sub)
            drv.On(Main, Sub(f)
                Click(f, "rbSaveChanges")
                ' After the check-in is saved, an inspection is added and accepted as the form
                ' fills it.
                Click(f, "rbInspectAdd")
            End Sub)
            drv.On("frmInspectEdit", Sub(f) Click(f, "btnAccept"))
            ' Rows in the checkout history and inspection sources, expected to be one each.
            drv.On(Main, Sub(f) history = DirectCast(Part(f, "bsCheckout"), BindingSource).Count & "|" & DirectCast(Part(f, "bsToolInspect"), BindingSource).Count)
            Run(drv)
            Assert.AreEqual("False|Ann Lee|E-7", outState)
            Assert.AreEqual("1|1", history)
            Dim back As DataRow = Query("SELECT ToolID, EmployName, Condition, DateOut, DateIn FROM Checkout").Rows.Cast(Of DataRow).Single()
            ' ToolID 1, the first AutoNumber in the fresh Tools table, on both the history row and
            ' the inspection.
            Assert.AreEqual(1, CInt(back("ToolID")))
            Assert.AreEqual(1, CInt(Query("SELECT ToolID FROM ToolInspect").Rows.Cast(Of DataRow).Single()(0)))
            Assert.AreEqual("Ann Lee", back("EmployName"))
            Assert.AreEqual("Good", back("Condition"))
            ' The check-in date is today, and the tool is available again.
            Assert.AreEqual(Today, CDate(back("DateIn")).Date)
            Assert.IsTrue(CBool(Query("SELECT IsAvailable FROM Tools").Rows(0)(0)))
        End Sub

        <Test>
        Public Sub ToolsHistoryEditAndDeleteRange()
            Dim saw As Integer = AddTool("Saw")
            ' One entry from three to two days ago and one from 40 to 30 days ago. The range
            ' below, 45 to 20 days back, covers only the older one.
            Exec("INSERT INTO Checkout (ToolID, EmployName, DateOut, DateIn) VALUES (?, ?, ?, ?)", saw, "Ann Lee", Today.AddDays(-3), Today.AddDays(-2))
            Exec("INSERT INTO Checkout (ToolID, EmployName, DateOut, DateIn) VALUES (?, ?, ?, ?)", saw, "Bob Ray", Today.AddDays(-40), Today.AddDays(-30))
            Dim drv As New ProceduresScreen.Driver()
            drv.On(Main, Sub(f)
                GoTo_(f, "bsCheckout", "EmployName", "Ann Lee")
                Click(f, "rbHistoryEdit")
            End Sub)
            drv.On("frmToolCheckout", Sub(f)
                ' The comment is changed on the newer entry and saved before the range delete.
                DirectCast(Part(f, "txtComments"), Control).Text = "Blade dull"
                Click(f, "btnAccept")
            End Sub)
            drv.On(Main, Sub(f)
                Click(f, "rbSaveChanges")
                Click(f, "rbHistoryDeleteRange")
            End Sub)
            drv.On("frmDateRange", Sub(f)
                DirectCast(Part(f, "dateStart"), DevExpress.XtraEditors.DateEdit).EditValue = Today.AddDays(-45)
                DirectCast(Part(f, "dateEnd"), DevExpress.XtraEditors.DateEdit).EditValue = Today.AddDays(-20)
                Click(f, "btnAccept")
            End Sub)
            ' Yes confirms the range delete.
            drv.On("MessageBoxForm", Yes())
            Run(drv)
            ' Only the edited, newer entry is left, with its new comment.
            Dim left As DataRow = Query("SELECT EmployName, Comments FROM Checkout").Rows.Cast(Of DataRow).Single()
            Assert.AreEqual("Ann Lee", left("EmployName"))
            Assert.AreEqual("Blade dull", left("Comments"))
        End Sub

        <Test>
        Public Sub ToolsDeleteEntryWithNoHistoryOrInspections()
            AddTool("Saw")
            Dim cursor As Cursor = Nothing
            Dim drv As New ProceduresScreen.Driver()
            drv.On(Main, Sub(f)
                ' Both deletes run on a tool with no history or inspections. The cursor is read
                ' afterwards and must be the default one.
                Click(f, "rbHistoryDelete")
                Click(f, "rbInspectDelete")
                cursor = f.Cursor
            End Sub)
            Run(drv)
            Assert.AreEqual(Cursors.Default, cursor)
            ' The tool itself stays.
            Assert.AreEqual(1, Query("SELECT * FROM Tools").Rows.Count)
        End Sub

        <Test>
        Public Sub ToolsInspectionAddedAndLogPrinted()
            AddTool("Saw")
            ' A quick-list entry. The list is cancelled below, so the entry must not replace the
            ' typed comment.
            Exec("INSERT INTO QuickAssign (QItem, ItemType) VALUES (?, ?)", "Sharpened", 9940)
            Dim log As String = ""
            Dim drv As New ProceduresScreen.Driver()
            Dim page As String = ""
            drv.On(Main, Sub(f)
                ' A user with the inspection right but not the history right opens the inspections from the link.
                Dim rights As FieldInfo = GetType(frmMainTools).Assembly.GetType("Tools_Database.modTools").GetField("Rt_History")
                ' Rt_History is cleared only around the link click and is restored in Finally,
                ' even if the click throws, so later steps keep the right.
                rights.SetValue(Nothing, False)
                Try
                    DirectCast(Part(f, "nbToolInspection"), DevExpress.XtraNavBar.NavBarItem).PerformClick()
                Finally
                    rights.SetValue(Nothing, True)
                End Try
                ' The link is expected to land on the inspections page.
                page = DirectCast(Part(f, "tabControl"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage.Name
                Click(f, "rbInspectAdd")
            End Sub)
            drv.On("frmInspectEdit", Sub(f)
                DirectCast(Part(f, "txtInspectedBy"), Control).Text = "Bob Ray"
                DirectCast(Part(f, "txtComments"), Control).Text = "Teeth checked"
                ' Opens the comment list, which the next step cancels.
                Click(f, "btnComments")
            End Sub)
            drv.On("frmQuickLook", Sub(f) Click(f, "btnCancel"))
            drv.On("frmInspectEdit", Sub(f) Click(f, "btnAccept"))
            drv.On(Main, Sub(f) Click(f, "rbPrintInspectLog"))
            drv.On("frmPrintPreview", Sub(f)
                ' The preview's first control holds the report's text.
                log = f.Controls(0).Text
                f.Close()
            End Sub)
            Run(drv)
            Dim insp As DataRow = Query("SELECT ToolID, recDate, Inspector, Comments FROM ToolInspect").Rows.Cast(Of DataRow).Single()
            Assert.AreEqual("tabInspections", page)
            Assert.AreEqual("Bob Ray", insp("Inspector"))
            ' Cancelling the comment list keeps what was typed.
            Assert.AreEqual("Teeth checked", insp("Comments"))
            Assert.AreEqual(Today, CDate(insp("recDate")).Date)
            StringAssert.Contains("Teeth checked", log)
        End Sub

        <Test>
        Public Sub ToolsMassInspectionOfSelectedTools()
            AddTool("Saw")
            AddTool("Drill")
            Dim drv As New ProceduresScreen.Driver()
            drv.On(Main, Sub(f) Click(f, "rbMassInspect"))
            drv.On("frmMassInspections", Sub(f)
                ' After Select All, a single accept writes one inspection per tool with the same
                ' date, inspector and comment.
                Click(f, "rbSelectAll")
                DirectCast(Part(f, "dateInspection"), DevExpress.XtraEditors.DateEdit).EditValue = Today
                DirectCast(Part(f, "txtInspectedBy"), Control).Text = "Bob Ray"
                DirectCast(Part(f, "txtComments"), Control).Text = "Annual"
                Click(f, "btnAccept")
                ' Close ends the mass inspection form so the driver can go on.
                Click(f, "rbClose")
            End Sub)
            Run(drv)
            Dim rows As DataTable = Query("SELECT ToolID, Inspector, Comments FROM ToolInspect ORDER BY ToolID")
            ' ToolIDs 1 and 2 in order, each with the same inspector and comment.
            Assert.AreEqual("1 Bob Ray Annual|2 Bob Ray Annual", String.Join("|", rows.Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString & " " & r(1).ToString & " " & r(2).ToString)))
        End Sub

        <Test>
        Public Sub ToolsNotesSavedWithTool()
            AddTool("Saw")
            Dim drv As New ProceduresScreen.Driver()
            drv.On(Main, Sub(f) Click(f, "rbToolNotes"))
            drv.On("frmRichEditor", Sub(f)
                ' The saved notes are searched with Contains, since the stored value may carry
                ' formatting around the text.
                DirectCast(Part(f, "RichEdit"), Control).Text = "Keep oiled"
                Click(f, "rbSaveClose")
            End Sub)
            drv.On(Main, Sub(f) Click(f, "rbSaveChanges"))
            Run(drv)
            StringAssert.Contains("Keep oiled", CStr(Query("SELECT Notes FROM Tools").Rows(0)(0)))
        End Sub

        <Test>
        Public Sub ToolsFiltersAndFind()
            Dim pipe As Integer = AddTool("Pipe wrench", "PIPE00001")
            AddTool("Saw", "SAW00001")
            ' The pipe wrench is marked out. The checked-out filter should then show 1, All should
            ' show 2, and finding "SAW" should show 1.
            Exec("UPDATE Tools SET IsAvailable = False WHERE ToolID = ?", pipe)
            Dim counts As New List(Of Integer)
            Dim drv As New ProceduresScreen.Driver()
            drv.On(Main, Sub(f)
                Dim bs As BindingSource = Part(f, "bsTools")
                Click(f, "rbFilterCheckedOut")
                ' bs.Count is read right after each click, so each filter must apply at once.
                counts.Add(bs.Count)
                Click(f, "rbFilterAll")
                counts.Add(bs.Count)
                DirectCast(Part(f, "txtBarcodeFind"), Control).Text = "SAW"
                counts.Add(bs.Count)
            End Sub)
            Run(drv)
            Assert.AreEqual("1 2 1", String.Join(" ", counts))
        End Sub

        <Test>
        Public Sub ToolsBarcodeAndFieldTitleSavedWithTool()
            AddTool("Saw", "SAW00001")
            ' A Special row with ParentID 1 and ModuleNo 6000, whose Title1 the renaming below
            ' must replace.
            Exec("INSERT INTO Special (ParentID, ModuleNo, Title1) VALUES (?, ?, ?)", 1, 6000, "Drawing")
            Dim text As String = ""
            Dim img As Image = Nothing
            Dim drv As New ProceduresScreen.Driver()
            drv.On(Main, Sub(f)
                Details(f, "LayoutControlGroup3")
                ' The reference is inserted as the barcode text, then the designer is opened and
                ' closed with OK.
                Click(f, "btnInsertReference")
                Click(f, "btnBarcodeDesigner")
            End Sub)
            drv.On("frmBarcodeDesigner", Sub(f) Click(f, "btnOK"))
            drv.On(Main, Sub(f)
                text = DirectCast(Part(f, "txtBarcodeText"), Control).Text
                img = DirectCast(Part(f, "picBarCode"), PictureBox).Image
                ' A double click on the Special tab where the user field's caption is drawn, before its box, asks for its new title.
                Details(f, "LayoutControlGroup2")
                Dim box As Control = Part(f, "txtUser1")
                ' OnMouseDoubleClick is protected, so it is invoked by reflection on the layout
                ' control. The click count is 2, at 10 pixels left of the box and 5 below its top.
                GetType(Control).GetMethod("OnMouseDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Part(f, "LayoutControl1"), {New MouseEventArgs(MouseButtons.Left, 2, box.Left - 10, box.Top + 5, 0)})
            End Sub)
            ' The title prompt is a plain Form, answered with the new title.
            drv.On("Form", Sub(f) Answer(f, "Blade size"))
            drv.On(Main, Sub(f) Click(f, "rbSaveChanges"))
            Run(drv)
            Assert.AreEqual("SAW00001", text)
            Assert.IsNotNull(img)
            ' A drawn barcode wider than 60 pixels.
            Assert.Greater(img.Width, 60)
            Assert.IsFalse(IsDBNull(Query("SELECT Barcode FROM Tools").Rows(0)(0)))
            Assert.AreEqual("Blade size", Query("SELECT Title1 FROM Special").Rows(0)(0))
        End Sub

        <Test>
        Public Sub ToolsReportsCheckedOutAndDetailSheet()
            Dim pipe As Integer = AddTool("Pipe wrench")
            AddTool("Saw")
            ' Pipe wrench: out, in building North, due yesterday. Drill, added inline: out, due
            ' tomorrow. Saw: available, with its next inspection inside the range picked below.
            Exec("UPDATE Tools SET IsAvailable = False, Building = ?, DueDate = ? WHERE ToolID = ?", "North", Today.AddDays(-1), pipe)
            Exec("UPDATE Tools SET IsAvailable = False, DueDate = ? WHERE ToolID = ?", Today.AddDays(1), AddTool("Drill"))
            Exec("UPDATE Tools SET NextInspect = ? WHERE Description = 'Saw'", New Date(2026, 3, 22))
            Dim listed As String = ""
            Dim sheet As String = ""
            Dim pastDue As String = ""
            Dim due As String = ""
            Dim drv As New ProceduresScreen.Driver()
            drv.On(Main, Sub(f) Click(f, "rbRptCheckedOut"))
            drv.On("frmPrintPreview", Sub(f)
                listed = f.Controls(0).Text
                f.Close()
            End Sub)
            drv.On(Main, Sub(f)
                GoTo_(f, "bsTools", "Description", "Pipe wrench")
                Click(f, "rbPrintPreview")
            End Sub)
            drv.On("frmPrintPreview", Sub(f)
                sheet = f.Controls(0).Text
                f.Close()
            End Sub)
            ' On a day-first machine (en-GB, set for the run below): the past-due filter and report, and the inspections due in a range.
            drv.On(Main, Sub(f)
                ' The past-due filter is expected to keep only tools whose due date has passed:
                ' the pipe wrench, not the drill.
                Click(f, "rvFilterPastDue")
                ' Names are joined with "|" before the report text is added.
                pastDue = String.Join("|", DirectCast(Part(f, "bsTools"), BindingSource).Cast(Of DataRowView).Select(Function(r) r("Description")))
                Click(f, "rbRptOverDue")
            End Sub)
            drv.On("frmPrintPreview", Sub(f)
                pastDue &= " " & f.Controls(0).Text
                f.Close()
            End Sub)
            drv.On(Main, Sub(f) Click(f, "rbRptFutureInspections"))
            drv.On("frmDateRange", Sub(f)
                DirectCast(Part(f, "dateStart"), DevExpress.XtraEditors.DateEdit).EditValue = New Date(2026, 3, 20)
                DirectCast(Part(f, "dateEnd"), DevExpress.XtraEditors.DateEdit).EditValue = New Date(2026, 3, 25)
                Click(f, "btnAccept")
            End Sub)
            drv.On("frmPrintPreview", Sub(f)
                due = f.Controls(0).Text
                f.Close()
            End Sub)
            ' The culture is changed only around Run and put back in Finally, so later tests keep
            ' their own.
            Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
            Try
                Run(drv)
            Finally
                Threading.Thread.CurrentThread.CurrentCulture = culture
            End Try
            ' pastDue starts with the filtered names, then a space and the report text. The drill
            ' is in neither.
            StringAssert.StartsWith("Pipe wrench ", pastDue)
            StringAssert.DoesNotContain("Drill", pastDue)
            StringAssert.Contains("Saw", due)
            StringAssert.Contains("Pipe wrench", listed)
            ' The checked-out report lists the tool that is out. The saw is available and is not
            ' listed.
            StringAssert.DoesNotContain("Saw", listed)
            ' 12.5 is the cost AddTool gave each tool, and North is the pipe wrench's building.
            StringAssert.Contains("12.5", sheet)
            StringAssert.Contains("North", sheet)
        End Sub

        <Test>
        Public Sub ToolsGridLayoutResetAndHelp()
            AddTool("Saw")
            Dim help As String = ""
            Dim drv As New ProceduresScreen.Driver()
            drv.On(Main, Sub(f) Click(f, "rbGridReset"))
            drv.On("MessageBoxForm", Yes())
            ' Reset brings up two boxes: the question, answered Yes, then a notice, closed with
            ' OK.
            drv.On("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.OK)
            drv.On(Main, Sub(f) Click(f, "rbModuleHelp"))
            drv.On("MessageBoxForm", Sub(f)
                help = Says(f)
                f.DialogResult = DialogResult.OK
            End Sub)
            Run(drv)
            ' The stored grid layout is read back as RESET, then set to RELOAD before the test
            ' ends.
            Assert.AreEqual("RESET", GetSetting("Maintenance Coordinator", "Tools", "MainGrid", ""))
            SaveSetting("Maintenance Coordinator", "Tools", "MainGrid", "RELOAD")
            ' Path.Combine builds the expected help path with this platform's separator.
            StringAssert.Contains(Path.Combine("HelpFiles", "Tools Database.pdf"), help)
        End Sub
    End Class
End Namespace
