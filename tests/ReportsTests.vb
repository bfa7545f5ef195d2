Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports System.Threading

Namespace Tests

    ''' <summary>
    ''' The Reports program (022): its main window as Reports.exe opens it, on a small Jet database
    ''' in a temp working folder, driven through the spreadsheet report's ribbon handlers with the
    ''' wizard and file dialogs answered by a timer.
    ''' </summary>
    <TestFixture, Apartment(ApartmentState.STA)>
    Public Class ReportsProgram

        ''' <summary>
        ''' OldDir keeps the working directory from before SetUp so TearDown can put it back after
        ''' each test has moved into a new temp folder. Without it, later fixtures would run in the
        ''' last test's folder.
        ''' </summary>
        Private OldDir As String
        ''' <summary>
        ''' Conn is the Jet OLE DB connection string to this test's database. Wizard answers type it
        ''' into connection boxes, and saved setups begin with it.
        ''' </summary>
        Private Conn As String
        ''' <summary>
        ''' Main is a fresh main window for every test, created in SetUp and disposed in TearDown,
        ''' so no form state carries from one test into the next.
        ''' </summary>
        Private Main As Reports.frmMCReports
        ''' <summary>
        ''' The ORDER BY puts 'A-1' ahead of 'B-2' even though 'B-2' is inserted first. Row order in
        ''' the sheet therefore shows whether the report applied the sort.
        ''' </summary>
        Private Const Sql As String = "SELECT Parts.PartNo, Parts.Qty FROM Parts ORDER BY Parts.PartNo"

        <SetUp>
        Public Sub Start()
            ' Read before NewWorkFolder changes the current directory, or the folder to restore
            ' would be lost.
            OldDir = Environment.CurrentDirectory
            ' Every path below, the database included, is built from Environment.CurrentDirectory,
            ' so all files land in the folder this call leaves current.
            UtilsBoxes.NewWorkFolder()
            Dim db As String = Path.Combine(Environment.CurrentDirectory, "Reports.mdb")
            ' The database must exist before the Parts table can be created in it. The assert
            ' stops the test here if CreateDatabase returns False.
            Assert.IsTrue(selveZa.modCreateDatabase.CreateDatabase(db, "MCMain"))
            Conn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & db
            Using cn As New OleDbConnection(Conn)
                cn.Open()
                ' Parts holds text part numbers of up to 20 characters and integer quantities.
                ' Each command is created and run in one statement.
                Call New OleDbCommand("CREATE TABLE Parts (PartNo TEXT(20), Qty INTEGER)", cn).ExecuteNonQuery()
                ' B-2 goes in before A-1, so an unsorted read lists B-2 first. Tests that expect
                ' A-1 in the first data row depend on the ORDER BY in Sql.
                Call New OleDbCommand("INSERT INTO Parts (PartNo, Qty) VALUES ('B-2', 7)", cn).ExecuteNonQuery()
                Call New OleDbCommand("INSERT INTO Parts (PartNo, Qty) VALUES ('A-1', 3)", cn).ExecuteNonQuery()
            End Using
            ' The window is built only once the data is in place. DoEvents lets the messages
            ' queued by Show be handled before any test touches the controls.
            Main = New Reports.frmMCReports()
            Main.Show()
            Application.DoEvents()
        End Sub

        <TearDown>
        Public Sub Finish()
            ' Main is Nothing if the window was never created. The current directory is restored
            ' either way.
            If Main IsNot Nothing Then Main.Dispose()
            Environment.CurrentDirectory = OldDir
        End Sub

        ''' <summary>A Friend member of a program's control or form.</summary>
        Private Shared Function Member(ByVal target As Object, ByVal name As String) As Object
            ' Looks for a property first and then a field, public or not. This reaches designer
            ' controls, which VB wraps in properties when they are declared WithEvents. A name
            ' that is neither makes GetField return Nothing, and the GetValue call then throws.
            Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
            Dim p As PropertyInfo = target.GetType().GetProperty(name, flags)
            If p IsNot Nothing Then Return p.GetValue(target)
            Return target.GetType().GetField(name, flags).GetValue(target)
        End Function

        ''' <summary>
        ''' Every spreadsheet-report ribbon handler is run against this control, which the main
        ''' window holds as ucSSReports.
        ''' </summary>
        Private ReadOnly Property Report As Reports.ExcelReports
            Get
                Return Main.ucSSReports
            End Get
        End Property

        Private Function Sheet() As DevExpress.Spreadsheet.Worksheet
            ' Goes through the non-public SS1 member to its document and takes the first
            ' worksheet. Every report check reads from this one sheet.
            Return CType(Member(Report, "SS1"), DevExpress.XtraSpreadsheet.SpreadsheetControl).Document.Worksheets(0)
        End Function

        Private Function Cell(ByVal row As Integer, ByVal col As Integer) As DevExpress.Spreadsheet.Cell
            ' Both indexes are zero-based, row first. Cell(0, 0) is the header of the first
            ' column; Cell(1, 0) is the first data row.
            Return Sheet().Cells(row, col)
        End Function

        ''' <summary>The wizard as the user leaves it: a connection and the SQL it built, then OK.</summary>
        Private Function Wizard(ByVal f As Form) As DialogResult
            ' Any other form is answered OK untouched, so only the wizard is filled in.
            If f.Name <> "frmRptWizard" Then Return DialogResult.OK
            ' The wizard is left holding Conn in its connection box and Sql in its Tag, then
            ' answered OK without any of its own buttons being pressed.
            CType(Member(f, "txtConnection"), Control).Text = Conn
            f.Tag = Sql
            Return DialogResult.OK
        End Function

        Private Sub NewReport()
            ' The Using block limits the answers to the time the handler runs. Run calls the named
            ' ribbon handler on Report with Nothing as sender and event args.
            Using boxes As New UtilsBoxes(AddressOf Wizard)
                UtilsBoxes.Run(Report, "rbNewReport_ItemClick", Nothing, Nothing)
            End Using
        End Sub

        <Test>
        Public Sub ReportsOpensOnSpreadsheetReports()
            ' Checked straight after SetUp, with no handler run.
            Assert.IsTrue(Main.Visible)
            Assert.IsInstanceOf(Of Reports.ExcelReports)(Report)
            ' When the window opens, the spreadsheet report control sits in GroupControl1, the
            ' same host the charts view uses after switching.
            Assert.AreSame(Member(Main, "GroupControl1"), Report.Parent)
        End Sub

        <Test>
        Public Sub ReportsWizardMakesSpreadsheetReport()
            NewReport()
            ' Row 0 holds the column names in bold. Rows 1 and 2 hold the data in the SQL's order:
            ' A-1 (qty 3), then B-2.
            Assert.AreEqual("PartNo", Cell(0, 0).Value)
            Assert.AreEqual("Qty", Cell(0, 1).Value)
            Assert.IsTrue(Cell(0, 0).Font.Bold)
            Assert.AreEqual("A-1", Cell(1, 0).Value)
            Assert.AreEqual("3", Cell(1, 1).Value)
            Assert.AreEqual("B-2", Cell(2, 0).Value)
        End Sub

        <Test>
        Public Sub ReportsSetupFileSavedAndOpened()
            NewReport()
            ' The .rps setup file goes in the test's own work folder.
            Dim rps As String = Path.Combine(Environment.CurrentDirectory, "Parts.rps")
            ' Every form shown during the save gets the report's SaveDialog answered with the rps
            ' path through Choose.
            Using boxes As New UtilsBoxes(Function(f) UtilsBoxes.Choose(CType(Member(Report, "SaveDialog"), FileDialog), rps))
                UtilsBoxes.Run(Report, "rbSaveSetup_ItemClick", Nothing, Nothing)
            End Using
            ' A setup file is the connection string, the SQL and the word Report joined by "|",
            ' for example "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=…\Reports.mdb|SELECT …
            ' ORDER BY Parts.PartNo|Report".
            Assert.AreEqual(Conn & "|" & Sql & "|Report", File.ReadAllText(rps))
            ' Opening it runs the setup back through the wizard, which rebuilds the SQL from its fields.
            Dim rebuilt As String = Nothing
            ' Two kinds of form come up. For the wizard, its own Accept handler is run, the SQL it
            ' rebuilt is taken from Tag, and DialogResult.None is returned. Every other form gets
            ' the open dialog answered with the rps path.
            Using boxes As New UtilsBoxes(Function(f)
                                              If f.Name = "frmRptWizard" Then
                                                  UtilsBoxes.Run(f, "btnAccept_Click", f, EventArgs.Empty)
                                                  rebuilt = CStr(f.Tag)
                                                  Return DialogResult.None
                                              End If
                                              Return UtilsBoxes.Choose(CType(Member(Report, "OpenDialog"), FileDialog), rps)
                                          End Function)
                ' OpenSetup is called directly rather than through a ribbon handler.
                Report.OpenSetup()
            End Using
            ' The rebuilt SQL must match the saved text exactly, ORDER BY included.
            Assert.AreEqual(Sql, rebuilt)
            ' B-2 in the second data row shows that the reopened report kept the sort.
            Assert.AreEqual("B-2", Cell(2, 0).Value)
        End Sub
        <Test>
        Public Sub ReportsSetupWithoutSortReopens()
            ' Saved setups that end at the table, or at a criterion whose text holds an apostrophe, or name fields without their table.
            For Each saved As String In {"SELECT Parts.PartNo, Parts.Qty FROM Parts", "SELECT Parts.PartNo, Parts.Qty FROM Parts WHERE Parts.PartNo <> 'O''Ring'", "SELECT PartNo, Qty FROM Parts"}
                ' Each pass rewrites the same Saved.rps in the connection|SQL|Report layout that
                ' rbSaveSetup writes.
                Dim rps As String = Path.Combine(Environment.CurrentDirectory, "Saved.rps")
                File.WriteAllText(rps, Conn & "|" & saved & "|Report")
                Dim rebuilt As String = Nothing
                ' chosen makes sure only the first non-wizard form gets the open dialog answer. A
                ' second one would reopen the file.
                Dim chosen As Boolean = False
                Using boxes As New UtilsBoxes(Function(f)
                                                  If f.Name = "frmRptWizard" Then
                                                      UtilsBoxes.Run(f, "btnAccept_Click", f, EventArgs.Empty)
                                                      rebuilt = CStr(f.Tag)
                                                      Return DialogResult.None
                                                  End If
                                                  ' The open dialog comes first; any later box is answered OK.
                                                  If chosen Then Return DialogResult.OK
                                                  ' Set before answering, so any box raised after the
                                                  ' dialog falls to the OK branch.
                                                  chosen = True
                                                  Return UtilsBoxes.Choose(CType(Member(Report, "OpenDialog"), FileDialog), rps)
                                              End Function)
                    Report.OpenSetup()
                End Using
                ' The round trip must not change the text: no ORDER BY is added, the doubled
                ' apostrophe in 'O''Ring' survives, and unqualified field names stay unqualified.
                Assert.AreEqual(saved, rebuilt)
            Next
            ' Checked once, after the last pass, which has no ORDER BY. B-2, inserted first, is
            ' expected in the first data row.
            Assert.AreEqual("B-2", Cell(1, 0).Value)
        End Sub
        <Test>
        Public Sub ReportsChartFromSelection()
            NewReport()
            ' The range from left 0, top 0 to right 1, bottom 2 is A1:B3, the header row plus both
            ' data rows. It is added to the sheet's selection before the chart handler runs.
            Dim ws As DevExpress.Spreadsheet.Worksheet = Sheet()
            ' Headers and both rows, part numbers and quantities, selected.
            ws.GetSelectedRanges().Add(ws.Range.FromLTRB(0, 0, 1, 2))
            Dim points As String = Nothing
            Using boxes As New UtilsBoxes(Function(f)
                                              ' The chart form is the only form expected.
                                              ' DirectCast throws if a different form comes first,
                                              ' which fails the test.
                                              Dim chart As DevExpress.XtraCharts.ChartControl = DirectCast(f, BellaVel.frmChart).Chart1
                                              ' Points from all series are flattened, each becomes
                                              ' "argument=value", and they are joined by ";". With
                                              ' this data the result is "A-1=3;B-2=7".
                                              points = String.Join(";", chart.Series.Cast(Of DevExpress.XtraCharts.Series)().SelectMany(Function(x) x.Points).Select(Function(p) p.Argument & "=" & p.Value))
                                              Return DialogResult.OK
                                          End Function)
                UtilsBoxes.Run(Report, "rbCreateChart_ItemClick", Nothing, Nothing)
                ' Captions records the forms answered, so exactly one means the chart form was the
                ' only box shown.
                Assert.AreEqual(1, boxes.Captions.Count)
            End Using
            Assert.AreEqual("A-1=3;B-2=7", points)
        End Sub
        <Test>
        Public Sub ReportsExportPdfAndHtml()
            NewReport()
            Dim pdf As String = Path.Combine(Environment.CurrentDirectory, "Parts.pdf")
            Dim html As String = Path.Combine(Environment.CurrentDirectory, "Parts.html")
            ' The save dialog takes a new file name; opening the file afterwards may report that no viewer is there.
            Using boxes As New UtilsBoxes(Function(f) If(f.Text = "Launch Error", DialogResult.OK, UtilsBoxes.Choose(CType(Member(Report, "SaveDialog"), FileDialog), pdf)))
                ' The PDF export runs through the main window's navbar link rather than the report
                ' ribbon. A "Launch Error" box is answered OK; every other form gets the pdf path.
                UtilsBoxes.Run(Main, "nbSSExportPDF_LinkClicked1", Nothing, Nothing)
            End Using
            ' The file is read as plain text, and the B-2 row's two cells must appear separated by
            ' a tab.
            StringAssert.Contains("B-2" & vbTab & "7", File.ReadAllText(pdf))
            ' A folder that can't be written (sysfs, read-only even for root): the failure is shown.
            Using boxes As New UtilsBoxes(Function(f) If(f.Text = "Export PDF", DialogResult.OK, UtilsBoxes.Choose(CType(Member(Report, "SaveDialog"), FileDialog), "/sys/Parts.pdf")))
                ' The save dialog is given a path under /sys. Every box captioned "Export PDF" is
                ' answered OK, and its caption is kept in Captions.
                UtilsBoxes.Run(Main, "nbSSExportPDF_LinkClicked1", Nothing, Nothing)
                Assert.Contains("Export PDF", boxes.Captions)
            End Using
            ' The HTML export runs from the report ribbon, and every form gets the html path.
            Using boxes As New UtilsBoxes(Function(f) UtilsBoxes.Choose(CType(Member(Report, "SaveDialog"), FileDialog), html))
                UtilsBoxes.Run(Report, "rbExportHTML_ItemClick", Nothing, Nothing)
            End Using
            ' The A-1 row must appear as two adjacent td cells, part number then quantity.
            StringAssert.Contains("<td>A-1</td><td>3</td>", File.ReadAllText(html))
        End Sub

        <Test>
        Public Sub ReportsPrintSetupAppliesToSheet()
            NewReport()
            ' This answers the setup form: landscape on (the box is named ckLandscrape), gridlines
            ' off and spinHeight emptied. Its Close handler is run and None is returned, after
            ' which the asserts expect the choices on the sheet.
            Using boxes As New UtilsBoxes(Function(f)
                                              CType(Member(f, "ckLandscrape"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                              CType(Member(f, "ckPrintGrid"), DevExpress.XtraEditors.CheckEdit).Checked = False
                                              ' A fit-to-page box cleared by the user.
                                              CType(Member(f, "spinHeight"), Control).Text = ""
                                              UtilsBoxes.Run(f, "btnClose_Click", f, EventArgs.Empty)
                                              Return DialogResult.None
                                          End Function)
                ' Print setup is reached through the navbar's preview link.
                UtilsBoxes.Run(Main, "nbSSPreview_LinkClicked1", Nothing, Nothing)
            End Using
            ' Both settings are read back from the first worksheet's view and print options.
            Assert.AreEqual(DevExpress.Spreadsheet.PageOrientation.Landscape, Sheet().ActiveView.Orientation)
            Assert.IsFalse(Sheet().PrintOptions.PrintGridlines)
        End Sub
        <Test>
        Public Sub ReportsSpreadsheetFormatting()
            ' The FarPoint report control (in the build, not shown by the main window): bold and Format Cells on a selection.
            Using uc As New Reports.ucSSReports()
                ' The control is built standalone and disposed by the Using block. Its spread
                ' sheet is reached through the non-public fp1 member.
                Dim sheet As FarPoint.Win.Spread.SheetView = CType(Member(uc, "fp1"), FarPoint.Win.Spread.FpSpread).ActiveSheet
                sheet.Cells(0, 0).Text = "Qty"
                ' AddSelection takes row, column, row count and column count, so this selects
                ' A1:B1. Bold on (0, 1) shows the second selected cell was formatted too.
                sheet.AddSelection(0, 0, 1, 2)
                UtilsBoxes.Run(uc, "rbBold_ItemClick", Nothing, Nothing)
                Assert.IsTrue(sheet.GetStyleInfo(0, 1).Font.Bold)
                Using boxes As New UtilsBoxes(Function(f)
                                                  ' The Format Cells form is answered with a yellow
                                                  ' FillColor, ckUseColors ticked, and OK.
                                                  CType(Member(f, "FillColor"), Control).BackColor = Color.Yellow
                                                  CType(Member(f, "ckUseColors"), CheckBox).Checked = True
                                                  Return DialogResult.OK
                                              End Function)
                    UtilsBoxes.Run(uc, "rbFormatCells_ItemClick", Nothing, Nothing)
                End Using
                ' Colours are compared by ARGB because Color equality also compares whether a
                ' colour is named.
                Assert.AreEqual(Color.Yellow.ToArgb(), sheet.Cells(0, 1).BackColor.ToArgb())
                ' AutoSum on one cell is refused (the cell keeps its value); on two cells of a column it sums into the last.
                sheet.Cells(1, 0).Text = "7"
                ' Pass 1 selects only A2. Pass 2 selects A2:A3, two cells of one column.
                For Each rows As Integer In {1, 2}
                    sheet.ClearSelection()
                    sheet.AddSelection(1, 0, rows, 1)
                    Using boxes As New UtilsBoxes(Function(f) DialogResult.OK)
                        UtilsBoxes.Run(uc, "rbAutoSum_ItemClick", Nothing, Nothing)
                        ' One selected cell raises a single "SUM CELLS" box; two cells raise none.
                        Assert.AreEqual(If(rows = 1, {"SUM CELLS"}, New String() {}), boxes.Captions.ToArray())
                    End Using
                Next
                ' A2 keeps the 7 set above through both passes.
                Assert.AreEqual("7", sheet.Cells(1, 0).Text)
                ' The second pass writes the formula into A3, the last selected cell, summing only
                ' the cell above it.
                Assert.AreEqual("=SUM(A2)", sheet.Cells(2, 0).Text)
                ' New Report from the wizard's SQL, whose fields have no table name.
                Using boxes As New UtilsBoxes(Function(f)
                                                  ' This answer does not check the form's name, so any
                                                  ' form shown must have a txtConnection member or
                                                  ' Member throws.
                                                  CType(Member(f, "txtConnection"), Control).Text = Conn
                                                  f.Tag = "SELECT PartNo, Qty FROM Parts"
                                                  Return DialogResult.OK
                                              End Function)
                    ' The handler name is used as the control spells it.
                    UtilsBoxes.Run(uc, "rnNewReport_ItemClick", Nothing, Nothing)
                End Using
                ' fp1 is read again rather than reusing sheet, so a replaced ActiveSheet is also
                ' seen. Without ORDER BY, B-2 (inserted first) is expected in row 1.
                Assert.AreEqual("B-2", CType(Member(uc, "fp1"), FarPoint.Win.Spread.FpSpread).ActiveSheet.Cells(1, 0).Text)
            End Using
        End Sub
        <Test>
        Public Sub ReportsSnapDataSource()
            ' Snap Reports group: Add Data Source with a custom database and the Parts table ticked.
            Dim blankFailed As Exception = Nothing
            ' A second ticked table, whose name holds a space, fails to fill: the user is told.
            JetTestDb.Exec(Conn, "CREATE TABLE [Stock Take] (PartNo TEXT(20))")
            ' Only frmDSConnection is worked; every other box is answered OK and still recorded in
            ' Captions.
            Using boxes As New UtilsBoxes(Function(f)
                                              If f.Name <> "frmDSConnection" Then Return DialogResult.OK
                                              ' Ticking ckUseCustom switches the form to the
                                              ' custom connection text used below.
                                              CType(Member(f, "ckUseCustom"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                              ' The Data Objects page shown first with the custom text still blank lists nothing.
                                              Try
                                                  ' Page 1 is entered while the custom text is still
                                                  ' blank. Any exception is kept in blankFailed, and
                                                  ' the last assert requires there be none.
                                                  CType(Member(f, "TabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPageIndex = 1
                                              Catch ex As Exception
                                                  blankFailed = ex
                                              End Try
                                              ' Back to page 0 to type the connection, then page 1
                                              ' again, so the object list is filled from Conn.
                                              CType(Member(f, "TabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPageIndex = 0
                                              CType(Member(f, "txtConnection"), Control).Text = Conn
                                              CType(Member(f, "TabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPageIndex = 1
                                              Dim list As DevExpress.XtraEditors.CheckedListBoxControl = CType(Member(f, "lstObjects"), DevExpress.XtraEditors.CheckedListBoxControl)
                                              ' Items are matched by value. Parts and Stock Take
                                              ' are ticked; anything else is left alone.
                                              For i As Integer = 0 To list.ItemCount - 1
                                                  If {"Parts", "Stock Take"}.Contains(CStr(list.Items(i).Value)) Then list.Items(i).CheckState = CheckState.Checked
                                              Next
                                              ' Finish is run by the answer itself, and None is
                                              ' returned.
                                              UtilsBoxes.Run(f, "btnFinish_Click", f, EventArgs.Empty)
                                              Return DialogResult.None
                                          End Function)
                UtilsBoxes.Run(Main, "nbSnapDataSource_LinkClicked", Nothing, Nothing)
                ' A box captioned Add Data Source must appear, as the comment above says the
                ' failed Stock Take fill is reported.
                Assert.Contains("Add Data Source", boxes.Captions)
            End Using
            ' Member is applied twice: first for ucSnap on the main window, then for SnapControl1
            ' inside it.
            Dim snap As DevExpress.Snap.SnapControl = CType(Member(Member(Main, "ucSnap"), "SnapControl1"), DevExpress.Snap.SnapControl)
            Dim ds As DataSet = CType(snap.Document.DataSource, DataSet)
            ' Parts is still filled with both rows even though the second table failed.
            Assert.AreEqual(2, ds.Tables("Parts").Rows.Count)
            Assert.IsNull(blankFailed)
        End Sub
        <Test>
        Public Sub ReportsChartDesignerLayoutAndPicture()
            ' Making barCharts the active group switches the view. DoEvents lets the switch finish
            ' before the parent is checked.
            Dim nav As DevExpress.XtraNavBar.NavBarControl = CType(Member(Main, "NavBarControl1"), DevExpress.XtraNavBar.NavBarControl)
            nav.ActiveGroup = CType(Member(Main, "barCharts"), DevExpress.XtraNavBar.NavBarGroup)
            Application.DoEvents()
            Dim charts As Object = Member(Main, "ucCharts")
            ' The charts control now sits in GroupControl1, where the report control was at
            ' startup.
            Assert.AreSame(Member(Main, "GroupControl1"), CType(charts, Control).Parent)
            Dim chart As DevExpress.XtraCharts.ChartControl = CType(Member(charts, "Chart1"), DevExpress.XtraCharts.ChartControl)
            ' The chart is reduced to one bar series with the single point A-1 = 3, so the later
            ' checks can look for that point.
            chart.Series.Clear()
            Dim s As New DevExpress.XtraCharts.Series("Qty", DevExpress.XtraCharts.ViewType.Bar)
            s.Points.Add(New DevExpress.XtraCharts.SeriesPoint("A-1", 3.0))
            chart.Series.Add(s)
            ' The navbar's Export Chart as Picture acts on the chart shown.
            Dim png As String = Path.Combine(Environment.CurrentDirectory, "Chart.png")
            ' An "Export File" box is answered OK. Every other form gets the charts control's
            ' SaveDialog answered with the png path.
            Using boxes As New UtilsBoxes(Function(f) If(f.Text = "Export File", DialogResult.OK, UtilsBoxes.Choose(CType(Member(charts, "SaveDialog"), FileDialog), png)))
                UtilsBoxes.Run(Main, "nbChartExportPicture_LinkClicked1", Nothing, Nothing)
            End Using
            Assert.IsTrue(File.Exists(png))
            Dim chd As String = Path.Combine(Environment.CurrentDirectory, "Parts.chd")
            ' The layout is saved to Parts.chd through the charts control's own ribbon handler.
            Using boxes As New UtilsBoxes(Function(f) UtilsBoxes.Choose(CType(Member(charts, "SaveDialog"), FileDialog), chd))
                UtilsBoxes.Run(charts, "rbSaveLayout_ItemClick", Nothing, Nothing)
            End Using
            ' Clearing first means the point found after opening can only have come from the file.
            chart.Series.Clear()
            Using boxes As New UtilsBoxes(Function(f) UtilsBoxes.Choose(CType(Member(charts, "OpenDialog"), FileDialog), chd))
                UtilsBoxes.Run(charts, "rbOpenLayout_ItemClick", Nothing, Nothing)
            End Using
            ' The restored first point of the first series must be A-1.
            Assert.AreEqual("A-1", chart.Series(0).Points(0).Argument)
            ' Open Layout again, cancelled: the chart stays as it is.
            chart.Series.Clear()
            ' Every form is cancelled, the open dialog included, so no layout is loaded.
            Using boxes As New UtilsBoxes(Function(f) DialogResult.Cancel)
                UtilsBoxes.Run(charts, "rbOpenLayout_ItemClick", Nothing, Nothing)
            End Using
            ' The series cleared just before stays cleared.
            Assert.AreEqual(0, chart.Series.Count)
        End Sub
        <Test>
        Public Sub ReportsWizardChoicesBuildTheReport()
            ' The wizard worked as a user does: table, two fields moved across, first sort, Save and Close.
            Dim built As String = Nothing
            ' The steps follow the order a user takes: connection, table list loaded from Conn,
            ' table picked and its change handler run, columns listed, the two fields moved across
            ' one at a time, sort chosen, then Accept. The finished SQL is read from Tag.
            Using boxes As New UtilsBoxes(Function(f)
                                              CType(Member(f, "txtConnection"), Control).Text = Conn
                                              UtilsBoxes.Run(f, "OpenConnect_ShowTables", Conn)
                                              CType(Member(f, "cboTables1"), Control).Text = "Parts"
                                              UtilsBoxes.Run(f, "cboTables1_SelectedIndexChanged", f, EventArgs.Empty)
                                              UtilsBoxes.Run(f, "SelectColumns")
                                              Dim avail As ListBox = CType(Member(f, "listAvailable"), ListBox)
                                              For Each field As String In {"Parts.PartNo", "Parts.Qty"}
                                                  ' The available list names fields as Table.Field, so
                                                  ' each one is found by that text and selected before
                                                  ' the move handler runs.
                                                  avail.SelectedIndex = avail.Items.IndexOf(field)
                                                  UtilsBoxes.Run(f, "btnSelectOneField_Click", f, EventArgs.Empty)
                                              Next
                                              CType(Member(f, "cboSort1"), Control).Text = "Parts.PartNo"
                                              UtilsBoxes.Run(f, "btnAccept_Click", f, EventArgs.Empty)
                                              built = CStr(f.Tag)
                                              Return DialogResult.None
                                          End Function)
                UtilsBoxes.Run(Report, "rbNewReport_ItemClick", Nothing, Nothing)
            End Using
            ' The SQL built from these choices must equal the one used by every other test.
            Assert.AreEqual(Sql, built)
            ' A-1 first and 7 in row 2, column 1 show the sort and both fields were applied.
            Assert.AreEqual("A-1", Cell(1, 0).Value)
            Assert.AreEqual("7", Cell(2, 1).Value)
        End Sub
        <Test>
        Public Sub ReportsZoomInAndOut()
            NewReport()
            ' Two steps in and one out leave the zoom one step above where it started, and the
            ' assert pins that at 110.
            UtilsBoxes.Run(Report, "rbZoomIn_ItemClick", Nothing, Nothing)
            UtilsBoxes.Run(Report, "rbZoomIn_ItemClick", Nothing, Nothing)
            UtilsBoxes.Run(Report, "rbZoomOut_ItemClick", Nothing, Nothing)
            Assert.AreEqual(110, Sheet().ActiveView.Zoom)
            ' Eight more steps out, from 110, must end on 50 and not lower.
            For i As Integer = 1 To 8
                UtilsBoxes.Run(Report, "rbZoomOut_ItemClick", Nothing, Nothing)
            Next
            Assert.AreEqual(50, Sheet().ActiveView.Zoom)
        End Sub
        <Test>
        Public Sub ReportsReportSavedAndOpened()
            NewReport()
            Dim rxml As String = Path.Combine(Environment.CurrentDirectory, "Parts.rxml")
            ' The report is saved to Parts.rxml through SaveDialog.
            Using boxes As New UtilsBoxes(Function(f) UtilsBoxes.Choose(CType(Member(Report, "SaveDialog"), FileDialog), rxml))
                UtilsBoxes.Run(Report, "rbSaveReport_ItemClick", Nothing, Nothing)
            End Using
            Assert.IsTrue(File.Exists(rxml))
            ' A cell is changed after saving, so the open below has to restore it from the file.
            Cell(1, 0).Value = "changed"
            Using boxes As New UtilsBoxes(Function(f) UtilsBoxes.Choose(CType(Member(Report, "OpenDialog"), FileDialog), rxml))
                UtilsBoxes.Run(Report, "rbOpenReport_ItemClick", Nothing, Nothing)
                ' Only one form is answered while opening.
                Assert.AreEqual(1, boxes.Captions.Count)
            End Using
            ' The changed cell is back to A-1, and the rest of the data is intact.
            Assert.AreEqual("A-1", Cell(1, 0).Value)
            Assert.AreEqual("7", Cell(2, 1).Value)
        End Sub
        <Test>
        Public Sub ReportsPrintPreviewShowsTheReport()
            NewReport()
            ' -1 marks that the preview was never seen. 1 is expected after it has been.
            Dim pages As Integer = -1
            Using boxes As New UtilsBoxes(Function(f)
                                              If f.Text = "Print Preview" Then
                                                  ' Single throws unless the preview holds exactly one
                                                  ' FlowLayoutPanel. Its PictureBoxes are counted as
                                                  ' the pages shown.
                                                  pages = f.Controls.OfType(Of FlowLayoutPanel)().Single().Controls.OfType(Of PictureBox)().Count()
                                                  Return DialogResult.Cancel
                                              End If
                                              ' Posted, so the timer is free to answer the preview it opens.
                                              f.BeginInvoke(New MethodInvoker(Sub()
                                                                                  ' Run after the answer returns: Preview first, which
                                                                                  ' opens the preview the timer answers, then Close on
                                                                                  ' the setup form.
                                                                                  UtilsBoxes.Run(f, "btnPreview_Click", f, EventArgs.Empty)
                                                                                  UtilsBoxes.Run(f, "btnClose_Click", f, EventArgs.Empty)
                                                                              End Sub))
                                              ' None is returned because the posted Close ends the
                                              ' setup form.
                                              Return DialogResult.None
                                          End Function)
                UtilsBoxes.Run(Main, "nbSSPreview_LinkClicked1", Nothing, Nothing)
                ' The first two captions must be the setup form and then its preview, in that
                ' order.
                Assert.AreEqual({"Print Setup", "Print Preview"}, boxes.Captions.Take(2).ToArray())
            End Using
            ' The two-row report previews as one page.
            Assert.AreEqual(1, pages)
        End Sub
        <Test>
        Public Sub ReportsChartWizardAndPreview()
            Dim nav As DevExpress.XtraNavBar.NavBarControl = CType(Member(Main, "NavBarControl1"), DevExpress.XtraNavBar.NavBarControl)
            nav.ActiveGroup = CType(Member(Main, "barCharts"), DevExpress.XtraNavBar.NavBarGroup)
            Application.DoEvents()
            Dim charts As Object = Member(Main, "ucCharts")
            Dim chart As DevExpress.XtraCharts.ChartControl = CType(Member(charts, "Chart1"), DevExpress.XtraCharts.ChartControl)
            chart.Series.Clear()
            Dim s As New DevExpress.XtraCharts.Series("Qty", DevExpress.XtraCharts.ViewType.Bar)
            s.Points.Add(New DevExpress.XtraCharts.SeriesPoint("A-1", 3.0))
            chart.Series.Add(s)
            ' The wizard turns the bars into a pie; the navbar's preview shows the chart shown.
            Using boxes As New UtilsBoxes(Function(f)
                                              ' The wizard's first ComboBox is set to Pie, then
                                              ' OK.
                                              f.Controls.OfType(Of ComboBox)().First().SelectedItem = "Pie"
                                              Return DialogResult.OK
                                          End Function)
                UtilsBoxes.Run(charts, "rbChartWizard_ItemClick", Nothing, Nothing)
            End Using
            ' The existing series changes view type rather than being replaced.
            Assert.AreEqual(DevExpress.XtraCharts.ViewType.Pie, chart.Series(0).ViewType)
            Using boxes As New UtilsBoxes(Function(f) DialogResult.Cancel)
                ' Every form is cancelled, and the only caption recorded must be Print Preview.
                UtilsBoxes.Run(Main, "nbChartPreview_LinkClicked1", Nothing, Nothing)
                Assert.AreEqual({"Print Preview"}, boxes.Captions.ToArray())
            End Using
        End Sub
        <Test>
        Public Sub ReportsSnapSaveAsAndExport()
            Dim nav As DevExpress.XtraNavBar.NavBarControl = CType(Member(Main, "NavBarControl1"), DevExpress.XtraNavBar.NavBarControl)
            ' The barReports group brings up the snap designer.
            nav.ActiveGroup = CType(Member(Main, "barReports"), DevExpress.XtraNavBar.NavBarGroup)
            Application.DoEvents()
            Dim snap As DevExpress.Snap.SnapControl = CType(Member(Member(Main, "ucSnap"), "SnapControl1"), DevExpress.Snap.SnapControl)
            ' The control's text is what both files are checked for below.
            snap.Text = "Parts on hand"
            ' The navbar's Save As and Export run the designer's Save As command; the file type follows the name.
            Dim rtf As String = Path.Combine(Environment.CurrentDirectory, "Parts.rtf")
            ' Each pair holds a navbar handler name and the file it should write. The file type
            ' follows the extension.
            Dim txt As String = Path.Combine(Environment.CurrentDirectory, "Parts.txt")
            For Each pair In {({"nbSnapSaveAs_LinkClicked", rtf}), ({"nbSnapExport_LinkClicked", txt})}
                ' The box's non-public owner field holds the FileDialog to answer, and Choose
                ' gives it this pair's path.
                Using boxes As New UtilsBoxes(Function(f) UtilsBoxes.Choose(CType(f.GetType().GetField("owner", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), FileDialog), pair(1)))
                    UtilsBoxes.Run(Main, pair(0), Nothing, Nothing)
                End Using
            Next
            ' The RTF file must begin with the RTF header and contain the text.
            StringAssert.StartsWith("{\rtf", File.ReadAllText(rtf))
            StringAssert.Contains("Parts on hand", File.ReadAllText(rtf))
            ' The plain-text file holds only the control's text once surrounding whitespace is
            ' trimmed.
            Assert.AreEqual("Parts on hand", File.ReadAllText(txt).Trim())
        End Sub
        <Test>
        Public Sub ReportsHelpOpensTheHelpFile()
            ' No help files ship here, so the launcher's box names the file it was asked to open.
            Dim said As String = ""
            ' The box's caption and its non-public msgbox_text field are joined by a space, so the
            ' file named in the message can be searched.
            Using boxes As New UtilsBoxes(Function(f)
                                              said = f.Text & " " & CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
                                              Return DialogResult.OK
                                          End Function)
                UtilsBoxes.Run(Report, "rbHelp_ItemClick", Nothing, Nothing)
            End Using
            ' Path.Combine uses the platform's separator, so the expected text matches the
            ' operating system the test runs on.
            StringAssert.Contains(Path.Combine("HelpFiles", "Reports and Graphics.pdf"), said)
        End Sub
    End Class
End Namespace
