Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports System.Threading

Namespace Tests

    ''' <summary>
    ''' The Import - Export program (014 ZenlaNor): its shell and the forms its groups open, driven
    ''' through their buttons; the file dialogs and message boxes are answered as a user would.
    ''' </summary>
    <TestFixture, Apartment(ApartmentState.STA)>
    Public Class ImportTests
        Private OldDir As String
        ''' <summary>
        ''' Fresh folder for each test, from UtilsBoxes.NewWorkFolder. MainDb below is the
        ''' MCMain.mdb inside it: the forms import into it, and the test queries it directly.
        ''' </summary>
        Private WorkDir As String
        Private MainDb As String

        ''' <summary>
        ''' Runs before each test. The folder is made first and the program's databases are then
        ''' created in it, so MainDb names an existing file when the test begins.
        ''' </summary>
        <SetUp>
        Public Sub NewWorkFolder()
            OldDir = Environment.CurrentDirectory
            WorkDir = UtilsBoxes.NewWorkFolder()
            MainDb = Path.Combine(WorkDir, "MCMain.mdb")
            JetTestDb.ProgramDbs(WorkDir)
        End Sub

        <TearDown>
        Public Sub LeaveWorkFolder()
            ' The directory saved in setup is put back first, so a folder change made for one test
            ' never carries into the next.
            Environment.CurrentDirectory = OldDir
            ' Deleting the folder can fail while a file in it is still held open. The error is
            ' swallowed, so cleanup never turns a test whose assertions passed into a failure.
            Try
                Directory.Delete(WorkDir, True)
            Catch
            End Try
        End Sub

        ''' <summary>
        ''' Jet 4.0 OLE DB connection string for an .mdb file. The tests use it to seed and check
        ''' the databases directly, beside the program's own access.
        ''' </summary>
        Private Shared Function Conn(ByVal file As String) As String
            Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & file
        End Function

        ''' <summary>
        ''' Opens a new connection for each call and returns the first column of the first row. The
        ''' tests also pass INSERT statements through it and ignore what comes back.
        ''' </summary>
        Private Shared Function Scalar(ByVal file As String, ByVal sql As String) As Object
            Using cn As New OleDbConnection(Conn(file)), cmd As New OleDbCommand(sql, cn)
                cn.Open()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        ''' <summary>Answers each file dialog with the next file and OK to every message box.</summary>
        Private Shared Function Answering(ByVal frm As Form, ByVal dialog As String, ByVal ParamArray files() As String) As ImportBoxes
            ' Files are handed out in the order the dialog is shown: the first showing gets
            ' files(0), the next files(1). Once the queue is empty, every further box is answered
            ' OK.
            Dim q As New Queue(Of String)(files)
            ' The dialog opens in the test's folder (this machine has no Desktop folder for it to open).
            DirectCast(UtilsBoxes.Part(frm, dialog), FileDialog).InitialDirectory = Environment.CurrentDirectory
            ' The answer runs on the ImportBoxes timer. The caller disposes it in a Using block so
            ' it stops answering once that step of the test is done.
            Return New ImportBoxes(Function(f)
                                      ' A message box gets OK without using up a file. Boxes can
                                      ' therefore appear between dialog showings without shifting
                                      ' which file each showing receives.
                                      If f.GetType().Name = "MessageBoxForm" OrElse q.Count = 0 Then Return DialogResult.OK
                                      Return UtilsBoxes.Choose(UtilsBoxes.Part(frm, dialog), q.Dequeue())
                                  End Function)
        End Function

        ''' <summary>Picks a table in one of the program's table lists.</summary>
        Private Shared Sub PickTable(ByVal frm As Form, ByVal combo As String, ByVal table As String)
            ' SelectedIndex picks the item exactly as the list holds it. A name absent from the
            ' list gives IndexOf -1, which means no selection.
            Dim cbo = DirectCast(UtilsBoxes.Part(frm, combo), DevExpress.XtraEditors.ComboBoxEdit)
            cbo.SelectedIndex = cbo.Properties.Items.IndexOf(table)
        End Sub

        <Test>
        Public Sub ImportShell_OpensTheFormOfEachGroup()
            ' The shell opens with its main form as the active MDI child. Each navigation link
            ' must then bring up the child form named after it.
            Using frm As New ZenlaNor.mdiImports
                frm.Show()
                Application.DoEvents()
                Assert.IsInstanceOf(Of ZenlaNor.frmImportMain)(frm.ActiveMdiChild)
                ' With no skin saved, the default is the skin's name, not the name of its type.
                Assert.AreEqual(GetSetting("Maintenance Coordinator", "LookandFeel", "Skin", "Office 2010 Blue"), DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName)
                ' Each link name maps to its form's type name by swapping the prefix, e.g.
                ' nbImportAccess becomes frmImportAccess. DoEvents lets the click open the form
                ' before ActiveMdiChild is read.
                For Each link In {"nbImportExcel", "nbImportAccess", "nbOpenDatabase"}
                    DirectCast(UtilsBoxes.Part(frm, link), DevExpress.XtraNavBar.NavBarItem).PerformClick()
                    Application.DoEvents()
                    Assert.AreEqual(link.Replace("nb", "frm"), frm.ActiveMdiChild.GetType().Name)
                Next
                ' Switching the bar to its options group must bring the main form back to the
                ' front, whichever child was active last.
                Dim bar = DirectCast(UtilsBoxes.Part(frm, "NavBarControl1"), DevExpress.XtraNavBar.NavBarControl)
                bar.ActiveGroup = bar.Groups("navMainOptions")
                Assert.IsInstanceOf(Of ZenlaNor.frmImportMain)(frm.ActiveMdiChild)
            End Using
        End Sub

        <Test>
        Public Sub ImportExcel_AddsTheWorkbookRowsToTheTable()
            ' The sheet has a header row of field names and two data rows. The NotAField column
            ' matches no field, and the second row leaves that cell empty; the assertions check
            ' only the three matching fields.
            Dim book As String = Path.Combine(WorkDir, "Parts.xlsx")
            Using wb As New ClosedXML.Excel.XLWorkbook()
                Dim ws = wb.Worksheets.Add("Parts")
                ws.Cell(1, 1).Value = "Reference" : ws.Cell(1, 2).Value = "Description" : ws.Cell(1, 3).Value = "UnitPrice" : ws.Cell(1, 4).Value = "NotAField"
                ws.Cell(2, 1).Value = "P-1" : ws.Cell(2, 2).Value = "Bolt" : ws.Cell(2, 3).Value = 2.5 : ws.Cell(2, 4).Value = "x"
                ws.Cell(3, 1).Value = "P-2" : ws.Cell(3, 2).Value = "Nut" : ws.Cell(3, 3).Value = 1
                wb.SaveAs(book)
            End Using
            ' Both buttons open the same OpenDialog. Its first showing is answered with the
            ' workbook, its second with MainDb. This works because ImportBoxes forgets a form once
            ' it hides, so the reused dialog counts as shown anew.
            Using frm As New ZenlaNor.frmImportExcel, boxes = Answering(frm, "OpenDialog", book, MainDb)
                frm.Show()
                UtilsBoxes.Run(frm, "btnOpenFile_Click", frm, EventArgs.Empty)
                UtilsBoxes.Run(frm, "btnDatabase_Click", frm, EventArgs.Empty)
                PickTable(frm, "cboTables", "Inventory")
                UtilsBoxes.Run(frm, "btnImport_Click", frm, EventArgs.Empty)
                ' The last box shown is the one captioned Import Excel, which comes after both
                ' file dialogs have been answered.
                Assert.AreEqual("Import Excel", boxes.Captions.Last())
            End Using
            ' Two Inventory rows after the import means each sheet row became one record in the
            ' freshly created table. The 2.5 read back shows the price kept its fraction.
            Assert.AreEqual(2, CInt(Scalar(MainDb, "SELECT COUNT(*) FROM Inventory")))
            Assert.AreEqual("Bolt", Scalar(MainDb, "SELECT Description FROM Inventory WHERE Reference = 'P-1'"))
            Assert.AreEqual(2.5, CDbl(Scalar(MainDb, "SELECT UnitPrice FROM Inventory WHERE Reference = 'P-1'")))
        End Sub

        <Test>
        Public Sub ImportAccess_AddsTheRowsOfAnotherDatabase()
            ' A second database built by selveZa.CreateDatabase with the MCMain layout, so its
            ' Inventory has the same fields as MainDb.
            Dim oldDb As String = Path.Combine(WorkDir, "Old.mdb")
            Assert.IsTrue(selveZa.CreateDatabase(oldDb, "MCMain"))
            Scalar(oldDb, "INSERT INTO Inventory (Reference, Description) VALUES ('A-1', 'Belt')")
            Scalar(oldDb, "INSERT INTO Inventory (Reference, Description) VALUES ('A-2', 'Filter')")
            ' MainDb gets a row of its own first. The count of 1 + 2 = 3 afterwards then shows the
            ' source rows were added alongside it, not written over it.
            Scalar(MainDb, "INSERT INTO Inventory (Reference, Description) VALUES ('M-1', 'Motor')")
            Using frm As New ZenlaNor.frmImportAccess, boxes = Answering(frm, "OpenDialog", oldDb, MainDb)
                frm.Show()
                UtilsBoxes.Run(frm, "btnSource_Click", frm, EventArgs.Empty)
                PickTable(frm, "cboSourceTables", "Inventory")
                ' Once the source table is picked, the grid shows its contents: the two rows just
                ' inserted.
                Assert.AreEqual(2, DirectCast(UtilsBoxes.Part(frm, "grdData"), DataGridView).Rows.Count)
                UtilsBoxes.Run(frm, "btnDatabase_Click", frm, EventArgs.Empty)
                PickTable(frm, "cboTables", "Inventory")
                UtilsBoxes.Run(frm, "btnImport_Click", frm, EventArgs.Empty)
            End Using
            ' Three rows and the second source description present mean both rows from Old.mdb
            ' arrived.
            Assert.AreEqual(3, CInt(Scalar(MainDb, "SELECT COUNT(*) FROM Inventory")))
            Assert.AreEqual("Filter", Scalar(MainDb, "SELECT Description FROM Inventory WHERE Reference = 'A-2'"))
        End Sub

        <Test>
        Public Sub PrintTables_PreviewsTheTablesWithTheirFields()
            Dim preview As String = ""
            Using frm As New ZenlaNor.frmPrintTables
                ' This box is disposed before printing, so its timer stops and cannot answer the
                ' preview window with a file.
                Using boxes = Answering(frm, "OpenDialog", MainDb)
                    frm.Show()
                    UtilsBoxes.Run(frm, "btnOpen_Click", frm, EventArgs.Empty)
                End Using
                Dim lst = DirectCast(UtilsBoxes.Part(frm, "lstTables"), CheckedListBox)
                Assert.Contains("Inventory", lst.Items)
                ' Only Inventory stays checked, so the preview must list that table and leave out
                ' the others, Contacts among them.
                For i = 0 To lst.Items.Count - 1
                    lst.SetItemChecked(i, lst.Items(i).ToString = "Inventory")
                Next
                ' The preview window's first control holds the text. It is copied out before the
                ' window is answered OK.
                Using boxes As New ImportBoxes(Function(f)
                                                   preview = f.Controls(0).Text
                                                   Return DialogResult.OK
                                               End Function)
                    UtilsBoxes.Run(frm, "btnPrint_Click", frm, EventArgs.Empty)
                    ' Exactly one box appears during printing: the preview itself.
                    Assert.AreEqual({"Print Preview"}, boxes.Captions.ToArray())
                End Using
            End Using
            Dim lines = preview.Split({vbCrLf}, StringSplitOptions.None)
            Assert.AreEqual(MainDb, lines(0))
            Assert.Contains("Table: Inventory", lines)
            Assert.IsTrue(lines.Any(Function(l) l.Trim().StartsWith("Reference ")))
            Assert.IsFalse(lines.Any(Function(l) l.StartsWith("Table: Contacts")))
        End Sub

        <Test>
        Public Sub OpenDatabase_SearchAndReplaceChangesTheColumnValue()
            ' Two rows, so the replace can be shown to change only the row holding the old text.
            Scalar(MainDb, "INSERT INTO Inventory (Reference, Description) VALUES ('P-1', 'Bolt')")
            Scalar(MainDb, "INSERT INTO Inventory (Reference, Description) VALUES ('P-2', 'Nut')")
            Using frm As New ZenlaNor.frmOpenDatabase
                Using boxes = Answering(frm, "OpenDialog", MainDb)
                    frm.Show()
                    UtilsBoxes.Run(frm, "btnOpen_Click", frm, EventArgs.Empty)
                End Using
                PickTable(frm, "cboTables", "Inventory")
                ' Text typed without quotes is no value: the failed update is reported.
                Using boxes As New ImportBoxes(Function(f)
                                                  If TypeOf f IsNot ZenlaNor.frmReplace Then Return DialogResult.OK
                                                  DirectCast(UtilsBoxes.Part(f, "cboColumns"), DevExpress.XtraEditors.ComboBoxEdit).Text = "Description"
                                                  DirectCast(UtilsBoxes.Part(f, "txtOldText"), DevExpress.XtraEditors.TextEdit).Text = "Bolt"
                                                  DirectCast(UtilsBoxes.Part(f, "txtNewText"), DevExpress.XtraEditors.TextEdit).Text = "Screw"
                                                  ' The click is posted rather than run here, so it
                                                  ' happens after this answer returns and the timer
                                                  ' handler is done. DialogResult.None leaves the form
                                                  ' open for the button to close.
                                                  f.BeginInvoke(New MethodInvoker(AddressOf DirectCast(UtilsBoxes.Part(f, "btnAccept"), Button).PerformClick))
                                                  Return DialogResult.None
                                              End Function)
                    UtilsBoxes.Run(frm, "btnReplace_Click", frm, EventArgs.Empty)
                    ' Change Data is the caption of the box reporting the failed update; the first
                    ' branch above answers it OK.
                    Assert.Contains("Change Data", boxes.Captions)
                End Using
                ' With the values quoted, the replace goes through. The column list must already
                ' offer Description before it is chosen.
                Using boxes As New ImportBoxes(Function(f)
                                                  Dim rep = DirectCast(f, ZenlaNor.frmReplace)
                                                  Dim cbo = DirectCast(UtilsBoxes.Part(rep, "cboColumns"), DevExpress.XtraEditors.ComboBoxEdit)
                                                  Assert.Contains("Description", cbo.Properties.Items)
                                                  cbo.Text = "Description"
                                                  DirectCast(UtilsBoxes.Part(rep, "txtOldText"), DevExpress.XtraEditors.TextEdit).Text = "'Bolt'"
                                                  DirectCast(UtilsBoxes.Part(rep, "txtNewText"), DevExpress.XtraEditors.TextEdit).Text = "'Screw'"
                                                  ' Here the click runs directly inside the timer
                                                  ' callback. Returning None again leaves closing the
                                                  ' form to the button.
                                                  DirectCast(UtilsBoxes.Part(rep, "btnAccept"), Button).PerformClick()
                                                  Return DialogResult.None
                                              End Function)
                    UtilsBoxes.Run(frm, "btnReplace_Click", frm, EventArgs.Empty)
                End Using
                ' The form's grid table has one Screw row afterwards. In the database P-1 changed
                ' while P-2 stayed Nut, so only rows holding the old text were touched.
                Dim shown = DirectCast(DirectCast(UtilsBoxes.Part(frm, "grdData"), DataGridView).DataSource, DataTable)
                Assert.AreEqual(1, shown.Select("Description = 'Screw'").Length)
            End Using
            Assert.AreEqual("Screw", Scalar(MainDb, "SELECT Description FROM Inventory WHERE Reference = 'P-1'"))
            Assert.AreEqual("Nut", Scalar(MainDb, "SELECT Description FROM Inventory WHERE Reference = 'P-2'"))
        End Sub
    End Class

    ''' <summary>
    ''' Answers each showing of a modal box (a file dialog shows the same form again on its next
    ''' use) and keeps their captions in order.
    ''' </summary>
    Friend Class ImportBoxes
        Implements IDisposable
        ''' <summary>
        ''' Polls the open forms every 50 ms on the UI thread. A WinForms timer ticks inside a modal
        ''' dialog's message loop, so it can answer a box while the test's call is blocked in
        ''' ShowDialog.
        ''' </summary>
        Private WithEvents Tick As New System.Windows.Forms.Timer With {.Interval = 50}
        Private ReadOnly Answer As Func(Of Form, DialogResult)
        ''' <summary>
        ''' Caption of each answered showing, in the order seen; the tests read it after the step.
        ''' </summary>
        Public ReadOnly Captions As New List(Of String)
        ''' <summary>
        ''' Forms that are visible and already answered. Without this set, a box would be answered
        ''' again on every tick until it closed.
        ''' </summary>
        Private ReadOnly Showing As New HashSet(Of Form)

        ''' <summary>
        ''' The timer starts at once, so the box must be created before the call that shows a
        ''' dialog.
        ''' </summary>
        Public Sub New(ByVal answer As Func(Of Form, DialogResult))
            Me.Answer = answer
            Tick.Start()
        End Sub

        Private Sub Tick_Tick(sender As Object, e As EventArgs) Handles Tick.Tick
            ' Copied to a list, because answering can close a form and change
            ' Application.OpenForms while it is being walked.
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                ' Add returns False for a form already in the set, so each showing is handled
                ' once.
                If f.Modal AndAlso f.Visible AndAlso Showing.Add(f) Then
                    Dim hidden As EventHandler = Nothing
                    ' When the form hides, it is taken out of the set and the handler removes
                    ' itself. The next showing of the same dialog object then counts as new, and
                    ' handlers do not pile up.
                    hidden = Sub()
                                 If f.Visible Then Return
                                 Showing.Remove(f)
                                 RemoveHandler f.VisibleChanged, hidden
                             End Sub
                    AddHandler f.VisibleChanged, hidden
                    Captions.Add(f.Text)
                    Dim r As DialogResult = Answer(f)
                    ' Setting DialogResult on a modal form closes it. None means the answer closes
                    ' the form another way, such as a posted button click.
                    If r <> DialogResult.None Then f.DialogResult = r
                End If
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Stopping the timer ends all answering; any later dialog would wait for a real user.
            Tick.Stop()
            Tick.Dispose()
        End Sub
    End Class

End Namespace
