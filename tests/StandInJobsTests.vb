Imports System.IO
Imports System.Reflection
Imports NUnit.Framework

Namespace Tests

    ''' <summary>
    ''' Jobs that rest on the stand-ins (DevExpress, C1Preview, MailBee), worked through the modules'
    ''' own screens on fresh databases (with the start-up updates) in a temp working folder; their
    ''' dialogs are answered by a timer as a user would.
    ''' </summary>
    <TestFixture, Apartment(Threading.ApartmentState.STA)>
    Public Class StandInJobs

        Private OldDir As String
        ''' <summary>
        ''' Connection strings by database name, made anew for each test in SetUp.
        ''' </summary>
        Private Conn As Dictionary(Of String, String)

        <SetUp>
        Public Sub MakeDatabases()
            OldDir = Environment.CurrentDirectory
            Dim work As String = UtilsBoxes.NewWorkFolder()
            Conn = JetTestDb.ProgramDbs(work, "BellaVel")
            ' As the module programs after GetMCSet: the settings' databases.
            BellaVel.modGeneralFunctions.connMain = Conn("MCMain")
            BellaVel.modGeneralFunctions.connWork = Conn("MCWork")
            BellaVel.modGeneralFunctions.connBuy = Conn("ZalroZa")
            BellaVel.modGeneralFunctions.connSafety = Conn("BellaVel")
            zalsaRex.modLookups.connMain = Conn("MCMain")
            zalsaRex.modLookups.connWork = Conn("MCWork")
            zalsaRex.modLookups.connBuy = Conn("ZalroZa")
            zalsaRex.modLookups.connIssues = Conn("IxreRix")
            ' modProperties is reached by reflection through the assembly of frmMainProperties.
            ' The name swap maps connMain to MCMain and connWork to MCWork.
            For Each name As String In {"connMain", "connWork"}
                GetType(BelmeTec.frmMainProperties).Assembly.GetType("BelmeTec.modProperties").GetField(name).SetValue(Nothing, Conn(name.Replace("conn", "MC")))
            Next
        End Sub

        <TearDown>
        Public Sub LeaveWorkFolder()
            ' The tests never close the forms they open with Shown, so every open form is disposed
            ' here to keep one test's windows out of the next.
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                f.Dispose()
            Next
            Environment.CurrentDirectory = OldDir
        End Sub

        Private Sub Exec(ByVal db As String, ByVal sql As String, ParamArray values() As Object)
            JetTestDb.Exec(Conn(db), sql, values)
        End Sub

        ''' <summary>
        ''' Show returns at once. DoEvents lets the form handle its load and first paint before the
        ''' test clicks on it.
        ''' </summary>
        Private Shared Function Shown(Of T As Form)(ByVal frm As T) As T
            frm.Show()
            Application.DoEvents()
            Return frm
        End Function

        ''' <summary>Runs the action on the window later, so the timer is free to answer what it opens.</summary>
        Private Shared Function Later(ByVal f As Form, ByVal act As Action) As DialogResult
            ' BeginInvoke queues the action on the form's thread and returns at once, so the
            ' caller is not held while the window is opening. The None returned leaves the outcome
            ' to the queued action.
            f.BeginInvoke(act)
            Return DialogResult.None
        End Function

        ''' <summary>The text a message box (a Form under Mono) shows.</summary>
        Private Shared Function BoxText(ByVal f As Form) As String
            ' Reads the private msgbox_text field of the message box form through reflection. A
            ' form without that field makes GetField return Nothing.
            Return CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
        End Function

        <Test>
        Public Sub PurchasingUnderStockClearAllMakesNoRequisition()
            ' One lamp with 1 in stock against a minimum of 5, so it is listed as under stock.
            Exec("MCMain", "INSERT INTO Inventory (PartNo, Description, InStockQty, MinLevel, Reorder, OnOrder) VALUES (?, ?, 1, 5, 10, False)", "L-1", "Lamp")
            Dim said As New List(Of String)
            Using boxes As New UtilsBoxes(Function(f)
                                              ' Every window other than the under-stock list is
                                              ' taken as a message box: its text is kept and Yes
                                              ' answers it.
                                              If f.Name <> "frmUnderStock" Then said.Add(BoxText(f)) : Return DialogResult.Yes
                                              Return Later(f, Sub()
                                                                  ' Clear All, then Create Requisition, with nothing
                                                                  ' selected. The checks below expect the warning and
                                                                  ' no Purchase rows.
                                                                  Click(f, "rbClearAll")
                                                                  Click(f, "rbCreateRequistion")
                                                                  f.DialogResult = DialogResult.Cancel
                                                              End Sub)
                                          End Function)
                Click(Shown(New ElleRia.frmMainPurchase()), "rbUnderStock")
            End Using
            StringAssert.StartsWith("You do not have any items selected", said.First())
            ' Purchase is in the ZalroZa database, the one given to connBuy.
            Assert.AreEqual(0, JetTestDb.Query(Conn("ZalroZa"), "SELECT * FROM Purchase").Rows.Count)
        End Sub

        <Test>
        Public Sub PropertiesNotesReportFileHoldsTheNotes()
            ' The notes are stored as RTF. The check looks for the plain words in the exported
            ' file.
            Exec("MCMain", "INSERT INTO Properties (Description, Notes) VALUES (?, ?)", "Harbour House", "{\rtf1\ansi Roof checked\par}")
            Dim file As String = Path.Combine(Environment.CurrentDirectory, "notes.txt")
            Using boxes As New UtilsBoxes(Function(f)
                                              ' The preview's document is exported to notes.txt
                                              ' instead of being viewed, and Cancel then closes
                                              ' the preview.
                                              DirectCast(Part(f, "C1PrintDocument1"), C1.C1Preview.C1PrintDocument).Export(file)
                                              Return DialogResult.Cancel
                                          End Function)
                Click(Shown(New BelmeTec.frmMainProperties()), "rbPrintNotes")
                ' Print Preview must be the only window the command opens.
                Assert.AreEqual({"Print Preview"}, boxes.Captions.ToArray())
            End Using
            StringAssert.Contains("Roof checked", IO.File.ReadAllText(file))
        End Sub

        ''' <summary>The buttons and check boxes of a window that do not show whole inside it and their parent.</summary>
        Private Shared Function CutOff(ByVal f As Form) As IEnumerable(Of String)
            ' A button or check box is counted when it is not wholly inside its parent's client
            ' area. It is also counted when its screen rectangle, mapped back to the form, leaves
            ' the form's client area. Each is named as form name, dot, text.
            Return AllControls(f).OfType(Of ButtonBase)().Where(Function(b) b.Visible AndAlso Not (b.Parent.ClientRectangle.Contains(b.Bounds) AndAlso
                f.ClientRectangle.Contains(f.RectangleToClient(b.RectangleToScreen(b.ClientRectangle))))).Select(Function(b) f.Name & "." & b.Text)
        End Function

        <Test>
        Public Sub DialogsShowAllTheirButtonsInsideTheirWindows()
            Exec("MCMain", "INSERT INTO Inventory (PartNo, Description) VALUES (?, ?)", "B-7", "Bearing")
            Exec("MCMain", "INSERT INTO Employees (Name) VALUES (?)", "Jo Buyer")
            Exec("IxreRix", "INSERT INTO Issues (IssueType, Reference, Issue) VALUES (0, 'R-12', 'Oil leak')")
            Dim cut As New List(Of String)
            Using boxes As New UtilsBoxes(Function(f)
                                              ' Measured on every dialog as it comes up, before it
                                              ' is answered.
                                              cut.AddRange(CutOff(f))
                                              ' Print Setup is left by its own Close button.
                                              If f.Name = "frmPrintSetup" Then Return Later(f, Sub() Click(f, "btnClose"))
                                              Return DialogResult.Cancel
                                          End Function)
                Click(Shown(New ElleRia.frmMainPurchase()), "rbEmployeeDB")
                Click(Shown(New IxreRix.frmMainIssues()), "rbAssigmentRange")
                Click(Shown(New LanbeRex.frmMainParts()), "btnAddGroup")
                Dim reports = Shown(New Reports.frmMCReports())
                ' The link handlers are run by name with no sender and no event args.
                UtilsBoxes.Run(reports, "nbSSPreview_LinkClicked1", Nothing, Nothing)
                UtilsBoxes.Run(reports, "nbSnapDataSource_LinkClicked", Nothing, Nothing)
                ' One caption per command, in the order the dialogs appeared.
                Assert.AreEqual({"Mechanics and Employees", "Date Selection", "Parts Groups", "Print Setup", "Data Source Connection"}, boxes.Captions.ToArray())
                Assert.IsTrue(reports.Enabled, "the Reports window takes input again after Print Setup's Close")
            End Using
            Assert.IsEmpty(cut, String.Join(", ", cut))
        End Sub

        Private Function NewSpreadsheetReport() As Reports.frmMCReports
            Dim main = Shown(New Reports.frmMCReports())
            Using boxes As New UtilsBoxes(Function(f)
                                              ' The data-source dialog gets MCMain in its
                                              ' connection box and the query in its Tag, then is
                                              ' answered OK.
                                              DirectCast(Part(f, "txtConnection"), Control).Text = Conn("MCMain")
                                              f.Tag = "SELECT Inventory.PartNo, Inventory.Description FROM Inventory ORDER BY Inventory.PartNo"
                                              Return DialogResult.OK
                                          End Function)
                UtilsBoxes.Run(main.ucSSReports, "rbNewReport_ItemClick", Nothing, Nothing)
            End Using
            Return main
        End Function

        <Test>
        Public Sub ReportsSpreadsheetShowsTheValueOfEveryCell()
            Exec("MCMain", "INSERT INTO Inventory (PartNo, Description) VALUES (?, ?)", "A-1", "Valve")
            ' The single DataGridView found anywhere inside the SS1 control.
            Dim grid As DataGridView = AllControls(DirectCast(Part(NewSpreadsheetReport().ucSSReports, "SS1"), Control)).OfType(Of DataGridView)().Single()
            Dim wait As Date = Now.AddSeconds(5)
            ' Pumps messages for up to five seconds until the grid has at least two rows: the
            ' header and the record.
            While grid.RowCount < 2 AndAlso Now < wait
                Application.DoEvents()
            End While
            Using bmp As New Bitmap(grid.Width, grid.Height)
                grid.DrawToBitmap(bmp, New Rectangle(Point.Empty, grid.Size))
                ' Column 0 of row 1, the row of the A-1 record.
                Dim cell As Rectangle = grid.GetCellDisplayRectangle(0, 1, False)
                Dim dark As Integer = 0
                For x As Integer = cell.Left To cell.Right - 1
                    For y As Integer = cell.Top To cell.Bottom - 1
                        ' Counts dark pixels (brightness under 0.4) in that cell's area. More than
                        ' 10 means the text was drawn, not only stored as a value.
                        If bmp.GetPixel(x, y).GetBrightness() < 0.4 Then dark += 1
                    Next
                Next
                Assert.AreEqual("A-1", grid(0, 1).Value)
                Assert.Greater(dark, 10, "the text A-1 is drawn in its cell")
            End Using
        End Sub

        <Test>
        Public Sub ReportsChartCommandsRunTheWizardPreviewAndExport()
            Dim main = Shown(New Reports.frmMCReports())
            Dim nav = DirectCast(Part(main, "NavBarControl1"), DevExpress.XtraNavBar.NavBarControl)
            ' The Charts group is made active, and DoEvents lets the switch take effect before the
            ' chart user control is used.
            nav.ActiveGroup = DirectCast(Part(main, "barCharts"), DevExpress.XtraNavBar.NavBarGroup)
            Application.DoEvents()
            Dim charts As Object = Part(main, "ucCharts")
            Dim chart = DirectCast(Part(charts, "Chart1"), DevExpress.XtraCharts.ChartControl)
            ' A known series with one bar point of 3 gives the wizard, preview and export
            ' something to draw.
            chart.Series.Clear()
            chart.Series.Add(New DevExpress.XtraCharts.Series("Qty", DevExpress.XtraCharts.ViewType.Bar))
            chart.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("A-1", 3.0))
            Dim png As String = Path.Combine(Environment.CurrentDirectory, "Chart.png")
            Using boxes As New UtilsBoxes(Function(f)
                                              ' The wizard's one combo box is set to Pie before
                                              ' OK. The assert at the end checks that the series
                                              ' took that view type.
                                              If f.Text = "Chart Wizard" Then f.Controls.OfType(Of ComboBox)().Single().SelectedItem = "Pie"
                                              If f.Text = "Print Preview" Then Return DialogResult.Cancel
                                              If f.Text = "Chart Wizard" Then Return DialogResult.OK
                                              ' Any other window is taken as the save dialog. Its
                                              ' private owner field gives the FileDialog, which is
                                              ' answered with the PNG path.
                                              Return UtilsBoxes.Choose(DirectCast(f.GetType().GetField("owner", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), FileDialog), png)
                                          End Function)
                For Each item As String In {"RunWizardChartItem1", "PrintPreviewChartItem1", "ExportToPNGChartItem1"}
                    ' An empty caption fails here, with the item named in the message, before the
                    ' item is clicked.
                    Assert.AreNotEqual("", DirectCast(Part(charts, item), DevExpress.XtraBars.BarItem).Caption, item)
                    Click(charts, item)
                Next
                ' One dialog per item: wizard, preview and save.
                Assert.AreEqual(3, boxes.Captions.Count, String.Join(", ", boxes.Captions))
            End Using
            Assert.AreEqual(DevExpress.XtraCharts.ViewType.Pie, chart.Series(0).ViewType)
            Assert.IsTrue(IO.File.Exists(png))
        End Sub

        <Test>
        Public Sub IssuesMailWorkAssignmentTwice()
            Exec("IxreRix", "INSERT INTO Issues (IssueType, Reference, Issue) VALUES (0, 'R-12', 'Oil leak')")
            ' The sink listens on a free port for 60 seconds. The mail account below points at it.
            Using sink As New SmtpSink(60)
                Exec("MCMain", "INSERT INTO MainSettings (Company, UseOutlook) VALUES (?, ?)", "Test Co", False)
                ' Plain SMTP on loopback: no SPA, no SSL, and an empty user and password.
                Exec("MCMain", "INSERT INTO MailAccts (UserName, UserEmail, SmtpServer, SmtpPort, SmtpUseSPA, SSLType, SPAUser, SPAPass) VALUES (?, ?, ?, ?, ?, ?, ?, ?)",
                     "Plant Office", "office@plant.example", "127.0.0.1", sink.Port, False, "None", "", "")
                Dim frm = Shown(New IxreRix.frmMainIssues())
                Using boxes As New UtilsBoxes(Function(f)
                                                  ' Other boxes are answered OK. The mail writer gets
                                                  ' an address, and its Send handler is run by name
                                                  ' once the writer has opened.
                                                  If f.Name <> "frmMailWriter" Then Return DialogResult.OK
                                                  Return Later(f, Sub()
                                                                      DirectCast(Part(f, "txtMailTo"), Control).Text = "crew@plant.example"
                                                                      UtilsBoxes.Run(f, "btnSend_Click", Nothing, EventArgs.Empty)
                                                                  End Sub)
                                              End Function)
                    Click(frm, "rbMailAssignment")
                    ' A second time, to check that the next mail also goes out and still carries
                    ' the attachment.
                    Click(frm, "rbMailAssignment")
                End Using
                Assert.AreEqual(2, sink.Messages.Count)
                ' Messages(1) is the second mail. Its raw text is searched for the attachment's
                ' name.
                StringAssert.Contains("Assignment.pdf", sink.Messages(1).Data)
            End Using
        End Sub

        ''' <summary>Safety's incident register as the program starts it (its main window's default instance).</summary>
        Private Shared Function SafetyRegister() As BellaVel.ucIncidents
            ' The My.Forms default instances are read by reflection from the BellaVel assembly, so
            ' the test gets the same frmBellaVel the program would show.
            Dim forms = GetType(BellaVel.frmBellaVel).Assembly.GetType("BellaVel.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Nothing)
            Return DirectCast(Part(Shown(DirectCast(Part(forms, "frmBellaVel"), BellaVel.frmBellaVel)), "ucIncidents"), BellaVel.ucIncidents)
        End Function

        Private Sub AddIncident()
            ' The zeros fill the numeric columns. The shift "Night" is what the search below
            ' matches.
            Exec("BellaVel", "INSERT INTO Incidents (Reference, EmployName, Shift, IncDate, IncType, WorkStatus, TreatmentType, JobProcedures, Serverity, Probability) VALUES (?, ?, ?, ?, 0, 0, 0, 0, 0, 0)",
                 "2612-1", "Ann Smith", "Night", New Date(2026, 3, 2))
        End Sub

        <Test>
        Public Sub SafetySearchShowsOnlyMatchingIncidents()
            AddIncident()
            Dim reg = SafetyRegister()
            Dim grid = DirectCast(Part(reg, "GridControl1"), DevExpress.XtraGrid.GridControl)
            Click(reg, "rbFind")
            ' "Night" matches the incident and leaves one row visible. "Boris" matches nothing and
            ' leaves none.
            For Each search As String In {"Night", "Boris"}
                grid.Controls.OfType(Of TextBox)().Single().Text = search
                ' Rows hidden by the search stay in Table.Rows, so only the visible ones are
                ' counted.
                Assert.AreEqual(If(search = "Night", 1, 0), grid.Table.Rows.Cast(Of DataGridViewRow)().Count(Function(r) r.Visible), search)
            Next
        End Sub

        <Test>
        Public Sub SafetyGridPrintPreviewsAndPrintsTheRegister()
            AddIncident()
            Dim reg = SafetyRegister()
            Dim text As String = ""
            Dim printed As New PrintedPdfs
            Using boxes As New UtilsBoxes(Function(f)
                                              If f.Text <> "Print Preview" Then Return DialogResult.OK
                                              ' Read while the preview is still open.
                                              text = AllControls(f).OfType(Of C1.Win.C1Preview.C1PrintPreviewControl)().Single().Text
                                              Return Later(f, Sub()
                                                                  ' The first toolstrip item prints, then the preview
                                                                  ' is cancelled. The printed text is checked below
                                                                  ' for the same record.
                                                                  AllControls(f).OfType(Of ToolStrip)().Single().Items(0).PerformClick()
                                                                  f.DialogResult = DialogResult.Cancel
                                                              End Sub)
                                          End Function)
                Click(reg, "rbGridPrint")
                Assert.AreEqual({"Print Preview"}, boxes.Captions.ToArray())
            End Using
            StringAssert.Contains("2612-1", text)
            StringAssert.Contains("Ann Smith", text)
            Dim texts As String = String.Join(vbLf, printed.Texts())
            StringAssert.Contains("2612-1", texts)
            StringAssert.Contains("Ann Smith", texts)
        End Sub

    End Class

End Namespace
