' Builds a printable spreadsheet report on the DevExpress spreadsheet control held by one private
' frmSpread form. setSpread sets up the first worksheet (orientation, headings, gridlines,
' first-page header and footer, and a merged title row) and returns it. Callers then fill and
' format that worksheet with DoCell, the border, size and group-header helpers, using SSFormatVal
' and GroupByDates to turn data into cell text. ShowSpread comes last: it previews or shows the
' form and then disposes it, so every other call on the same instance must come before it.
Imports DevExpress.Spreadsheet
Public Class clsRpts
    ''' <summary>
    ''' Font colours for DoCell; cBlack and any value not matched there give black text.
    ''' </summary>
    Public Enum cColor
        cBlack
        cBlue
        cRed
        cGreen
        cCadetBlue
        cDarkCyan
        cWhite
        cDarkGreen

    End Enum

    ''' <summary>
    ''' Cell fills; bgNone leaves the fill unchanged, and bgWhite is applied only by DoRangeBorderBG
    ''' because DoBorderBG has no case for it.
    ''' </summary>
    Public Enum bgColor
        bgNone
        bgGray
        bgCrimson
        bgLightBlue
        bgLightYellow
        bgYellow
        bgLightGray
        bgWhite

    End Enum

    ''' <summary>
    ''' Border placement; bdNone draws nothing, and bdLeftBottomRight is handled only by
    ''' DoRangeBorderBG.
    ''' </summary>
    Public Enum BordPos
        bdNone
        bdAll
        bdTop
        bdBotton
        bdLeft
        bdRight
        bdOutside
        bdLeftBottomRight
    End Enum

    Public Enum BrdColor
        cBlack
        cBlue
        cRed
        cGreen
        cCadetBlue
        cDarkCyan
    End Enum

    ''' <summary>
    ''' Starts at 1, so a zero cast to this type matches no case in the border helpers.
    ''' </summary>
    Public Enum BrdStyle
        bdSoildMed = 1
        bdSolidThick
        bdSoildThin
        bdDash
        bdDot
    End Enum

    ''' <summary>
    ''' cAuto lets DoCell choose: right-aligned if the text is numeric, left-aligned otherwise.
    ''' </summary>
    Public Enum cAlign
        cAuto
        cLeft
        cCntr
        cRght

    End Enum

    Public Enum cVAlign
        cTop
        cCenter
        cBottom

    End Enum

    ''' <summary>
    ''' Created along with each clsRpts instance; every method writes into this form's Spread1
    ''' document, which is the state they share.
    ''' </summary>
    Private frmSpread As New frmSpread

    ''' <summary>
    ''' Prepares worksheet 0 for printing and writes RptTitle into a merged, centred title row; the
    ''' returned worksheet is the one the other helpers expect.
    ''' </summary>
    Public Function setSpread(ByVal RptTitle As String, Optional ByVal IsLandscape As Boolean = False, Optional ByVal pntGridLines As Boolean = False, Optional ByVal pntHeaders As Boolean = False,
                              Optional ByVal ColSpan As Integer = -1) As DevExpress.Spreadsheet.Worksheet
        Dim rWb As IWorkbook = frmSpread.Spread1.Document
        Dim rWs As Worksheet = rWb.Worksheets(0)
        Select Case IsLandscape
            Case True
                rWb.Worksheets(0).ActiveView.Orientation = PageOrientation.Landscape
            Case Else
                rWb.Worksheets(0).ActiveView.Orientation = PageOrientation.Portrait
        End Select
        rWb.Worksheets(0).ActiveView.ShowHeadings = pntHeaders
        Dim ops As WorksheetPrintOptions = rWs.PrintOptions
        ops.PrintGridlines = pntGridLines
        Dim opt As DevExpress.Spreadsheet.WorksheetHeaderFooterOptions = rWs.HeaderFooterOptions
        ' Header and footer text is set only for the first page, so later pages keep whatever
        ' header and footer the sheet already had.
        opt.DifferentFirst = True
        ' Standard spreadsheet header codes: &P is the current page, &N the page count, &A the
        ' sheet name, and &Z&F the file path followed by the file name.
        opt.FirstFooter.Right = String.Format("Page {0} of {1}", "&P", "&N")
        opt.FirstFooter.Center = "&A"
        opt.FirstFooter.Left = "&Z&F"
        opt.FirstHeader.Center = RptTitle
        ' The merge covers ColSpan extra columns after column 0. The defaults are 9 for portrait
        ' (ten columns) and 17 for landscape (eighteen columns).
        If ColSpan > 0 Then
            DoCell(rWs, 0, 0, RptTitle, True, 16, cColor.cCadetBlue, cAlign.cCntr, 0, ColSpan, cVAlign.cTop)
        Else
            If IsLandscape = False Then
                DoCell(rWs, 0, 0, RptTitle, True, 16, cColor.cCadetBlue, cAlign.cCntr, 0, 9, cVAlign.cTop)
            Else
                DoCell(rWs, 0, 0, RptTitle, True, 16, cColor.cCadetBlue, cAlign.cCntr, 0, 17, cVAlign.cTop)
            End If
        End If
        rWs.Cells(0, 0).Font.UnderlineType = UnderlineType.Double
        ' Set after DoCell, so this fixed height replaces the one AutoFitRows set for the title.
        rWs.Cells(0, 0).RowHeight = 120
        Return rWs
    End Function

    ''' <summary>
    ''' cPreviewOnly chooses the ribbon print preview rather than the modal form; any exception is
    ''' shown in a message box and not passed on. The result is True in every case.
    ''' </summary>
    Public Function ShowSpread(Optional ByVal cPreviewOnly As Boolean = True) As Boolean
        Try
            If cPreviewOnly = True Then
                frmSpread.Spread1.ShowRibbonPrintPreview()
            Else
                frmSpread.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Show Spread", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Runs whether or not showing failed, so the shared form cannot be reused by this instance
        ' afterwards.
        frmSpread.Dispose()
        Return True
    End Function

    ''' <summary>
    ''' Writes one cell's value and formatting, then optionally merges it with neighbours. Span
    ''' counts are extra cells beyond the first, so cRow 3, cCol 2, fSpanCols 4 merges columns 2 to
    ''' 6 of row 3.
    ''' </summary>
    Public Sub DoCell(ByRef wsheet As Worksheet, ByVal cRow As Integer, ByVal cCol As Integer, ByVal cVal As String,
                      Optional ByVal fBold As Boolean = False, Optional fSize As Integer = 10, Optional FColor As cColor = cColor.cBlack,
                      Optional fAlign As cAlign = cAlign.cAuto, Optional fSpanRow As Integer = 0, Optional fSpanCols As Integer = 0, Optional fvAlign As cVAlign = cVAlign.cTop)
        ' On any failure, the remaining steps are skipped and only Err.Description is shown;
        ' formatting already applied stays on the cell.
        On Error GoTo L0
        Dim ws As Worksheet = wsheet
        Dim curCell As Cell = ws(cRow, cCol)
        curCell.Value = cVal
        curCell.Font.Bold = fBold
        curCell.Font.Size = fSize
        Select Case (FColor)
            Case cColor.cBlue
                curCell.Font.Color = Color.Blue
            Case cColor.cGreen
                curCell.Font.Color = Color.Green
            Case cColor.cRed
                curCell.Font.Color = Color.Red
            Case cColor.cDarkCyan
                curCell.Font.Color = Color.DarkCyan
            Case cColor.cCadetBlue
                curCell.Font.Color = Color.CadetBlue
            Case cColor.cWhite
                curCell.Font.Color = Color.White
            Case cColor.cDarkGreen
                curCell.Font.Color = Color.DarkGreen
            Case Else
                curCell.Font.Color = Color.Black
        End Select
        Select Case fAlign
            Case cAlign.cAuto
                ' IsNumeric also accepts text such as "1,234", so formatted numbers from
                ' SSFormatVal are right-aligned.
                If IsNumeric(cVal) Then
                    curCell.Alignment.Horizontal = SpreadsheetHorizontalAlignment.Right
                Else
                    curCell.Alignment.Horizontal = SpreadsheetHorizontalAlignment.Left
                End If
            Case cAlign.cLeft
                curCell.Alignment.Horizontal = SpreadsheetHorizontalAlignment.Left
            Case cAlign.cCntr
                curCell.Alignment.Horizontal = SpreadsheetHorizontalAlignment.Center
            Case cAlign.cRght
                curCell.Alignment.Horizontal = SpreadsheetHorizontalAlignment.Right
        End Select
        Select Case fvAlign
            Case cVAlign.cTop
                curCell.Alignment.Vertical = SpreadsheetVerticalAlignment.Top
            Case cVAlign.cCenter
                curCell.Alignment.Vertical = SpreadsheetVerticalAlignment.Center
            Case cVAlign.cBottom
                curCell.Alignment.Vertical = SpreadsheetVerticalAlignment.Bottom
        End Select
        ' Wrapping is switched on before AutoFitRows so that the row grows to fit wrapped text; a
        ' later explicit RowHeight call overrides it.
        curCell.Alignment.WrapText = True
        curCell.AutoFitRows()
        ' FromLTRB takes left column, top row, right column, bottom row. Because a zero span adds
        ' nothing, all three branches yield the same rectangle as the last one.
        If fSpanRow > 0 Or fSpanCols > 0 Then
            If fSpanCols = 0 And fSpanRow > 0 Then
                ws.MergeCells(ws.Range.FromLTRB(cCol, cRow, cCol, cRow + fSpanRow))
            Else
                If fSpanCols > 0 And fSpanRow = 0 Then
                    ws.MergeCells(ws.Range.FromLTRB(cCol, cRow, cCol + fSpanCols, cRow))
                Else
                    ws.MergeCells(ws.Range.FromLTRB(cCol, cRow, cCol + fSpanCols, cRow + fSpanRow))
                End If
            End If
        End If
        Exit Sub
L0:
        MessageBox.Show(Err.Description, "DoCell", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub


    ''' <summary>
    ''' Fills and borders a single cell. Values with no matching case leave the fill, or the border
    ''' on that side, untouched.
    ''' </summary>
    Public Sub DoBorderBG(ByRef wsheet As Worksheet, ByVal cRow As Integer, ByVal cCol As Integer,
                          Optional ByVal bgColor As bgColor = bgColor.bgNone, Optional ByVal CellBrdr As BordPos = BordPos.bdNone, Optional ByVal BrdStyle As BrdStyle = BrdStyle.bdSoildThin, Optional ByVal BrdColor As BrdColor = BrdColor.cBlack)

        Dim ws As Worksheet = wsheet
        Dim curCell As Cell = ws(cRow, cCol)
        Select Case bgColor
            Case bgColor.bgGray
                curCell.FillColor = Color.Gray
            Case bgColor.bgCrimson
                curCell.FillColor = Color.Crimson
            Case bgColor.bgLightBlue
                curCell.FillColor = Color.LightBlue
            Case bgColor.bgLightYellow
                curCell.FillColor = Color.LightYellow
            Case bgColor.bgYellow
                curCell.FillColor = Color.Yellow
            Case bgColor.bgLightGray
                curCell.FillColor = Color.LightGray
        End Select
        ' Held as an Integer and implicitly converted back when assigned to LineStyle. The mapping
        ' is shared with DoRangeBorderBG, whose default style is medium rather than thin.
        Dim bStyle As Integer
        Select Case BrdStyle
            Case BrdStyle.bdSoildMed
                bStyle = BorderLineStyle.Medium
            Case BrdStyle.bdSolidThick
                bStyle = BorderLineStyle.Thick
            Case BrdStyle.bdSoildThin
                bStyle = BorderLineStyle.Thin
            Case BrdStyle.bdDash
                bStyle = BorderLineStyle.MediumDashed
            Case BrdStyle.bdDot
                bStyle = BorderLineStyle.Dotted
        End Select
        Dim bColor As Color
        Select Case BrdColor
            Case BrdColor.cBlack
                bColor = Color.Black
            Case BrdColor.cBlue
                bColor = Color.Blue
            Case BrdColor.cCadetBlue
                bColor = Color.CadetBlue
            Case BrdColor.cDarkCyan
                bColor = Color.DarkCyan
            Case BrdColor.cGreen
                bColor = Color.Green
            Case BrdColor.cRed
                bColor = Color.Red
        End Select


        Select Case CellBrdr
            ' Each side is set one by one; bdOutside below uses the library's single call for the
            ' cell's outer edge.
            Case BordPos.bdAll
                curCell.Borders.LeftBorder.LineStyle = bStyle
                curCell.Borders.LeftBorder.Color = bColor
                curCell.Borders.RightBorder.LineStyle = bStyle
                curCell.Borders.RightBorder.Color = bColor
                curCell.Borders.TopBorder.LineStyle = bStyle
                curCell.Borders.TopBorder.Color = bColor
                curCell.Borders.BottomBorder.LineStyle = bStyle
                curCell.Borders.BottomBorder.Color = bColor
            Case BordPos.bdBotton
                curCell.Borders.BottomBorder.LineStyle = bStyle
                curCell.Borders.BottomBorder.Color = bColor
            Case BordPos.bdLeft
                curCell.Borders.LeftBorder.LineStyle = bStyle
                curCell.Borders.LeftBorder.Color = bColor
            Case BordPos.bdRight
                curCell.Borders.RightBorder.LineStyle = bStyle
                curCell.Borders.RightBorder.Color = bColor
            Case BordPos.bdTop
                curCell.Borders.TopBorder.LineStyle = bStyle
                curCell.Borders.TopBorder.Color = bColor
            Case BordPos.bdOutside
                curCell.Borders.SetOutsideBorders(bColor, bStyle)
        End Select

    End Sub
    ''' <summary>
    ''' Turns a reader field into display text and never returns an empty string. Null, blank or
    ''' whitespace values give a single space.
    ''' </summary>
    Public Function SSFormatVal(ByVal rdr As OleDb.OleDbDataReader, ByVal FldName As String) As String
        ' A failing statement, for example an unknown FldName, is skipped. cVal then keeps what it
        ' last held, starting with a single space.
        On Error Resume Next
        Dim cVal As String = " "
        If IsDBNull(rdr(FldName)) Then Return cVal
        ' The numeric test comes before the date test, so a numeric value such as 42 becomes
        ' "42.00" with two decimals and the culture's grouping.
        If IsNumeric(rdr(FldName)) Then
            cVal = FormatNumber(CDbl(rdr(FldName)), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        Else
            If IsDate(rdr(FldName)) Then
                ' Text that parses as a date is printed as the current culture's short date;
                ' anything else is trimmed.
                cVal = FormatDateTime(rdr(FldName), DateFormat.ShortDate)
            Else
                cVal = Trim(rdr(FldName))
            End If
        End If
        If Trim(cVal) = "" Then cVal = " "
        Return cVal
    End Function

    ''' <summary>
    ''' Same colour and style mapping as DoBorderBG, but applied to the rectangle from (cRow1,
    ''' cCol1) to (cRow2, cCol2), with bgWhite and bdLeftBottomRight also supported.
    ''' </summary>
    Public Sub DoRangeBorderBG(ByRef wsheet As Worksheet, ByVal cRow1 As Integer, ByVal cCol1 As Integer, ByVal cRow2 As Integer, ByVal cCol2 As Integer,
                               Optional ByVal bgColor As bgColor = bgColor.bgNone, Optional ByVal CellBrdr As BordPos = BordPos.bdNone, Optional ByVal BrdStyle As BrdStyle = BrdStyle.bdSoildMed,
                          Optional ByVal BrdColor As BrdColor = BrdColor.cBlack)

        Dim ws As Worksheet = wsheet
        Dim cell As Range = ws.Range.FromLTRB(cCol1, cRow1, cCol2, cRow2)
        Select Case bgColor
            Case bgColor.bgGray
                cell.FillColor = Color.Gray
            Case bgColor.bgCrimson
                cell.FillColor = Color.Crimson
            Case bgColor.bgLightBlue
                cell.FillColor = Color.LightBlue
            Case bgColor.bgLightYellow
                cell.FillColor = Color.LightYellow
            Case bgColor.bgYellow
                cell.FillColor = Color.Yellow
            Case bgColor.bgLightGray
                cell.FillColor = Color.LightGray
            Case bgColor.bgWhite
                cell.FillColor = Color.White
        End Select
        Dim bStyle As Integer
        Select Case BrdStyle
            Case BrdStyle.bdSoildMed
                bStyle = BorderLineStyle.Medium
            Case BrdStyle.bdSolidThick
                bStyle = BorderLineStyle.Thick
            Case BrdStyle.bdSoildThin
                bStyle = BorderLineStyle.Thin
            Case BrdStyle.bdDash
                bStyle = BorderLineStyle.MediumDashed
            Case BrdStyle.bdDot
                bStyle = BorderLineStyle.Dotted
        End Select
        Dim bColor As Color
        Select Case BrdColor
            Case BrdColor.cBlack
                bColor = Color.Black
            Case BrdColor.cBlue
                bColor = Color.Blue
            Case BrdColor.cCadetBlue
                bColor = Color.CadetBlue
            Case BrdColor.cDarkCyan
                bColor = Color.DarkCyan
            Case BrdColor.cGreen
                bColor = Color.Green
            Case BrdColor.cRed
                bColor = Color.Red
        End Select


        Select Case CellBrdr
            Case BordPos.bdAll
                ' SetAllBorders draws the inner grid lines as well; bdOutside draws only the
                ' rectangle's outer edge.
                cell.Borders.SetAllBorders(bColor, bStyle)
            Case BordPos.bdBotton
                cell.Borders.BottomBorder.LineStyle = bStyle
                cell.Borders.BottomBorder.Color = bColor
            Case BordPos.bdLeft
                cell.Borders.LeftBorder.LineStyle = bStyle
                cell.Borders.LeftBorder.Color = bColor
            Case BordPos.bdRight
                cell.Borders.RightBorder.LineStyle = bStyle
                cell.Borders.RightBorder.Color = bColor
            Case BordPos.bdTop
                cell.Borders.TopBorder.LineStyle = bStyle
                cell.Borders.TopBorder.Color = bColor
            Case BordPos.bdOutside
                cell.Borders.SetOutsideBorders(bColor, bStyle)
            Case BordPos.bdLeftBottomRight
                cell.Borders.LeftBorder.LineStyle = bStyle
                cell.Borders.LeftBorder.Color = bColor
                cell.Borders.BottomBorder.LineStyle = bStyle
                cell.Borders.BottomBorder.Color = bColor
                cell.Borders.RightBorder.LineStyle = bStyle
                cell.Borders.RightBorder.Color = bColor
        End Select

    End Sub
    ''' <summary>
    ''' Widths are applied only when NWidth is given, but heights always are: omitting NHeight sets
    ''' every row in the range to 65.
    ''' </summary>
    Public Sub DoHeightWidth(ByRef wsheet As Worksheet, ByVal cRow1 As Integer, ByVal cCol1 As Integer, ByVal cRow2 As Integer, ByVal cCol2 As Integer, Optional ByVal NWidth As Integer = -1, Optional ByVal NHeight As Integer = -1)
        Dim cell As Range = wsheet.Range.FromLTRB(cCol1, cRow1, cCol2, cRow2)
        If NWidth <> -1 Then cell.ColumnWidth = NWidth
        If NHeight <> -1 Then
            cell.RowHeight = NHeight
        Else
            cell.RowHeight = 65
        End If
    End Sub
    ''' <summary>
    ''' Column width applies to whole columns, so row 0 is used only to build the range.
    ''' </summary>
    Public Sub DoColumnWidth(ByRef wsheet As Worksheet, ByVal cCol1 As Integer, ByVal cCol2 As Integer, Optional ByVal NWidth As Integer = -1)
        Dim cell As Range = wsheet.Range.FromLTRB(cCol1, 0, cCol2, 0)
        If NWidth <> -1 Then cell.ColumnWidth = NWidth
    End Sub

    ''' <summary>
    ''' Unlike DoHeightWidth, leaving NHeight at -1 changes nothing.
    ''' </summary>
    Public Sub DoRowHeight(ByRef wsheet As Worksheet, ByVal cRow1 As Integer, ByVal cCol1 As Integer, ByVal cRow2 As Integer, ByVal cCol2 As Integer, Optional ByVal NHeight As Integer = -1)
        Dim cell As Range = wsheet.Range.FromLTRB(cCol1, cRow1, cCol2, cRow2)
        If NHeight <> -1 Then cell.RowHeight = NHeight
    End Sub

    ''' <summary>
    ''' Renames the sheet first so that SetSize can find it by the name "Sheet1". ColCount is passed
    ''' before RowCount to limit the visible area.
    ''' </summary>
    Public Sub DoRowColumnCount(ByRef wsheet As Worksheet, ByVal RowCount As Integer, ByVal ColCount As Integer)
        wsheet.Name = "Sheet1"
        frmSpread.Spread1.WorksheetDisplayArea.SetSize("Sheet1", ColCount, RowCount)
    End Sub

    ''' <summary>
    ''' Returns the group label for a date according to GroupBy. Only the exact strings matched
    ''' below are recognised, and any other value gives "Dates".
    ''' </summary>
    Public Function GroupByDates(ByVal ValDate As Date, ByVal GroupBy As String, Optional ByVal UseSmallTitles As Boolean = False) As String
        Dim GrpValue As String = If(UseSmallTitles = True, "???", "Unassigned")
        If Not IsDate(ValDate) Then Return GrpValue
        Select Case GroupBy
            Case "Weekly", "Weeks"
                Dim dCnt As Integer = 0
                Dim iDte As Date = ValDate
                ' Weekday counts Sunday as 1, so moving back wkDay - 1 days lands on Sunday; a
                ' Wednesday (4) moves back 3 days.
                Dim wkDay As Integer = Weekday(iDte)
                If wkDay > 1 Then
                    dCnt = wkDay - 1
                    iDte = DateAdd(DateInterval.Day, -(dCnt), iDte)
                End If
                If UseSmallTitles = True Then
                    GrpValue = FormatDateTime(iDte, DateFormat.ShortDate)
                Else
                    GrpValue = "Week Starting: " & FormatDateTime(iDte, DateFormat.ShortDate)
                End If

            Case "Monthly", "Months"
                If UseSmallTitles = True Then
                    ' Short titles use the abbreviated month name and a two-digit year; long
                    ' titles use the full month name and a four-digit year.
                    GrpValue = Format(ValDate, "MMMyy")
                Else
                    GrpValue = "Month of " & Format(ValDate, "MMMM - yyyy")
                End If
            Case "Quarters"
                ' Calendar quarters: months 1–3, 4–6, 7–9 and 10–12 each map to one label.
                Select Case Month(ValDate)
                    Case 1, 2, 3
                        If UseSmallTitles = True Then
                            GrpValue = "Q1- " & Format(ValDate, "yy")
                        Else
                            GrpValue = "January - March " & Format(ValDate, "yyyy")
                        End If

                    Case 4, 5, 6
                        If UseSmallTitles = True Then
                            GrpValue = "Q2- " & Format(ValDate, "yy")
                        Else
                            GrpValue = "April - June " & Format(ValDate, "yyyy")
                        End If

                    Case 7, 8, 9
                        If UseSmallTitles = True Then
                            GrpValue = "Q3-" & Format(ValDate, "yy")
                        Else
                            GrpValue = "July - September " & Format(ValDate, "yyyy")
                        End If

                    Case 10, 11, 12
                        If UseSmallTitles = True Then
                            GrpValue = "Q4-" & Format(ValDate, "yy")
                        Else
                            GrpValue = "October - December " & Format(ValDate, "yyyy")
                        End If
                End Select

            ' UseSmallTitles has no effect on yearly labels.
            Case "Years"
                GrpValue = "Year: " & Format(ValDate, "yyyy")
            Case Else
                GrpValue = "Dates"
        End Select
        Return GrpValue
    End Function

    ''' <summary>
    ''' Writes a bold group title styled like the report title, merged across colSpan extra columns.
    ''' DoHeightWidth is called after DoCell, so the fixed height of 85 replaces the auto-fitted
    ''' one.
    ''' </summary>
    Public Sub DoGroupHeader(ByRef ws As Worksheet, ByVal GroupTitle As String, ByVal tRow As Integer, Optional ByVal tCol As Integer = 0, Optional ByVal colSpan As Integer = 7, Optional ByVal fAlign As cAlign = cAlign.cLeft)
        DoCell(ws, tRow, tCol, GroupTitle, True, 16, cColor.cCadetBlue, fAlign, 0, colSpan, cVAlign.cTop)
        DoHeightWidth(ws, tRow, tCol, tRow, tCol, -1, 85)
    End Sub

End Class
