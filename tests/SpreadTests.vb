Imports System.Data.OleDb
Imports System.IO
Imports ClosedXML.Excel
Imports DevExpress.Spreadsheet
Imports talviRio.clsRpts

Namespace Tests

    ''' <summary>
    ''' 011 talviRio: a spreadsheet report built the way 015's SSInventoryReport builds it (clsRpts on a
    ''' Jet reader), shown, saved as a workbook and read back, and shown as a print preview.
    ''' </summary>
    <TestFixture>
    Public Class SpreadReports
        ''' <summary>
        ''' The directory in use before each test, put back in TearDown. The report's database is
        ''' created relative to the working folder that SetUp sets.
        ''' </summary>
        Private oldDir As String
        Private workDir As String

        <SetUp>
        Public Sub MakeWorkFolder()
            oldDir = Environment.CurrentDirectory
            ' A new folder for each test, so Parts.mdb never already exists when File.Create runs.
            workDir = Path.Combine(Path.GetTempPath(), "spread-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(workDir)
            Environment.CurrentDirectory = workDir
        End Sub

        <TearDown>
        Public Sub LeaveWorkFolder()
            Environment.CurrentDirectory = oldDir
        End Sub

        ''' <summary>The inventory report of 015 (modExcelReports.SSInventoryReport) on two parts, with a shortened column set.</summary>
        Private Shared Function BuildInventoryReport() As talviRio.clsRpts
            ' File.Create makes Parts.mdb in the working folder, and Dispose closes its handle at
            ' once, before the Jet connection opens that file.
            File.Create("Parts.mdb").Dispose()
            Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Parts.mdb")
                cn.Open()
                ' Two parts. P-2 has a NULL description and a price above a thousand, to see how
                ' an empty value and a grouped number come out in the sheet.
                For Each sql As String In {"CREATE TABLE Parts (Reference TEXT(20), Description TEXT(50), UnitPrice DOUBLE)",
                                           "INSERT INTO Parts VALUES ('P-1', 'Bearing', 12.5)", "INSERT INTO Parts VALUES ('P-2', NULL, 1234.5)"}
                    Call New OleDbCommand(sql, cn).ExecuteNonQuery()
                Next
                Dim myReport As New talviRio.clsRpts
                Dim SS1 As Worksheet = myReport.setSpread("Inventory Report", True, False, False, 17)
                myReport.DoColumnWidth(SS1, 0, 16, 170)
                Dim rdr As OleDbDataReader = New OleDbCommand("SELECT * FROM Parts ORDER BY Reference", cn).ExecuteReader
                ' Rows and columns are zero-based, as the read-back checks show. The header goes
                ' on row 2 (sheet row 3), and cRow grows before each record, so P-1 lands on row 3
                ' and P-2 on row 4 (sheet rows 4 and 5).
                Dim cRow As Integer = 2
                Do While rdr.Read
                    ' The header is written only with the first record, so an empty table would
                    ' give no header row.
                    If cRow = 2 Then
                        myReport.DoCell(SS1, cRow, 0, "Reference", True, 10, cColor.cBlack, cAlign.cCntr, 0, 1, cVAlign.cTop)
                        myReport.DoCell(SS1, cRow, 2, "Description", True, 10, cColor.cBlack, cAlign.cCntr, 0, 3, cVAlign.cTop)
                        myReport.DoCell(SS1, cRow, 12, "Unit Cost", True, 10, cColor.cBlack, cAlign.cCntr, 0, 0, cVAlign.cTop)
                        ' Light grey fill and an outside border across columns 0 to 16 (A to Q) of
                        ' the header row, checked on D3.
                        myReport.DoRangeBorderBG(SS1, cRow, 0, cRow, 16, bgColor.bgLightGray, BordPos.bdOutside, BrdStyle.bdSoildThin, BrdColor.cBlack)
                    End If
                    cRow += 1
                    myReport.DoCell(SS1, cRow, 0, myReport.SSFormatVal(rdr, "Reference"), False, 10, cColor.cBlack, cAlign.cCntr, 0, 1, cVAlign.cTop)
                    ' The 3 before cVAlign gives the merge that is read back as C4:F4: column 2
                    ' (C) and three more.
                    myReport.DoCell(SS1, cRow, 2, myReport.SSFormatVal(rdr, "Description"), False, 10, cColor.cBlack, cAlign.cLeft, 0, 3, cVAlign.cTop)
                    myReport.DoCell(SS1, cRow, 12, myReport.SSFormatVal(rdr, "UnitPrice"), False, 10, cColor.cBlack, cAlign.cRght, 0, 0, cVAlign.cTop)
                Loop
                ' Left, bottom and right borders around the block, from the header down to the
                ' last record. Q5's right border and D5's bottom border come from it, while D4 has
                ' no bottom edge between the two records.
                myReport.DoRangeBorderBG(SS1, 2, 0, cRow, 16, bgColor.bgNone, BordPos.bdLeftBottomRight, BrdStyle.bdSoildThin, BrdColor.cBlack)
                ' After two records cRow is 4, so the grid shows 4 + 2 = 6 rows by 18 columns, the
                ' "6x18" the first test expects.
                myReport.DoRowColumnCount(SS1, cRow + 2, 18)
                rdr.Close()
                Return myReport
            End Using
        End Function

        ''' <summary>Runs work on the first shown form of the given kind from a timer while a modal window is up, then closes every open form.</summary>
        Private Shared Function WhileShown(match As Func(Of Form, Boolean), work As Action(Of Form)) As System.Windows.Forms.Timer
            ' The timer ticks every 100 ms and fires only while a message loop runs on this
            ' thread, such as the modal loop of ShowSpread.
            Dim tick As New System.Windows.Forms.Timer With {.Interval = 100}
            Dim count As Integer = 0
            AddHandler tick.Tick, Sub()
                                      count += 1
                                      Dim f As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso match(x))
                                      ' Waits for a visible matching form. After 100 ticks (about
                                      ' ten seconds) with none, it stops anyway and closes the
                                      ' forms so the modal call returns.
                                      If f Is Nothing AndAlso count < 100 Then Return
                                      tick.Stop()
                                      Try
                                          If f IsNot Nothing Then work(f)
                                      Finally
                                          ' A copy of OpenForms is walked, because closing a form
                                          ' changes the collection.
                                          For Each o As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                              o.Close()
                                          Next
                                      End Try
                                  End Sub
            tick.Start()
            ' Handed back so the caller's Using disposes the timer after the modal call returns.
            Return tick
        End Function

        ''' <summary>
        ''' Depth-first search: a control is checked, then its descendants, before its next sibling.
        ''' Returns Nothing when no control is of type T.
        ''' </summary>
        Private Shared Function Find(Of T As Control)(parent As Control) As T
            For Each c As Control In parent.Controls
                If TypeOf c Is T Then Return DirectCast(c, T)
                Dim inner As T = Find(Of T)(c)
                If inner IsNot Nothing Then Return inner
            Next
            Return Nothing
        End Function

        <Test>
        Public Sub SpreadReportShowsAndSavesWorkbook()
            Dim shown As New List(Of String)
            Dim saved As String = Path.Combine(workDir, "Inventory.xlsx")
            Dim report As talviRio.clsRpts = BuildInventoryReport()
            Using WhileShown(Function(x) x.Name = "frmSpread", Sub(f)
                                                        Dim grid As DataGridView = Find(Of DataGridView)(f)
                                                        ' grid(0, 0) holds the title in A1. grid(2, 3) is
                                                        ' column C of sheet row 4, the first record's
                                                        ' description.
                                                        shown.Add(CStr(grid(0, 0).Value))
                                                        shown.Add(CStr(grid(2, 3).Value))
                                                        shown.Add(grid.RowCount & "x" & grid.ColumnCount)
                                                        ' The workbook is saved from the shown control, so
                                                        ' ClosedXML can read back what a user would save.
                                                        Find(Of DevExpress.XtraSpreadsheet.SpreadsheetControl)(f).Document.SaveDocument(saved, DevExpress.Spreadsheet.DocumentFormat.OpenXml)
                                                    End Sub)
                report.ShowSpread(False)
            End Using
            Assert.AreEqual({"Inventory Report", "Bearing", "6x18"}, shown.ToArray())

            Using wb As New XLWorkbook(saved)
                Dim ws As IXLWorksheet = wb.Worksheet(1)
                Assert.AreEqual("Inventory Report", ws.Cell("A1").GetString())
                ' The title is merged across A to R, all 18 columns.
                Assert.AreEqual("A1:R1", ws.Cell("A1").MergedRange().RangeAddress.ToStringRelative())
                Assert.AreEqual("Description", ws.Cell("C3").GetString())
                Assert.AreEqual("C4:F4", ws.Cell("C4").MergedRange().RangeAddress.ToStringRelative())
                ' The price is compared as text, in FormatNumber's two-decimal form for the
                ' current culture.
                Assert.AreEqual(FormatNumber(1234.5, 2), ws.Cell("M5").GetString())
                ' P-2's NULL description comes out as a single space.
                Assert.AreEqual(" ", ws.Cell("C5").GetString())
                Assert.AreEqual(Color.LightGray.ToArgb(), ws.Cell("D3").Style.Fill.BackgroundColor.Color.ToArgb())
                Assert.AreEqual(XLBorderStyleValues.Thin, ws.Cell("D3").Style.Border.TopBorder)
                Assert.AreEqual(XLBorderStyleValues.Thin, ws.Cell("Q5").Style.Border.RightBorder)
                Assert.AreEqual(XLBorderStyleValues.Thin, ws.Cell("D5").Style.Border.BottomBorder)
                ' Inside the block only the outer edges are drawn, so the first record's cell has
                ' no bottom border.
                Assert.AreEqual(XLBorderStyleValues.None, ws.Cell("D4").Style.Border.BottomBorder)
                Assert.AreEqual(XLPageOrientation.Landscape, ws.PageSetup.PageOrientation)
            End Using
        End Sub

        <Test>
        Public Sub SpreadReportShowsPrintPreview()
            Dim pages As Integer = 0
            Dim filled As Boolean = False
            Dim report As talviRio.clsRpts = BuildInventoryReport()
            Using WhileShown(Function(x) x.Text = "Print Preview", Sub(f)
                                                                  ' Each preview page is a PictureBox in the
                                                                  ' FlowLayoutPanel, so one box means the report fits
                                                                  ' on one page.
                                                                  Dim pictures As List(Of PictureBox) = Find(Of FlowLayoutPanel)(f).Controls.OfType(Of PictureBox)().ToList()
                                                                  pages = pictures.Count
                                                                  Dim bmp As Bitmap = DirectCast(pictures(0).Image, Bitmap)
                                                                  ' Testing every second pixel in each direction is
                                                                  ' enough to find the grey header band, with a
                                                                  ' quarter of the GetPixel calls.
                                                                  For y As Integer = 0 To bmp.Height - 1 Step 2
                                                                      For x As Integer = 0 To bmp.Width - 1 Step 2
                                                                          If bmp.GetPixel(x, y).ToArgb() = Color.LightGray.ToArgb() Then filled = True : Exit For
                                                                      Next
                                                                      If filled Then Exit For
                                                                  Next
                                                              End Sub)
                report.ShowSpread(True)
            End Using
            Assert.AreEqual(1, pages)
            Assert.IsTrue(filled, "the header row's light grey fill is on the page")
        End Sub
    End Class

End Namespace
