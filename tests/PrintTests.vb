Imports System.Data.OleDb
Imports System.IO
Imports NUnit.Framework

Namespace Tests

    ''' <summary>
    ''' A fresh working folder with the program's new databases (JetTestDb.ProgramDbs), and a
    ''' timer that acts on the windows the code opens (modal ones included) and notes every other
    ''' window or message that shows.
    ''' </summary>
    Public Class PrintBench
        Implements IDisposable

        ''' <summary>
        ''' A new folder under the temp path for each bench, made the current directory so that
        ''' files written by relative path during a test land there and not in another bench's
        ''' folder.
        ''' </summary>
        Public ReadOnly WorkDir As String
        Public ReadOnly MainConn As String
        Public ReadOnly WorkConn As String
        ''' <summary>
        ''' Holds one entry per visible window on every tick, as its class name, a colon, its
        ''' caption and the texts of its top-level controls, plus the text of any exception an
        ''' action threw. Tests assert it empty to show that no window or message box appeared.
        ''' </summary>
        Public ReadOnly Seen As New List(Of String)
        ''' <summary>
        ''' The field initializer runs before the constructor body changes the current directory, so
        ''' this keeps the caller's directory for Dispose to restore.
        ''' </summary>
        Private ReadOnly OldDir As String = Environment.CurrentDirectory
        ''' <summary>
        ''' Keyed by the form's type name, not its caption; the tick removes an entry before running
        ''' it, so each registered action runs at most once.
        ''' </summary>
        Private ReadOnly Acts As New Dictionary(Of String, Action(Of Form))
        ''' <summary>
        ''' A Windows Forms timer, since it raises Tick. Its ticks are delivered only while a
        ''' message loop runs on this thread, such as the loop inside a modal ShowDialog. That is
        ''' how the bench reaches windows the code under test blocks on.
        ''' </summary>
        Private WithEvents Tick As New Timer With {.Interval = 100}

        Public Sub New()
            ' The "N" format gives the GUID as 32 hex digits without hyphens, so each bench gets
            ' its own folder name.
            WorkDir = Path.Combine(Path.GetTempPath(), "print-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(WorkDir)
            ' The current directory belongs to the whole process, so it is set before the
            ' databases are built and put back in Dispose.
            Environment.CurrentDirectory = WorkDir
            Tick.Start()
            ' The program's databases are created inside WorkDir, and their connection strings are
            ' looked up by name.
            Dim c As Dictionary(Of String, String) = JetTestDb.ProgramDbs(WorkDir)
            MainConn = c("MCMain")
            WorkConn = c("MCWork")
        End Sub

        ''' <summary>Runs act on the first visible window of that class, then closes it if still open.</summary>
        Public Sub OnForm(ByVal formClass As String, ByVal act As Action(Of Form))
            ' Assigning by key replaces any earlier action for the same class. It must be
            ' registered before the call that opens the window, because the tick acts on the first
            ' visible one it finds.
            Acts(formClass) = act
        End Sub

        Private Sub Tick_Tick(sender As Object, e As EventArgs) Handles Tick.Tick
            ' The loop runs over a snapshot because acting on or closing a form changes
            ' Application.OpenForms, which would break a live enumeration.
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                ' Hidden forms are neither logged nor acted on.
                If Not f.Visible Then Continue For
                Dim name As String = f.GetType().Name
                ' Only top-level controls are read here, so text in nested panels does not appear
                ' in the log.
                Seen.Add(name & ": " & f.Text & " " & String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text)))
                If Acts.ContainsKey(name) Then
                    Dim act As Action(Of Form) = Acts(name)
                    ' The entry is removed before the action runs. If the action opens a modal
                    ' box, that box's message loop raises more ticks, and those ticks must not run
                    ' the same action on this form again.
                    Acts.Remove(name)
                    Try
                        act(f)
                    Catch ex As Exception
                        ' A failing action is logged rather than rethrown from the timer event, so
                        ' it shows up in the assertion messages built from Seen.
                        Seen.Add(ex.ToString())
                    End Try
                    ' The form is closed only when the action left it showing without a result. An
                    ' action that set DialogResult, directly or through a button, has already
                    ' ended the modal loop.
                    If f.Visible AndAlso f.DialogResult = DialogResult.None Then f.Close()
                ElseIf f.Modal Then
                    ' Any unexpected modal window is cancelled so the code under test does not
                    ' wait forever. Non-modal ones are only logged, and they are logged again on
                    ' each tick while they stay visible.
                    f.DialogResult = DialogResult.Cancel
                End If
            Next
        End Sub

        ''' <summary>
        ''' Each call opens its own connection. The values bind in order as p0, p1 and so on; OleDb
        ''' matches "?" placeholders by position, so only the order matters.
        ''' </summary>
        Public Function Exec(ByVal conn As String, ByVal sql As String, ParamArray values() As Object) As Object
            Using cn As New OleDbConnection(conn)
                cn.Open()
                Dim cmd As New OleDbCommand(sql, cn)
                For Each v As Object In values
                    cmd.Parameters.AddWithValue("p" & cmd.Parameters.Count, v)
                Next
                ' The check is case-sensitive. SQL starting with uppercase SELECT returns the
                ' first column of the first row; anything else is executed and returns Nothing.
                If sql.StartsWith("SELECT") Then Return cmd.ExecuteScalar()
                cmd.ExecuteNonQuery()
                Return Nothing
            End Using
        End Function

        ''' <summary>A mechanic, the company, the work order settings and one work order; returns its UniqueID.</summary>
        Public Function AddWorkOrder(ByVal taskID As String, ByVal subject As String) As Integer
            Exec(MainConn, "INSERT INTO Employees (Name, Reference) VALUES (?, ?)", "Pat Mechanic", "PATM00001")
            ' Taking MAX(EmployID) right after the insert relies on the row just added having the
            ' highest key.
            Dim mech As Object = Exec(MainConn, "SELECT MAX(EmployID) FROM Employees")
            Dim logo As New MemoryStream
            ' An 8×8 blank bitmap saved as PNG gives the company settings real image bytes for the
            ' logo column.
            Using bmp As New Bitmap(8, 8)
                bmp.Save(logo, Imaging.ImageFormat.Png)
            End Using
            Exec(MainConn, "INSERT INTO MainSettings (Company, Address1, City, Logo) VALUES (?, ?, ?, ?)", "Test Company", "1 Mill Road", "Springfield", logo.ToArray())
            ' NextWO starts at 7. The wizard test expects a new work order's TaskID to end in "-7"
            ' and NextWO to read 8 afterwards.
            Exec(WorkConn, "INSERT INTO WOSettings (NextWO, PMOpts, WOOpts, PM1, PM2, PM3, PM4, Contract1, Contract2, WO1, WO2, WO3, WO4, WO5, WO6) VALUES (7, '11111111100000000000', '11111111100000000000', 'Planned Maintenance', 'Recurring Inspection', 'Recurring Calibration', 'Recurring Mini-PM', 'Contracted PM', 'Contracted Work Order', 'Safety - Imminent Danger', 'Safety - Safety Hazard', 'Safety - Safety Concern', 'Standard Work Order', 'Emergency Repair', 'Urgent Repair')")
            ' Values bind in the order task ID, subject, comments, mechanic ID as Integer, and
            ' today's date. AutoEmailSent starts False so the mark-sent test can see it change.
            Exec(WorkConn, "INSERT INTO WorkOrders (TaskID, WOType, Status, Subject, Comments1, Assign1, StartDate, AutoEmailSent) VALUES (?, 9, 7, ?, ?, ?, ?, False)",
                 taskID, subject, "Loosen the guard and fit the new belt", CInt(mech), Today)
            ' The returned key is the highest UniqueID, that is, the order just inserted.
            Return CInt(Exec(WorkConn, "SELECT MAX(UniqueID) FROM WorkOrders"))
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            ' The timer is stopped first so that no pending action fires once the bench is gone.
            Tick.Stop()
            Tick.Dispose()
            Environment.CurrentDirectory = OldDir
        End Sub
    End Class

    ''' <summary>026 renteZo: printing a work order the way 012 (tile menu, auto e-mail) and 013 call it.</summary>
    <TestFixture, Apartment(Threading.ApartmentState.STA)>
    Public Class PrintWorkOrderTests

        <Test>
        Public Sub PreviewShowsTheWorkOrder()
            Using bench As New PrintBench
                Dim id As Integer = bench.AddWorkOrder("2612-7", "Replace conveyor belt")
                Dim shown As String = Nothing
                ' Captures the text of the preview window's first top-level control. The shown
                ' assertions expect all of the work order's text to be there.
                bench.OnForm("frmPrintPreview", Sub(f) shown = f.Controls(0).Text)
                Dim wo As New renteZo.printWO
                wo.PrintWorkOrder(bench.MainConn, bench.WorkConn, id, renteZo.printWO.pntAction.pPreview, "", False)
                ' If the preview window never opened, shown stays Nothing, and the message lists
                ' what did appear instead.
                Assert.IsNotNull(shown, String.Join(vbLf, bench.Seen))
                StringAssert.Contains("Work Order", shown)
                StringAssert.Contains("2612-7", shown)
                StringAssert.Contains("Replace conveyor belt", shown)
                StringAssert.Contains("Standard Work Order", shown)
                StringAssert.Contains("WORK TO BE PERFORMED", shown)
                StringAssert.Contains("Loosen the guard and fit the new belt", shown)
                StringAssert.Contains("Pat Mechanic", shown)
                StringAssert.Contains("Test Company", shown)
                ' Splitting at the first colon keeps the class name of each entry. One distinct
                ' name means only the preview window appeared, however many ticks logged it. A
                ' logged exception adds its type name and fails this check.
                Assert.AreEqual(1, bench.Seen.Select(Function(s) s.Split(":"c)(0)).Distinct().Count(), String.Join(vbLf, bench.Seen))
            End Using
        End Sub

        ''' <summary>As the auto e-mail does (pSaveTo with the attachment path); a second print in the same
        ''' process, from other databases, must read those databases.</summary>
        <Test>
        Public Sub SaveWritesTheFileTheCallerNames()
            Dim files As New List(Of String)
            ' Both runs use the same task ID, so only the subject tells the two files apart. Each
            ' run has its own bench, folder and databases.
            For Each subject As String In {"First pump check", "Second pump check"}
                Using bench As New PrintBench
                    Dim id As Integer = bench.AddWorkOrder("2612-8", subject)
                    Dim file As String = Path.Combine(bench.WorkDir, "WorkOrder.pdf")
                    Dim wo As New renteZo.printWO
                    wo.PrintWorkOrder(bench.MainConn, bench.WorkConn, id, renteZo.printWO.pntAction.pSaveTo, file, False)
                    Assert.IsTrue(IO.File.Exists(file), String.Join(vbLf, bench.Seen))
                    ' The assertions search the saved file's raw text.
                    Dim text As String = IO.File.ReadAllText(file)
                    StringAssert.Contains(subject, text)
                    StringAssert.Contains("2612-8", text)
                    StringAssert.Contains("Page 1 of 1", text)
                    ' Saving to a file must open no window at all, not even a progress or message
                    ' box.
                    Assert.IsEmpty(bench.Seen)
                End Using
            Next
        End Sub

        ''' <summary>
        ''' As the tile menu's "print today's work orders" and the auto e-mail's print do: straight to the
        ''' printer (the cups-pdf queue), no window.
        ''' </summary>
        <Test>
        Public Sub PrintGoesToThePrinterWithoutAWindow()
            Using bench As New PrintBench
                Dim id As Integer = bench.AddWorkOrder("2612-9", "Grease bearings")
                Dim printed As New PrintedPdfs
                Dim wo As New renteZo.printWO
                wo.PrintWorkOrder(bench.MainConn, bench.WorkConn, id, renteZo.printWO.pntAction.pNoDialog, "", False)
                Assert.IsEmpty(bench.Seen)
                Dim texts As List(Of String) = printed.Texts()
                ' Exactly one printed document is expected from the single print call.
                Assert.AreEqual(1, texts.Count)
                StringAssert.Contains("Grease bearings", texts(0))
                StringAssert.Contains("2612-9", texts(0))
            End Using
        End Sub
    End Class

    ''' <summary>010 DALTATOPreview: the document handed to ShowDocument is the one exported.</summary>
    <TestFixture, Apartment(Threading.ApartmentState.STA)>
    Public Class PreviewTests

        <Test>
        Public Sub ExportSavesThePassedDocument()
            Using bench As New PrintBench
                ' Builds a document holding one two-by-two table, a header row and one data row,
                ' to hand straight to the preview class.
                Dim doc As New C1.C1Preview.C1PrintDocument
                Dim table As New C1.C1Preview.RenderTable
                table.Cells(0, 0).Text = "Part"
                table.Cells(0, 1).Text = "Qty"
                table.Cells(1, 0).Text = "V-belt"
                table.Cells(1, 1).Text = "2"
                doc.Body.Children.Add(table)
                Dim file As String = Path.Combine(bench.WorkDir, "export.pdf")
                ' Save-file dialog windows are answered by typing the target path and pressing
                ' Save.
                bench.OnForm("DialogForm", Sub(f) PickFile(f, file))
                Dim preview As New DALTATOPreview.daltatoPreview
                ' ShowDocument must report success; the file check then shows the passed document,
                ' not some other one, was written.
                Assert.IsTrue(preview.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pExport, ""))
                Assert.IsTrue(IO.File.Exists(file), String.Join(vbLf, bench.Seen))
                ' Expects the exported text to show the data row's two cells joined by " | ".
                StringAssert.Contains("V-belt | 2", IO.File.ReadAllText(file))
            End Using
        End Sub

        ''' <summary>Types the file name into the save dialog and presses its Save button.</summary>
        Friend Shared Sub PickFile(ByVal dialog As Form, ByVal file As String, Optional ByVal shownName As String = "")
            Dim all As New List(Of Control)
            ' The lambda refers to its own variable. This works because walk is assigned before
            ' the first call and the lambda reads the variable only when it runs.
            Dim walk As Action(Of Control) = Sub(c)
                                                 all.Add(c)
                                                 For Each child As Control In c.Controls
                                                     walk(child)
                                                 Next
                                             End Sub
            ' Collects the dialog and all its descendants depth-first, the dialog first.
            walk(dialog)
            ' The exact type test skips ComboBox subclasses. The box picked is the first one whose
            ' text equals shownName, empty by default. First throws if none matches.
            all.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.Text = shownName).Text = file
            ' Ampersands are removed before comparing, so a Save button captioned with a mnemonic
            ' such as "&Save" still matches.
            all.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Save").PerformClick()
        End Sub
    End Class

    ''' <summary>027 zalnoVio: the work order calls of 012 (auto e-mail) and 016 (work order from an issue).</summary>
    <TestFixture, Apartment(Threading.ApartmentState.STA)>
    Public Class ZalnoVioTests

        Private Shared Function Find(ByVal f As Form, ByVal name As String) As Control
            ' Searches all descendants. Indexing the empty result throws if no control has that
            ' name.
            Return f.Controls.Find(name, True)(0)
        End Function

        <Test>
        Public Sub MarkSentSetsTheWorkOrderFlag()
            Using bench As New PrintBench
                Dim id As Integer = bench.AddWorkOrder("2612-3", "Check guards")
                Dim work As New zalnoVio.clsWorkOrders
                ' The flag column is passed by name, so the same call can set other sent flags.
                work.UpdateSentWO(id, "AutoEmailSent", bench.WorkConn)
                Assert.IsTrue(CBool(bench.Exec(bench.WorkConn, "SELECT AutoEmailSent FROM WorkOrders WHERE UniqueID = ?", id)))
                Assert.IsEmpty(bench.Seen)
            End Using
        End Sub

        ''' <summary>The procedure text edited in frmEditProcedure becomes the new work order.</summary>
        <Test>
        Public Sub WizardMakesTheWorkOrderFromTheEditedProcedure()
            Using bench As New PrintBench
                bench.AddWorkOrder("2612-4", "Existing")
                bench.OnForm("frmEditProcedure", Sub(f)
                                                      ' Appends to the procedure text taken from the
                                                      ' wizard's last argument; the expected Comments1
                                                      ' below is that text plus this phrase.
                                                      Find(f, "txtTasks").Text &= " and check the tension"
                                                      CType(Find(f, "btnAccept"), Button).PerformClick()
                                                  End Sub)
                ' The assertions below read the new row through newID, so they rely on the wizard
                ' writing the new key into it.
                Dim newID As Integer = -1
                Dim work As New zalnoVio.clsWorkOrders
                Assert.AreEqual(1, work.ShowWOWizard(bench.WorkConn, bench.MainConn, False, newID, False, "Work Order from Issue: I-12", "Fit the new belt"), String.Join(vbLf, bench.Seen))
                Assert.AreEqual("Work Order from Issue: I-12", bench.Exec(bench.WorkConn, "SELECT Subject FROM WorkOrders WHERE UniqueID = ?", newID))
                Assert.AreEqual("Fit the new belt and check the tension", bench.Exec(bench.WorkConn, "SELECT Comments1 FROM WorkOrders WHERE UniqueID = ?", newID))
                ' The expected TaskID is the current two-digit year and month, then "-" and the
                ' NextWO value of 7 seeded by AddWorkOrder.
                Assert.AreEqual(Format(Now, "yyMM") & "-7", bench.Exec(bench.WorkConn, "SELECT TaskID FROM WorkOrders WHERE UniqueID = ?", newID))
                ' After numbering the new order, the wizard must advance the counter from 7 to 8.
                Assert.AreEqual(8, CInt(bench.Exec(bench.WorkConn, "SELECT NextWO FROM WOSettings")))
            End Using
        End Sub

        ''' <summary>Check Spelling in the procedure editor offers the words not in the shipped word list.</summary>
        <Test>
        Public Sub EditorSpellCheckOffersTheWordsNotInTheList()
            Dim said As String = Nothing
            ' This handler answers every window the wizard opens. The editor gets None and is
            ' driven later; any other window is taken as the spell-check message, and its text is
            ' recorded.
            Using boxes As New UtilsBoxes(Function(f)
                                              If f.GetType().Name = "frmEditProcedure" Then
                                                  ' Clicked outside the timer's tick, so the box it opens is answered by the next tick.
                                                  f.BeginInvoke(New MethodInvoker(Sub()
                                                                                      ' One misspelt word and one correct one, so the
                                                                                      ' message must name only the first.
                                                                                      Find(f, "txtTasks").Text = "Fit the seel and check the seal"
                                                                                      CType(Find(f, "btnCheckSpelling"), Button).PerformClick()
                                                                                      ' Cancelling the editor once the check returns lets
                                                                                      ' the wizard finish.
                                                                                      f.DialogResult = DialogResult.Cancel
                                                                                  End Sub))
                                                  Return DialogResult.None
                                              End If
                                              ' The message text is read from a non-public field
                                              ' by reflection, and the box is then answered OK. If
                                              ' several boxes appear, said holds the last one.
                                              said = CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f))
                                              Return DialogResult.OK
                                          End Function)
                ' Empty connection strings: this path needs no database, only the editor and its
                ' word list.
                Call New zalnoVio.clsWorkOrders().ShowWOWizard("", "", False, 0, False, "Leaking pump", "")
            End Using
            ' Only the word missing from the list is reported; the correctly spelt "seal" is left
            ' out.
            Assert.AreEqual("Not in the dictionary: seel", said)
        End Sub

        ''' <summary>
        ''' In frmSelMechanic a mechanic is edited and a new one added, both saved, and the new one picked;
        ''' called as 016's "create work order from issue" calls the wizard.
        ''' </summary>
        <Test>
        Public Sub WizardAssignsThePickedMechanicAndSavesTheEdits()
            Using bench As New PrintBench
                bench.AddWorkOrder("2612-5", "Existing")
                ' The procedure is accepted unchanged; only the mechanic step matters here.
                bench.OnForm("frmEditProcedure", Sub(f) CType(Find(f, "btnAccept"), Button).PerformClick())
                bench.OnForm("frmSelMechanic", Sub(f)
                                                    ' The form's employee binding source is a non-public
                                                    ' property, read by reflection to edit rows as a
                                                    ' user would.
                                                    Dim bs As BindingSource = CType(f.GetType().GetProperty("bsEmployees", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f), BindingSource)
                                                    Dim nav As DevExpress.XtraEditors.DataNavigator = CType(Find(f, "dataEmployees"), DevExpress.XtraEditors.DataNavigator)
                                                    ' Find returns the row's index in the binding
                                                    ' source; the existing employee's phone is changed
                                                    ' in place.
                                                    CType(bs(bs.Find("Name", "Pat Mechanic")), DataRowView)("MobilePhone") = "555-0199"
                                                    ' Append adds a new row and makes it Current, so the
                                                    ' next two lines fill that new row.
                                                    nav.PerformClick(nav.Buttons.Append)
                                                    CType(bs.Current, DataRowView)("Name") = "Lee Fitter"
                                                    CType(bs.Current, DataRowView)("MobilePhone") = "555-0101"
                                                    ' EndEdit commits the new row before the position
                                                    ' moves.
                                                    nav.PerformClick(nav.Buttons.EndEdit)
                                                    ' Moving to the new row makes it the selected
                                                    ' mechanic when Accept is pressed.
                                                    bs.Position = bs.Find("Name", "Lee Fitter")
                                                    CType(Find(f, "btnAccept"), Button).PerformClick()
                                                End Sub)
                Dim newID As Integer = -1
                Dim work As New zalnoVio.clsWorkOrders
                Assert.AreEqual(1, work.ShowWOWizard(bench.WorkConn, bench.MainConn, True, newID, False, "Noisy gearbox", ""), String.Join(vbLf, bench.Seen))
                ' The new employee's key, as saved to the main database, is expected as the work
                ' order's first assignee.
                Dim lee As Integer = CInt(bench.Exec(bench.MainConn, "SELECT EmployID FROM Employees WHERE Name = 'Lee Fitter'"))
                Assert.AreEqual(lee, CInt(bench.Exec(bench.WorkConn, "SELECT Assign1 FROM WorkOrders WHERE UniqueID = ?", newID)))
                Assert.AreEqual("555-0101", bench.Exec(bench.MainConn, "SELECT MobilePhone FROM Employees WHERE EmployID = ?", lee))
                Assert.AreEqual("555-0199", bench.Exec(bench.MainConn, "SELECT MobilePhone FROM Employees WHERE Name = 'Pat Mechanic'"))
                ' No message box may appear during the edits or the save.
                Assert.IsFalse(bench.Seen.Any(Function(s) s.StartsWith("MessageBoxForm")), String.Join(vbLf, bench.Seen))
            End Using
        End Sub
    End Class

End Namespace
