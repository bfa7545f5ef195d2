' Builds printable purchasing and budget reports from OLE DB query results and shows each one in a
' daltatoPreview window. The purchase-order reports all follow the same path: get a reader for the
' caller's SQL, lay out a C1Preview RenderTable row by row, detect a new group by comparing each
' row's group key with the previous row's, write group and grand totals, and then pass the
' finished C1PrintDocument to the preview. rptBasicSettings, RndrCell and POGroupBy are shared
' helpers, and rptNumbersChart adds a DevExpress chart image ahead of the PurchasingReport table.
' A group appears once only when the SQL returns rows sorted by the group key, because a key that
' comes back later opens a new heading. The two budget reports read monthly act_ and bud_ columns
' through GetBUDAmounts and print budget against actual per month.
Imports System.Data.OleDb
Imports C1.C1Preview
Imports DevExpress.XtraCharts
Imports DALTATOPreview.daltatoPreview
Imports System.Drawing
Imports drabeRex.drabeRex

Module modBuyReports


    ''' <summary>
    ''' Creates the empty document that every report starts from. The title goes in a right-aligned
    ''' page header with a rule beneath it. The footer carries the [PageNo] and [PageCount] tags,
    ''' which C1PrintDocument fills in on each page, so the second of five pages reads "Page 2 of
    ''' 5". oLandscape only switches the page orientation: the item, receipt and vendor reports pass
    ''' True, and the others keep portrait.
    ''' </summary>
    Private Function rptBasicSettings(ByVal rptTitle As String, Optional ByVal oLandscape As Boolean = False) As C1PrintDocument

        Dim Doc As New C1.C1Preview.C1PrintDocument
        Doc.Clear()

        ' The title is a single RenderText, so a long title wraps inside the header instead of
        ' being cut off.
        Doc.PageLayout.PageHeader = New RenderText(rptTitle)
        Doc.PageLayout.PageHeader.Style.TextAlignHorz = AlignHorzEnum.Right
        Doc.PageLayout.PageHeader.Style.Spacing.Bottom = "0.5cm"
        Doc.PageLayout.PageHeader.Style.Borders.Bottom = LineDef.Default

        ' Page footer.
        Doc.PageLayout.PageFooter = New RenderText("Page [PageNo] of [PageCount]")
        Doc.PageLayout.PageFooter.Style.TextAlignHorz = AlignHorzEnum.Right
        Doc.PageLayout.PageFooter.Style.Spacing.Top = "0.5cm"
        Doc.PageLayout.PageFooter.Style.Borders.Top = LineDef.Default
        Doc.PageLayout.PageSettings.Landscape = oLandscape

        Return Doc

    End Function

    ''' <summary>
    ''' Writes text and style into one table cell in a single call, which the reports use for
    ''' headers, data, spacers and totals. Blank or whitespace-only text is stored as one space.
    ''' cAlign and cBorder are matched against fixed strings, so any other value, including a
    ''' misspelling, leaves the cell's existing alignment or border unchanged. A positive cSpan
    ''' makes the cell cover that many columns; for example, 3 on a cell at column 2 covers columns
    ''' 2 to 4.
    ''' </summary>
    Private Sub RndrCell(ctble As C1.C1Preview.RenderTable, cRow As Integer, cCol As Integer, Optional cText As String = "", Optional cSize As Integer = 10, Optional cBold As Boolean = False, Optional cAlign As String = "Left", Optional cBorder As String = "None", Optional cSpan As Int16 = 0)

        With ctble.Cells(cRow, cCol)
            ' Trim makes a value such as "   " count as empty, so it is replaced by a single space
            ' just like "".
            If Trim(cText) <> "" Then
                .Text = cText
            Else
                .Text = " "
            End If
            .Style.FontSize = cSize
            .Style.FontBold = cBold

            ' Only the four listed names change the alignment. A call that relies on the "Left"
            ' default gets an explicit left alignment.
            Select Case cAlign
                Case "Left"
                    .Style.TextAlignHorz = AlignHorzEnum.Left
                Case "Right"
                    .Style.TextAlignHorz = AlignHorzEnum.Right
                Case "Center"
                    .Style.TextAlignHorz = AlignHorzEnum.Center
                Case "Justify"
                    .Style.TextAlignHorz = AlignHorzEnum.Justify
            End Select

            ' Every border drawn here is a 1pt black line, and "All" sets all four sides at once.
            ' The default "None" matches no case, so no border is set.
            Select Case cBorder
                Case "Top"
                    .Style.Borders.Top = New C1.C1Preview.LineDef("1pt", Color.Black)
                Case "Bottom"
                    .Style.Borders.Bottom = New C1.C1Preview.LineDef("1pt", Color.Black)
                Case "All"
                    .Style.Borders.All = New C1.C1Preview.LineDef("1pt", Color.Black)
                Case "Left"
                    .Style.Borders.Left = New C1.C1Preview.LineDef("1pt", Color.Black)
                Case "Right"
                    .Style.Borders.Right = New C1.C1Preview.LineDef("1pt", Color.Black)
            End Select

            ' Zero, the default, leaves the span alone. Callers that pass no span set SpanCols
            ' themselves after the call, as PurchasingReport does for its supplier and cost centre
            ' columns.
            If cSpan > 0 Then .SpanCols = cSpan
        End With
    End Sub

    ''' <summary>
    ''' Runs rptSQL again through POData.rptPODataReader and totals NumField per group, or counts
    ''' rows when UseGroupCount is True. It plots one point per group in a DevExpress series,
    ''' exports the chart to a PNG and appends that image to Doc. Keys come from POGroupBy in its
    ''' short form, and rows merge into one point only when equal keys are consecutive. ChartType
    ''' picks pie or bar and setColor picks the palette. MyImg returns the loaded image to the
    ''' caller, which disposes it after the preview.
    ''' </summary>
    Private Sub rptNumbersChart(ByVal rptSQL As String, ByRef GrpBy As String, ByVal Doc As C1.C1Preview.C1PrintDocument, ByRef MyImg As Image, ByVal NumField As String, Optional setColor As Int16 = 0, Optional SeriesTitle As String = "", Optional ChartType As Int16 = 0, Optional ByVal UseGroupCount As Boolean = False)

        Dim rdr As OleDbDataReader
        ' A failure to get a reader, or a result with no rows, ends the method without a message,
        ' and the report is then built without a chart.
        Try
            rdr = POData.rptPODataReader(rptSQL, False)
            If Not rdr.HasRows Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        Dim bGroup As String = ""
        ' "Zorvan" marks that no group has been read yet. As long as no real key equals it, the
        ' first row always counts as a change of group, and no point is emitted before any data.
        Dim pGroupBy As String = "Zorvan"
        Dim bTotal As Double = 0.0
        Dim bValue As Double
        Dim mySeries As New DevExpress.XtraCharts.Series

        ' ChartType 1 draws a 3D pie. Every other value, including the default 0, draws bars.
        If ChartType = 1 Then
            mySeries = New Series(SeriesTitle, ViewType.Pie3D)
        Else
            mySeries = New Series(SeriesTitle, ViewType.Bar)
        End If

        ' cPallete stays "Nature Colors" when setColor is 0 or any value other than 1, 2 or 3.
        Dim cTheme As String = "Nature Colors"
        Dim cPallete As String = "Nature Colors"

        If setColor = 1 Then
            cPallete = "Northern Lights"
        ElseIf setColor = 2 Then
            cPallete = "The Trees"
        ElseIf setColor = 3 Then
            cPallete = "Office"
        End If

        pGroupBy = "Zorvan"
        ' A control-break loop. A row whose key equals the previous row's key adds to bTotal. A
        ' new key first flushes the previous group as a point and then starts bTotal from the
        ' current row. For keys A, A, B with NumField values 10, 5 and 7, the series gets A = 15
        ' and B = 7; with UseGroupCount it gets A = 2 and B = 1.
        Do While rdr.Read

            bGroup = POGroupBy(rdr, GrpBy, True)

            If bGroup = pGroupBy Then
                If UseGroupCount Then
                    bTotal += 1
                Else
                    ' Null amounts are skipped, so a group whose amounts are all null ends at 0.
                    If Not IsDBNull(rdr(NumField)) Then
                        bTotal += rdr(NumField)
                    End If
                End If
            Else
                If Not pGroupBy = bGroup Then
                    ' The marker check keeps the first row from emitting a point labelled with the
                    ' "Zorvan" marker.
                    If Not pGroupBy = "Zorvan" Then
                        ' A total of zero or less is plotted as 0. A positive total passes through
                        ' FormatNumber, which rounds it to two decimals as text before it is
                        ' stored back as a Double, so 15.456 becomes 15.46.
                        If bTotal > 0.0 Then
                            bValue = FormatNumber(bTotal, 2)
                        Else
                            bValue = 0.0
                        End If
                        mySeries.Points.Add(New DevExpress.XtraCharts.SeriesPoint(pGroupBy, New Double() {bValue}))
                        bTotal = 0.0
                    End If

                    ' bTotal is 0 at this point on every path, so a null amount on a group's first
                    ' row starts that group at 0.
                    If UseGroupCount Then
                        bTotal = 1
                    Else
                        If Not IsDBNull(rdr(NumField)) Then
                            bTotal = rdr(NumField)
                        End If
                    End If
                End If
            End If

            ' The key is remembered here because the next iteration compares against it.
            pGroupBy = bGroup
        Loop

        ' After the loop the last group is still pending, so it is flushed here under the same
        ' zero-or-positive rule. The empty result exited earlier, so at least one row was read and
        ' pGroupBy holds a real key rather than the marker.
        If bTotal > 0.0 Then
            bValue = FormatNumber(bTotal, 2)
        Else
            bValue = 0.0
        End If
        mySeries.Points.Add(New DevExpress.XtraCharts.SeriesPoint(pGroupBy, New Double() {bValue}))

        ' Create a chart.
        Dim imgPath As String = TempPath() & "\Default.png"

        Try

            ' Chart1 on frmCharts renders the chart. Its series list is cleared so that only this
            ' report's series is drawn. The image is exported as a PNG, and the chart control is
            ' then disposed. Any error here is shown in a message box and the method continues.
            With frmCharts.Chart1
                .AppearanceName = "Nature Colors"
                .PaletteName = cPallete
                .PaletteBaseColorNumber = 5
                .Series.Clear()
                .Series.Add(mySeries)
                .ExportToImage(imgPath, Imaging.ImageFormat.Png)
                .Dispose()
            End With

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Report Chart", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' The form is disposed whether or not the export succeeded.
        frmCharts.Dispose()

        ' Create a chart render object.

        Dim ra As New C1.C1Preview.RenderArea
        ' The alignment stretches the image to both the width and the height of its render object,
        ' without keeping the aspect ratio.
        Dim ia As C1.C1Preview.ImageAlign
        With ia
            .KeepAspectRatio = False
            .StretchHorz = True
            .StretchVert = True
        End With

        Dim ri As New C1.C1Preview.RenderImage(MyImg, ia)

        ' Add the RenderImage item to the report.
        ra.Children.Add(ri)

        ' The PNG is read back from disk into cell (0, 0), which spans five columns. Setting text
        ' in cell (1, 4) extends the table to a second row and a fifth column.
        Dim rt0 As New C1.C1Preview.RenderTable

        Try
            ' Image.FromFile keeps the file open until the image is disposed. The image goes back
            ' to the caller through MyImg, and PurchasingReport disposes it after the preview,
            ' which releases the file.
            MyImg = Image.FromFile(imgPath)
            rt0.Cells(0, 0).Image = MyImg
            rt0.Cells(0, 0).SpanCols = 5
            rt0.Cells(1, 4).Text = " "
        Catch ex As Exception
            ' If the PNG cannot be loaded, for example because the export failed, the message is
            ' informational and the area is still added to Doc.
            MessageBox.Show(ex.Message, "Report Chart", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        ra.Children.Add(rt0)
        ' Add the RenderArea item to the report.
        Doc.Body.Children.Add(ra)

    End Sub


    ''' <summary>
    ''' Appends a centred, bold title on a lavender band that spans six columns. Its single row is
    ''' marked as a page-header row group, so the band repeats at the top of each page the table
    ''' runs onto.
    ''' </summary>
    Private Sub SectionHeader(ByVal doc As C1.C1Preview.C1PrintDocument, ByVal strHeader As String)
        Dim ra As New C1.C1Preview.RenderArea

        Dim rt As New C1.C1Preview.RenderTable

        ' Inserting one row at position 0 gives the table the row that the row group on the next
        ' line refers to.
        rt.Rows.Insert(0, 1)
        rt.RowGroups(0, 1).PageHeader = True

        rt.Cells(0, 0).SpanCols = 6
        rt.Cells(0, 0).Text = strHeader
        rt.Cells(0, 0).Style.FontBold = True
        rt.Cells(0, 0).Style.TextAlignHorz = AlignHorzEnum.Center
        rt.Cells(0, 0).Style.BackColor = Color.Lavender

        ra.Children.Add(rt)
        doc.Body.Children.Add(ra)

    End Sub


    ''' <summary>
    ''' Returns the text key that a row is grouped under. GrpBy 1 uses the DateOrdered month, 2
    ''' VendorReference, 3 CostCenter, 4 Project and 5 Classification. Any other value puts all rows
    ''' in one fixed group. UseSmallTitles, which rptNumbersChart passes, gives short labels: the
    ''' month as "MMMyy" instead of "MMMM-yyyy", and text fields cut to their first seven
    ''' characters. The declared type is Object, but the value returned is always the String bGroup.
    ''' </summary>
    Private Function POGroupBy(ByVal rdr As OleDbDataReader, ByVal GrpBy As Int16, Optional ByVal UseSmallTitles As Boolean = False) As Object

        Dim bGroup As String

        ' The fallback is set first, so a null field in the chosen column leaves "???" in the
        ' short form or "Unassigned" in the long form.
        If UseSmallTitles Then
            bGroup = "???"
        Else
            bGroup = "Unassigned"
        End If


        If GrpBy = 1 Then
            If Not IsDBNull(rdr("DateOrdered")) Then
                If Not UseSmallTitles Then
                    bGroup = Format(rdr("DateOrdered"), "MMMM-yyyy")
                Else
                    bGroup = Format(rdr("DateOrdered"), "MMMyy")
                End If
            End If

        ElseIf GrpBy = 2 Then
            If Not IsDBNull(rdr("VendorReference")) Then
                If UseSmallTitles Then
                    ' Mid keeps at most seven characters, so "Engineering" and "Engineers" both
                    ' become "Enginee". A shorter value such as "Ops" is returned whole.
                    bGroup = Mid(rdr("VendorReference"), 1, 7)
                Else
                    bGroup = rdr("VendorReference")
                End If
            End If

        ElseIf GrpBy = 3 Then
            If Not IsDBNull(rdr("CostCenter")) Then
                If UseSmallTitles Then
                    bGroup = Mid(rdr("CostCenter"), 1, 7)
                Else
                    bGroup = rdr("CostCenter")
                End If
            End If

        ElseIf GrpBy = 4 Then
            If Not IsDBNull(rdr("Project")) Then
                If UseSmallTitles Then
                    bGroup = Mid(rdr("Project"), 1, 7)
                Else
                    bGroup = rdr("Project")
                End If

            End If

        ElseIf GrpBy = 5 Then
            If Not IsDBNull(rdr("Classification")) Then
                If UseSmallTitles Then
                    bGroup = Mid(rdr("Classification"), 1, 7)
                Else
                    bGroup = rdr("Classification")
                End If
            End If

        Else
            ' With any GrpBy outside 1 to 5, every row shares one key, so a report shows a single
            ' heading and a single subtotal.
            If UseSmallTitles Then
                bGroup = "PO Docs"
            Else
                bGroup = "Purchase Documents"
            End If
        End If

        ' This second check catches a field that is not null but is empty or all spaces, and
        ' replaces it with the same fallback as a null.
        If Trim(bGroup) = "" Then
            If UseSmallTitles Then
                bGroup = "???"
            Else
                bGroup = "Unassigned"
            End If
        End If

        Return bGroup

    End Function


    ''' <summary>
    ''' Builds the purchase-order listing. A chart of CostTotal per group comes first. Then a table
    ''' gives one line per order with number, date, supplier, cost centre and project, status, and
    ''' the cost split into items, taxes, freight and total. A TOTAL row follows each group and a
    ''' GRAND TOTAL row closes the table. The table uses its own OleDbConnection on connBuy, while
    ''' the chart reads the same SQL again through POData.
    ''' </summary>
    Public Sub PurchasingReport(ByVal rptSql As String, ByVal GrpBy As Int16, ByVal RptTitle As String)


        Dim Doc As C1.C1Preview.C1PrintDocument
        Doc = rptBasicSettings(RptTitle)

        Dim oConnection As New OleDbConnection(connBuy)

        Dim oCommand As OleDbCommand
        Dim rdr As OleDbDataReader
        Dim myRow As Integer, i As Int16
        Dim ra As C1.C1Preview.RenderArea
        Dim rt As C1.C1Preview.RenderTable


        ' If the connection cannot be opened, the error is shown with the SQL in the caption and
        ' no report is produced.
        Try
            oConnection.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Data Reader" & vbCrLf & rptSql, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        oCommand = New OleDbCommand(rptSql, oConnection)

        rdr = oCommand.ExecuteReader()

        ' An empty result shows the SQL to the user and stops before any chart, table or preview
        ' is made.
        If Not rdr.HasRows Then
            Dim myMessage As String
            myMessage = "Insufficient data available to create the report. Action aborted"
            myMessage += vbCrLf + vbCrLf
            myMessage += "Report SQL:" + vbCrLf
            myMessage += rptSql
            MessageBox.Show(myMessage, "Create Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
            rdr.Close()
            Exit Sub
        End If

        'Print the charts for the report ...
        Dim MyImg As Image = Nothing
        ' Called before the table is built, so the chart sits above it in the body. setColor 1
        ' selects the "Northern Lights" palette and ChartType 0 draws bars. MyImg comes back
        ' holding the chart image.
        rptNumbersChart(rptSql, GrpBy, Doc, MyImg, "CostTotal", 1, "", 0)

        ' "ZorvaN" marks that no group has been seen yet, so the first row always opens a heading.
        Dim pGroup As String = "ZorvaN"
        Dim bGroup As String = ""

        Dim bItems As Double = 0.0
        Dim bTaxes As Double = 0.0
        Dim bFreight As Double = 0.0
        Dim bTotal As Double = 0.0
        Dim bOther As Double = 0.0

        myRow = 0
        ra = New C1.C1Preview.RenderArea
        rt = New C1.C1Preview.RenderTable

        ' The bGran sums cover the current group only and are reset at every change of group. The
        ' sGran sums are never reset and feed the GRAND TOTAL row.
        Dim bGranItems, bGranTaxes, bGranFreight, bGranTotal As Double

        bGranItems = 0.0
        bGranTaxes = 0.0
        bGranFreight = 0.0
        bGranTotal = 0.0

        Dim sGranItems, sGranTaxes, sGranFreight, sGranTotal As Double
        sGranItems = 0.0
        sGranTaxes = 0.0
        sGranFreight = 0.0
        sGranTotal = 0.0

        Dim FirstTime As Boolean = True

        Dim bCostCenters As String

        bCostCenters = ""

        ' Row 0 is marked as a page-header group, so the column headings print again at the top of
        ' every page the table spans.
        rt.RowGroups(0, 1).PageHeader = True

        ' Columns 2 to 3 and 4 to 5 are merged for supplier and cost centre, so nine headings
        ' occupy the eleven physical columns 0 to 10.
        RndrCell(rt, 0, 0, "PO No", 8, True, "Center", "All")
        RndrCell(rt, 0, 1, "Date", 8, True, "Center", "All")
        RndrCell(rt, 0, 2, "Supplier", 8, True, "Center", "All")
        rt.Cells(0, 2).SpanCols = 2
        RndrCell(rt, 0, 4, "Cost Center - Project", 8, True, "Center", "All")
        rt.Cells(0, 4).SpanCols = 2
        RndrCell(rt, 0, 6, "Status", 8, True, "Center", "All")
        RndrCell(rt, 0, 7, "PO Items", 8, True, "Center", "All")
        RndrCell(rt, 0, 8, "Taxes", 8, True, "Center", "All")
        RndrCell(rt, 0, 9, "Freight", 8, True, "Center", "All")
        RndrCell(rt, 0, 10, "Total", 8, True, "Center", "All")

        ' The fill is applied to all eleven physical cells, including those hidden under a span.
        For i = 0 To 10
            rt.Cells(0, i).Style.BackColor = Color.Bisque
        Next


        ' This is always true here because the empty case returned earlier. It only decides
        ' whether the totals block is written.
        If rdr.HasRows Then
            Do While rdr.Read

                ' Each row advances myRow first. On the first row this gives 1. The group block
                ' then writes a blank spacer at row 2 and the heading at row 3 and moves myRow to
                ' 4, so the first order lands on row 4 and row 1 stays empty.
                myRow += 1

                ' The per-row amounts are reset so that a null cost field in this row counts as 0
                ' instead of keeping the previous row's value.
                bTaxes = 0.0
                bFreight = 0.0
                bItems = 0.0
                bTotal = 0.0
                bOther = 0.0
                bCostCenters = ""

                bGroup = POGroupBy(rdr, GrpBy)

                If Not bGroup = pGroup Then

                    ' On a later change of group, myRow has already been advanced for the new row.
                    ' If the last order sat on row 4, myRow becomes 5 and then 6 for the TOTAL,
                    ' the spacer goes on row 7, the heading on row 8 and the next order on row 9.
                    If Not FirstTime Then
                        myRow += 1
                        'Total for the previous purchasegroup ...
                        RndrCell(rt, myRow, 6, "TOTAL", 8, False, "Left", "All")
                        RndrCell(rt, myRow, 7, FormatNumber(bGranItems), 7, False, "Right", "All")
                        RndrCell(rt, myRow, 8, FormatNumber(bGranTaxes), 7, False, "Right", "All")
                        RndrCell(rt, myRow, 9, FormatNumber(bGranFreight), 7, False, "Right", "All")
                        RndrCell(rt, myRow, 10, FormatNumber(bGranTotal), 7, False, "Right", "All")

                        bGranItems = 0.0
                        bGranTaxes = 0.0
                        bGranFreight = 0.0
                        bGranTotal = 0.0
                    End If

                    RndrCell(rt, myRow + 1, 0, " ", 10, False, "Left", "None")
                    ' The heading is bold 12-point text spanning ten columns from column 0. The
                    ' spacer above it is a 10-point blank cell with no border.
                    RndrCell(rt, myRow + 2, 0, bGroup, 12, True, "Left", "None")
                    rt.Cells(myRow + 2, 0).SpanCols = 10

                    myRow = myRow + 3

                End If

                If Not IsDBNull(rdr("PONum")) Then
                    RndrCell(rt, myRow, 0, rdr("PONum"), 7, False, "Left", "All")
                Else
                    RndrCell(rt, myRow, 0, " ", 7, False, "Left", "All")
                End If


                If Not IsDBNull(rdr("PODate")) Then
                    RndrCell(rt, myRow, 1, FormatDateTime(rdr("PODate"), DateFormat.ShortDate), 7, False, "Left", "All")
                Else
                    RndrCell(rt, myRow, 1, " ", 7, False, "Left", "All")
                End If


                If Not IsDBNull(rdr("VendorID")) Then
                    ' The supplier column shows what VendorName returns for the row's VendorID,
                    ' merged across columns 2 and 3.
                    RndrCell(rt, myRow, 2, VendorName(rdr("VendorID")), 7, False, "Left", "All")
                Else
                    RndrCell(rt, myRow, 2, " ", 7, False, "Left", "All")
                End If
                rt.Cells(myRow, 2).SpanCols = 2

                ' Cost centre and project share one cell, with the project on a second line. With
                ' a null cost centre the cell starts with a line break before the project, and
                ' with a null project only the cost centre appears.
                If Not IsDBNull(rdr("CostCenter")) Then
                    bCostCenters = rdr("CostCenter")
                End If

                If Not IsDBNull(rdr("Project")) Then
                    bCostCenters += vbCrLf + rdr("Project")
                End If

                RndrCell(rt, myRow, 4, bCostCenters, 7, False, "Left", "All")
                rt.Cells(myRow, 4).SpanCols = 2

                ' A null status leaves column 6 unwritten for that row.
                If Not IsDBNull(rdr("Status")) Then
                    RndrCell(rt, myRow, 6, POStatus(rdr("Status")), 7, False, "Left", "All")
                End If

                ' Taxes, freight and total feed the row, the group sums and the grand sums in one
                ' step. A null field adds nothing.
                If Not IsDBNull(rdr("CostTaxes")) Then
                    bTaxes = rdr("CostTaxes")
                    bGranTaxes += bTaxes
                    sGranTaxes += bTaxes
                End If

                If Not IsDBNull(rdr("CostFreight")) Then
                    bFreight = rdr("CostFreight")
                    bGranFreight += bFreight
                    sGranFreight += bFreight
                End If

                If Not IsDBNull(rdr("CostTotal")) Then
                    bTotal = rdr("CostTotal")
                    bGranTotal += bTotal
                    sGranTotal += bTotal
                End If

                If Not IsDBNull(rdr("CostOther")) Then
                    bOther = rdr("CostOther")
                End If

                ' Item cost is derived rather than read: total minus taxes, freight and other
                ' charges. A total of 115.00 with taxes 10.00, freight 5.00 and other 0 shows
                ' 100.00 in the items column. CostOther is used only here and has no column of its
                ' own.
                bItems = bTotal - (bTaxes + bFreight + bOther)

                bGranItems += bItems
                sGranItems += bItems

                RndrCell(rt, myRow, 7, FormatNumber(bItems), 7, False, "Right", "All")
                RndrCell(rt, myRow, 8, FormatNumber(bTaxes), 7, False, "Right", "All")
                RndrCell(rt, myRow, 9, FormatNumber(bFreight), 7, False, "Right", "All")
                RndrCell(rt, myRow, 10, FormatNumber(bTotal), 7, False, "Right", "All")

                ' pGroup and FirstTime are updated last, so the next row compares against this
                ' row's key.
                pGroup = bGroup

                FirstTime = False

            Loop

            ' The last group's TOTAL is still pending after the loop, so it is written here,
            ' followed by the GRAND TOTAL from the sGran sums. Only cells 8 to 10 of the grand row
            ' get the bisque fill.
            myRow += 1
            RndrCell(rt, myRow, 6, "TOTAL", 8, False, "Left", "All")
            RndrCell(rt, myRow, 7, FormatNumber(bGranItems), 7, False, "Right", "All")
            RndrCell(rt, myRow, 8, FormatNumber(bGranTaxes), 7, False, "Right", "All")
            RndrCell(rt, myRow, 9, FormatNumber(bGranFreight), 7, False, "Right", "All")
            RndrCell(rt, myRow, 10, FormatNumber(bGranTotal), 7, False, "Right", "All")

            myRow += 1
            RndrCell(rt, myRow, 6, "GRAND TOTAL", 8, False, "Left", "All")
            RndrCell(rt, myRow, 7, FormatNumber(sGranItems), 7, False, "Right", "All")
            RndrCell(rt, myRow, 8, FormatNumber(sGranTaxes), 7, False, "Right", "All")
            RndrCell(rt, myRow, 9, FormatNumber(sGranFreight), 7, False, "Right", "All")
            RndrCell(rt, myRow, 10, FormatNumber(sGranTotal), 7, False, "Right", "All")

            For i = 8 To 10
                rt.Cells(myRow, i).Style.BackColor = Color.Bisque
            Next

        End If

        ra.Children.Add(rt)
        Doc.Body.Children.Add(ra)

        ' The reader is closed before the connection it runs on.
        rdr.Close()

        oConnection.Close()

        Dim rptPreview As DALTATOPreview.daltatoPreview

        Try
            rptPreview = New DALTATOPreview.daltatoPreview
            ' ShowDocument hands the finished document to daltatoPreview. The chart image is
            ' disposed only after that call returns, and any error from showing the document is
            ' reported in a message box.
            rptPreview.ShowDocument(Doc, Nothing, "")
            rptPreview = Nothing

            If Not IsNothing(MyImg) Then
                MyImg.Dispose()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Show Preview", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Lists orders grouped by VendorReference with ordered, promised and required dates, status
    ''' and cost. Each group gets a heading but no totals. A failed or empty query ends the method
    ''' without a message. The key is read directly rather than through POGroupBy, and null
    ''' references are collected under "Unassigned".
    ''' </summary>
    Public Sub AgingPOReport(ByVal rptSql As String, ByVal RptTitle As String)

        Dim Doc As C1.C1Preview.C1PrintDocument = rptBasicSettings(RptTitle)

        Dim rdr As OleDbDataReader

        Try
            rdr = POData.rptPODataReader(rptSql, False)
            If Not rdr.HasRows Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        Dim pGroup As String = "ZorvaN"
        Dim bGroup As String = ""
        Dim myRow As Integer = 0

        Dim ra As New C1.C1Preview.RenderArea
        Dim rt As New C1.C1Preview.RenderTable

        Dim FirstTime As Boolean = True

        rt.RowGroups(0, 1).PageHeader = True

        RndrCell(rt, 0, 0, "PO No", 8, True, "Center", "All")
        RndrCell(rt, 0, 1, "Date Ordered", 8, True, "Center", "All")
        RndrCell(rt, 0, 2, "Supplier", 8, True, "Center", "All")
        rt.Cells(0, 2).SpanCols = 2

        RndrCell(rt, 0, 4, "Cost Center", 8, True, "Center", "All")
        rt.Cells(0, 4).SpanCols = 2
        RndrCell(rt, 0, 6, "Date Promised", 8, True, "Center", "All")
        RndrCell(rt, 0, 7, "Date Required", 8, True, "Center", "All")
        RndrCell(rt, 0, 8, "Status", 8, True, "Center", "All")
        RndrCell(rt, 0, 9, "Cost", 8, True, "Center", "All")

        Dim i As Int16
        For i = 0 To 9
            rt.Cells(0, i).Style.BackColor = Color.Bisque
        Next

        If rdr.HasRows Then
            Do While rdr.Read

                myRow += 1
                ' "Unassigned" is the key for rows with a null VendorReference. Consecutive rows
                ' of that kind share one heading.
                bGroup = "Unassigned"

                If Not IsDBNull(rdr("VendorReference")) Then
                    bGroup = rdr("VendorReference")
                End If


                ' The row arithmetic matches PurchasingReport without a total row: the first order
                ' lands on row 4, and each new group leaves the advanced row empty before its
                ' spacer and heading.
                If Not bGroup = pGroup Then

                    RndrCell(rt, myRow + 1, 0, " ", 10, False, "Left", "None")
                    RndrCell(rt, myRow + 2, 0, bGroup, 12, True, "Left", "None")
                    rt.Cells(myRow + 2, 0).SpanCols = 10

                    myRow = myRow + 3

                End If

                If Not IsDBNull(rdr("PONum")) Then
                    RndrCell(rt, myRow, 0, rdr("PONum"), 8, False, "Left", "All")
                Else
                    RndrCell(rt, myRow, 0, " ", 8, False, "Left", "All")
                End If

                If Not IsDBNull(rdr("DateOrdered")) Then
                    ' A date that is present is centred, while the placeholder for a null date is
                    ' left-aligned. Dates use the short date form of the current culture.
                    RndrCell(rt, myRow, 1, FormatDateTime(rdr("DateOrdered"), DateFormat.ShortDate), 8, False, "Center", "All")
                Else
                    RndrCell(rt, myRow, 1, " ", 8, False, "Left", "All")
                End If

                If Not IsDBNull(rdr("VendorID")) Then
                    RndrCell(rt, myRow, 2, VendorName(rdr("VendorID")), 8, False, "Left", "All")
                Else
                    RndrCell(rt, myRow, 2, " ", 8, False, "Left", "All")
                End If
                rt.Cells(myRow, 2).SpanCols = 2

                If Not IsDBNull(rdr("CostCenter")) Then
                    RndrCell(rt, myRow, 4, rdr("CostCenter"), 8, False, "Left", "All")
                Else
                    RndrCell(rt, myRow, 4, " ", 8, False, "Left", "All")
                End If
                rt.Cells(myRow, 4).SpanCols = 2

                If Not IsDBNull(rdr("DatePromised")) Then
                    RndrCell(rt, myRow, 6, FormatDateTime(rdr("DatePromised"), DateFormat.ShortDate), 8, False, "Center", "All")
                Else
                    RndrCell(rt, myRow, 6, " ", 8, False, "Left", "All")
                End If

                If Not IsDBNull(rdr("DateRequired")) Then
                    RndrCell(rt, myRow, 7, FormatDateTime(rdr("DateRequired"), DateFormat.ShortDate), 8, False, "Center", "All")
                Else
                    RndrCell(rt, myRow, 7, " ", 8, False, "Left", "All")
                End If

                If Not IsDBNull(rdr("Status")) Then
                    RndrCell(rt, myRow, 8, POStatus(rdr("Status")), 8, False, "Left", "All")
                End If

                ' Cost is formatted straight from the field. This report keeps no running sums.
                If Not IsDBNull(rdr("CostTotal")) Then
                    RndrCell(rt, myRow, 9, FormatNumber(rdr("CostTotal")), 8, False, "Right", "All")
                Else
                    RndrCell(rt, myRow, 9, " ", 8, False, "Right", "All")
                End If

                pGroup = bGroup
                FirstTime = False
            Loop
        End If

        ra.Children.Add(rt)
        Doc.Body.Children.Add(ra)
        rdr.Close()

        Dim rptPreview As New DALTATOPreview.daltatoPreview

        rptPreview.ShowDocument(Doc, Nothing, "")
        rptPreview = Nothing

    End Sub


    ''' <summary>
    ''' Lists order line items on landscape pages. GrpBy 1 groups by the PODate month, 2 by Account
    ''' and 3 by Description; any other value puts all rows under "Purchase Items". Each line shows
    ''' quantity, part, description, unit cost and an extended amount of quantity times unit price.
    ''' A TOTAL row follows each group and a GRAND TOTAL row closes the table.
    ''' </summary>
    Public Sub POItemsReport(ByVal rptSql As String, ByVal GrpBy As Int16, ByVal RptTitle As String)

        Dim Doc As C1.C1Preview.C1PrintDocument = rptBasicSettings(RptTitle, True)

        Dim rdr As OleDbDataReader
        Try
            rdr = POData.rptPODataReader(rptSql, False)
            If Not rdr.HasRows Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        Dim pGroup As String = "ZorvaN"
        Dim bGroup As String = ""
        Dim myRow As Integer = 0

        Dim ra As New C1.C1Preview.RenderArea
        Dim rt As New C1.C1Preview.RenderTable

        Dim bTotal, bLineTotal As Double
        Dim bQty As Integer
        Dim bUnitPrice, bGranTotal As Double

        bTotal = 0.0
        bLineTotal = 0.0
        bQty = 0
        bUnitPrice = 0.0
        bGranTotal = 0.0

        Dim FirstTime As Boolean = True

        rt.RowGroups(0, 1).PageHeader = True

        ' Description spans columns 4 to 6, so seven headings occupy the nine physical columns 0
        ' to 8.
        RndrCell(rt, 0, 0, "PO No", 8, True, "Center", "All")
        RndrCell(rt, 0, 1, "Date", 8, True, "Center", "All")
        RndrCell(rt, 0, 2, "Qty", 8, True, "Center", "All")
        RndrCell(rt, 0, 3, "Part No", 8, True, "Center", "All")
        RndrCell(rt, 0, 4, "Description", 8, True, "Center", "All")
        rt.Cells(0, 4).SpanCols = 3
        RndrCell(rt, 0, 7, "Unit Cost", 8, True, "Center", "All")
        RndrCell(rt, 0, 8, "Extended", 8, True, "Center", "All")

        Dim i As Int16
        For i = 0 To 8
            rt.Cells(0, i).Style.BackColor = Color.Bisque
        Next

        If rdr.HasRows Then
            Try
                Do While rdr.Read

                    ' The quantity, price and line total are reset on every row, so a null field
                    ' on one line never carries over the previous line's figure.
                    myRow += 1
                    bQty = 0
                    bUnitPrice = 0.0
                    bLineTotal = 0.0
                    bGroup = "Unassigned"

                    ' Grouping is decided inline here instead of through POGroupBy. The month
                    ' label is "MMMM - yyyy", with spaces around the dash.
                    If GrpBy = 1 Then
                        If Not IsDBNull(rdr("PODate")) Then
                            bGroup = Format(rdr("PODate"), "MMMM - yyyy")
                        End If
                    ElseIf GrpBy = 2 Then
                        If Not IsDBNull(rdr("Account")) Then
                            bGroup = rdr("Account")
                        End If
                    ElseIf GrpBy = 3 Then
                        If Not IsDBNull(rdr("Description")) Then
                            bGroup = rdr("Description")
                        End If
                    Else
                        bGroup = "Purchase Items"
                    End If

                    If Not bGroup = pGroup Then

                        ' A change of group writes the finished group's TOTAL in columns 7 and 8
                        ' and resets only bGranTotal. bTotal keeps running for the grand total.
                        If Not FirstTime Then
                            myRow += 1
                            'Total for the previous purchasegroup ...
                            RndrCell(rt, myRow, 7, "TOTAL", 8, False, "Left", "All")
                            RndrCell(rt, myRow, 8, FormatNumber(bGranTotal), 8, False, "Right", "All")
                            bGranTotal = 0.0
                        End If

                        RndrCell(rt, myRow + 1, 0, " ", 10, False, "Left", "None")
                        RndrCell(rt, myRow + 2, 0, bGroup, 12, True, "Left", "None")
                        rt.Cells(myRow + 2, 0).SpanCols = 7

                        myRow = myRow + 3

                    End If

                    ' The PO number column shows what GetPONum returns for the row's PO_ID.
                    RndrCell(rt, myRow, 0, GetPONum(rdr("PO_ID")), 8, False, "Left", "All")

                    If Not IsDBNull(rdr("PODate")) Then
                        RndrCell(rt, myRow, 1, FormatDateTime(rdr("PODate"), DateFormat.ShortDate), 8, False, "Center", "All")
                    Else
                        RndrCell(rt, myRow, 1, " ", 8, False, "Left", "All")
                    End If

                    If Not IsDBNull(rdr("Qty")) Then
                        RndrCell(rt, myRow, 2, FormatNumber(rdr("Qty")), 8, False, "Center", "All")
                        ' bQty is an Integer, so a fractional quantity is rounded when it is
                        ' stored, while the cell shows the field's own FormatNumber text.
                        bQty = rdr("Qty")
                    Else
                        RndrCell(rt, myRow, 2, " ", 8, False, "Left", "All")
                    End If

                    If Not IsDBNull(rdr("PartNo")) Then
                        RndrCell(rt, myRow, 3, rdr("PartNo"), 8, False, "Left", "All")
                    Else
                        RndrCell(rt, myRow, 3, " ", 8, False, "Left", "All")
                    End If


                    If Not IsDBNull(rdr("Description")) Then
                        RndrCell(rt, myRow, 4, rdr("Description"), 8, False, "Left", "All")
                    Else
                        RndrCell(rt, myRow, 4, " ", 8, False, "Left", "All")
                    End If
                    rt.Cells(myRow, 4).SpanCols = 3

                    If Not IsDBNull(rdr("UnitPrice")) Then
                        RndrCell(rt, myRow, 7, FormatNumber(rdr("UnitPrice")), 8, False, "Right", "All")
                        bUnitPrice = rdr("UnitPrice")
                    Else
                        RndrCell(rt, myRow, 7, " ", 8, False, "Left", "All")
                    End If

                    ' The extended amount is calculated only when both quantity and unit price are
                    ' non-zero; otherwise the line shows zero and adds nothing. Three units at
                    ' 12.50 give 37.50, and both the group total and the grand total grow by
                    ' 37.50.
                    If Not bQty = 0 And Not bUnitPrice = 0.0 Then
                        bLineTotal = bQty * bUnitPrice
                        bGranTotal += bLineTotal
                        bTotal += bLineTotal
                    End If

                    RndrCell(rt, myRow, 8, FormatNumber(bLineTotal), 8, False, "Right", "All")

                    pGroup = bGroup

                    FirstTime = False
                Loop
            Catch ex As Exception
                ' An error on any row shows a message and leaves the loop. The TOTAL and GRAND
                ' TOTAL rows below are still written from the rows summed so far, and the document
                ' is still previewed.
                MessageBox.Show(ex.Message, "Error-POItemsReport", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try

            ' The final group's TOTAL is written after the loop because no further change of group
            ' triggers it. Columns 7 and 8 of the GRAND TOTAL row get the bisque fill.
            myRow += 1
            RndrCell(rt, myRow, 7, "TOTAL", 8, False, "Left", "All")
            RndrCell(rt, myRow, 8, FormatNumber(bGranTotal), 8, False, "Right", "All")
            myRow += 1
            RndrCell(rt, myRow, 7, "GRAND TOTAL", 8, False, "Left", "All")
            RndrCell(rt, myRow, 8, FormatNumber(bTotal), 8, False, "Right", "All")

            For i = 7 To 8
                rt.Cells(myRow, i).Style.BackColor = Color.Bisque
            Next
        End If

        ra.Children.Add(rt)
        Doc.Body.Children.Add(ra)
        rdr.Close()

        Dim rptPreview As New DALTATOPreview.daltatoPreview
        rptPreview.ShowDocument(Doc, Nothing, "")
        rptPreview = Nothing

    End Sub

    ''' <summary>
    ''' Uses the same layout and arithmetic as POItemsReport, but for received lines. The date
    ''' column, the month grouping for GrpBy 1 and the quantity come from DateReceived and
    ''' QtyReceived, and rows fall under "Received Items" when GrpBy is not 1 to 3. The totals
    ''' therefore sum received quantity times unit price.
    ''' </summary>
    Public Sub POReceivedReport(ByVal rptSql As String, ByVal GrpBy As Int16, ByVal RptTitle As String)

        Dim Doc As C1.C1Preview.C1PrintDocument = rptBasicSettings(RptTitle, True)

        Dim rdr As OleDbDataReader

        Try
            rdr = POData.rptPODataReader(rptSql, False)
            If Not rdr.HasRows Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        Dim pGroup As String = "ZorvaN"
        Dim bGroup As String = ""
        Dim myRow As Integer = 0

        Dim ra As New C1.C1Preview.RenderArea
        Dim rt As New C1.C1Preview.RenderTable

        Dim bTotal, bLineTotal As Double
        Dim bQty As Integer
        Dim bUnitPrice, bGranTotal As Double

        bTotal = 0.0
        bLineTotal = 0.0
        bQty = 0
        bUnitPrice = 0.0
        bGranTotal = 0.0

        Dim FirstTime As Boolean = True

        rt.RowGroups(0, 1).PageHeader = True

        RndrCell(rt, 0, 0, "PO No", 8, True, "Center", "All")
        RndrCell(rt, 0, 1, "Date", 8, True, "Center", "All")
        RndrCell(rt, 0, 2, "Qty", 8, True, "Center", "All")
        RndrCell(rt, 0, 3, "Part No", 8, True, "Center", "All")
        RndrCell(rt, 0, 4, "Description", 8, True, "Center", "All")
        rt.Cells(0, 4).SpanCols = 3
        RndrCell(rt, 0, 7, "Unit Cost", 8, True, "Center", "All")
        RndrCell(rt, 0, 8, "Extended", 8, True, "Center", "All")

        Dim i As Int16
        For i = 0 To 8
            rt.Cells(0, i).Style.BackColor = Color.Bisque
        Next


        If rdr.HasRows Then
            Do While rdr.Read

                myRow += 1
                bQty = 0
                bUnitPrice = 0.0
                bLineTotal = 0.0
                bGroup = "Unassigned"

                ' Grouping is again decided inline. GrpBy 2 and 3 match POItemsReport, and only
                ' the month source differs.
                If GrpBy = 1 Then
                    If Not IsDBNull(rdr("DateReceived")) Then
                        bGroup = Format(rdr("DateReceived"), "MMMM - yyyy")
                    End If
                ElseIf GrpBy = 2 Then
                    If Not IsDBNull(rdr("Account")) Then
                        bGroup = rdr("Account")
                    End If
                ElseIf GrpBy = 3 Then
                    If Not IsDBNull(rdr("Description")) Then
                        bGroup = rdr("Description")
                    End If
                Else
                    bGroup = "Received Items"
                End If

                If Not bGroup = pGroup Then

                    ' A change of group writes the TOTAL of the finished group and then resets
                    ' only the group sum.
                    If Not FirstTime Then
                        myRow += 1
                        'Total for the previous purchasegroup ...
                        RndrCell(rt, myRow, 7, "TOTAL", 8, False, "Left", "All")
                        RndrCell(rt, myRow, 8, FormatNumber(bGranTotal), 8, False, "Right", "All")
                        bGranTotal = 0.0
                    End If

                    RndrCell(rt, myRow + 1, 0, " ", 10, False, "Left", "None")
                    RndrCell(rt, myRow + 2, 0, bGroup, 12, True, "Left", "None")
                    rt.Cells(myRow + 2, 0).SpanCols = 7

                    myRow = myRow + 3

                End If


                RndrCell(rt, myRow, 0, GetPONum(rdr("PO_ID")), 8, False, "Left", "All")

                If Not IsDBNull(rdr("DateReceived")) Then
                    RndrCell(rt, myRow, 1, FormatDateTime(rdr("DateReceived"), DateFormat.ShortDate), 8, False, "Center", "All")
                Else
                    RndrCell(rt, myRow, 1, " ", 8, False, "Left", "All")
                End If

                If Not IsDBNull(rdr("QtyReceived")) Then
                    RndrCell(rt, myRow, 2, FormatNumber(rdr("QtyReceived")), 8, False, "Center", "All")
                    bQty = rdr("QtyReceived")
                Else
                    RndrCell(rt, myRow, 2, " ", 8, False, "Left", "All")
                End If

                If Not IsDBNull(rdr("PartNo")) Then
                    RndrCell(rt, myRow, 3, rdr("PartNo"), 8, False, "Left", "All")
                Else
                    RndrCell(rt, myRow, 3, " ", 8, False, "Left", "All")
                End If

                If Not IsDBNull(rdr("Description")) Then
                    RndrCell(rt, myRow, 4, rdr("Description"), 8, False, "Left", "All")
                Else
                    RndrCell(rt, myRow, 4, " ", 8, False, "Left", "All")
                End If
                rt.Cells(myRow, 4).SpanCols = 3

                If Not IsDBNull(rdr("UnitPrice")) Then
                    RndrCell(rt, myRow, 7, FormatNumber(rdr("UnitPrice")), 8, False, "Right", "All")
                    bUnitPrice = rdr("UnitPrice")
                Else
                    RndrCell(rt, myRow, 7, " ", 8, False, "Left", "All")
                End If

                ' Four units received at 2.25 give an extended amount of 9.00. A line where either
                ' value is zero or null shows zero and adds nothing.
                If Not bQty = 0 And Not bUnitPrice = 0.0 Then
                    bLineTotal = bQty * bUnitPrice
                    bGranTotal += bLineTotal
                    bTotal += bLineTotal
                End If

                RndrCell(rt, myRow, 8, FormatNumber(bLineTotal), 8, False, "Right", "All")


                pGroup = bGroup
                FirstTime = False
            Loop

            ' The pending last group's TOTAL is written first and the GRAND TOTAL from bTotal
            ' follows it.
            myRow += 1
            RndrCell(rt, myRow, 7, "TOTAL", 8, False, "Left", "All")
            RndrCell(rt, myRow, 8, FormatNumber(bGranTotal), 8, False, "Right", "All")
            myRow += 1
            RndrCell(rt, myRow, 7, "GRAND TOTAL", 8, False, "Left", "All")
            RndrCell(rt, myRow, 8, FormatNumber(bTotal), 8, False, "Right", "All")

            For i = 7 To 8
                rt.Cells(myRow, i).Style.BackColor = Color.Bisque
            Next

        End If

        ra.Children.Add(rt)
        Doc.Body.Children.Add(ra)
        rdr.Close()

        Dim rptPreview As New DALTATOPreview.daltatoPreview
        rptPreview.ShowDocument(Doc, Nothing, "")
        rptPreview = Nothing

    End Sub

    ''' <summary>
    ''' Lists orders on landscape pages with supplier, completion date, invoice number and
    ''' classification, and splits each order's cost into items, taxes, freight and total. GrpBy 1
    ''' groups by the DateOrdered month, 2 by the DateReceived month and 3 by Classification; any
    ''' other value uses one group. The t sums are per group, printed as SUB-TOTAL and reset at each
    ''' change. The s sums feed the GRAND TOTALS row.
    ''' </summary>
    Public Sub BuyReceivedReport(ByVal rptSql As String, ByVal GrpBy As Int16, ByVal RptTitle As String)

        Dim Doc As C1.C1Preview.C1PrintDocument = rptBasicSettings(RptTitle, True)

        Dim rdr As OleDbDataReader

        Try
            rdr = POData.rptPODataReader(rptSql, False)
            If Not rdr.HasRows Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        Dim pGroup As String = "ZorvaN"
        Dim bGroup As String = ""
        Dim myRow As Integer = 0

        Dim ra As New C1.C1Preview.RenderArea
        Dim rt As New C1.C1Preview.RenderTable
        Dim FirstTime As Boolean = True
        ' Amounts are held as Single, which keeps about seven significant digits, so large sums
        ' round more coarsely than the Double sums in PurchasingReport.
        Dim iFreight, iItems, iOther, iTaxes, iTotal, sFreight, sItems, sOther, sTaxes, sTotal As Single
        Dim tFreight, tItems, tOther, tTaxes, tTotal As Single

        sFreight = 0.0
        sItems = 0.0
        sOther = 0.0
        sTaxes = 0.0
        sTotal = 0.0
        tFreight = 0.0
        tItems = 0.0
        tOther = 0.0
        tTaxes = 0.0
        tTotal = 0.0
        rt.RowGroups(0, 1).PageHeader = True

        RndrCell(rt, 0, 0, "PO No", 8, True, "Center", "All")
        RndrCell(rt, 0, 1, "Date", 8, True, "Center", "All")
        ' Supplier spans columns 2 to 4 and Classification spans columns 7 to 8, so ten headings
        ' occupy the thirteen physical columns 0 to 12.
        RndrCell(rt, 0, 2, "Supplier", 8, True, "Center", "All", 3)
        RndrCell(rt, 0, 5, "Received", 8, True, "Center", "All")
        RndrCell(rt, 0, 6, "Invoice #", 8, True, "Center", "All")
        RndrCell(rt, 0, 7, "Classification", 8, True, "Center", "All", 2)
        RndrCell(rt, 0, 9, "Total Items", 8, True, "Center", "All")
        RndrCell(rt, 0, 10, "Taxes", 8, True, "Center", "All")
        RndrCell(rt, 0, 11, "Freight", 8, True, "Center", "All")
        RndrCell(rt, 0, 12, "PO Total", 8, True, "Center", "All")

        Dim i As Int16
        For i = 0 To 12
            rt.Cells(0, i).Style.BackColor = Color.LemonChiffon
        Next


        If rdr.HasRows Then
            Do While rdr.Read

                myRow += 1
                bGroup = "Unassigned"

                If GrpBy = 1 Then
                    If Not IsDBNull(rdr("DateOrdered")) Then
                        bGroup = Format(rdr("DateOrdered"), "MMMM - yyyy")
                    End If
                ElseIf GrpBy = 2 Then
                    If Not IsDBNull(rdr("DateReceived")) Then
                        bGroup = Format(rdr("DateReceived"), "MMMM - yyyy")
                    End If
                ElseIf GrpBy = 3 Then
                    If Not IsDBNull(rdr("Classification")) Then
                        bGroup = rdr("Classification")
                    End If
                Else
                    bGroup = "Purchase-Received Items"
                End If

                If Not bGroup = pGroup Then

                    If Not FirstTime Then
                        myRow += 1
                        'Total for the previous purchasegroup ...
                        RndrCell(rt, myRow, 7, "SUB-TOTAL", 8, False, "Left", "All", 2)
                        RndrCell(rt, myRow, 9, FormatNumber(tItems, 2), 8, False, "Right", "All")
                        RndrCell(rt, myRow, 10, FormatNumber(tTaxes, 2), 8, False, "Right", "All")
                        RndrCell(rt, myRow, 11, FormatNumber(tFreight, 2), 8, False, "Right", "All")
                        RndrCell(rt, myRow, 12, FormatNumber(tTotal, 2), 8, False, "Right", "All")

                        tItems = 0.0
                        tTaxes = 0.0
                        tFreight = 0.0
                        tTotal = 0.0
                        tOther = 0.0
                    End If

                    RndrCell(rt, myRow + 1, 0, " ", 10, False, "Left", "None")
                    RndrCell(rt, myRow + 2, 0, bGroup, 12, True, "Left", "None")
                    ' The heading spans seven columns from column 0 and sits two rows below the
                    ' advanced row, as in the other reports.
                    rt.Cells(myRow + 2, 0).SpanCols = 7

                    myRow = myRow + 3
                End If


                ' The PO number shows what GetPONum returns for the row's UniqueID.
                RndrCell(rt, myRow, 0, GetPONum(rdr("UniqueID")), 8, False, "Left", "All")

                If Not IsDBNull(rdr("DateOrdered")) Then
                    RndrCell(rt, myRow, 1, FormatDateTime(rdr("DateOrdered"), DateFormat.ShortDate), 8, False, "Center", "All")
                Else
                    RndrCell(rt, myRow, 1, " ", 8, False, "Left", "All")
                End If

                If Not IsDBNull(rdr("VendorID")) Then
                    RndrCell(rt, myRow, 2, VendorName(rdr("VendorID")), 8, False, "Left", "All", 3)
                Else
                    RndrCell(rt, myRow, 2, " ", 8, False, "Left", "All")
                End If

                ' The column headed "Received" is filled from DateCompleted, while grouping option
                ' 2 uses DateReceived.
                If Not IsDBNull(rdr("DateCompleted")) Then
                    RndrCell(rt, myRow, 5, FormatDateTime(rdr("DateCompleted"), DateFormat.ShortDate), 8, False, "Left", "All")
                Else
                    RndrCell(rt, myRow, 5, " ", 8, False, "Left", "All")
                End If

                If Not IsDBNull(rdr("InvoiceNo")) Then
                    RndrCell(rt, myRow, 6, rdr("InvoiceNo"), 8, False, "Left", "All")
                Else
                    RndrCell(rt, myRow, 6, " ", 8, False, "Left", "All")
                End If

                If Not IsDBNull(rdr("Classification")) Then
                    RndrCell(rt, myRow, 7, rdr("Classification"), 8, False, "Left", "All", 2)
                Else
                    RndrCell(rt, myRow, 7, " ", 8, False, "Left", "All", 2)
                End If

                ' The per-row amounts are reset before reading, so any null cost field counts as 0
                ' in both the row and the running sums.
                iTaxes = 0.0
                iItems = 0.0
                iOther = 0.0
                iTotal = 0.0
                iFreight = 0.0

                If Not IsDBNull(rdr("CostTaxes")) Then
                    iTaxes = rdr("CostTaxes")
                End If

                If Not IsDBNull(rdr("CostFreight")) Then
                    iFreight = rdr("CostFreight")
                End If

                If Not IsDBNull(rdr("CostOther")) Then
                    iOther = rdr("CostOther")
                End If

                If Not IsDBNull(rdr("CostTotal")) Then
                    iTotal = rdr("CostTotal")
                End If

                ' Items are derived as total minus taxes, freight and other charges. A total of
                ' 230.00 with 20.00 tax, 10.00 freight and 0 other shows 200.00 in the items
                ' column.
                iItems = iTotal - (iTaxes + iFreight + iOther)

                RndrCell(rt, myRow, 9, FormatNumber(iItems, 2), 8, False, "Right", "All")
                RndrCell(rt, myRow, 10, FormatNumber(iTaxes, 2), 8, False, "Right", "All")
                RndrCell(rt, myRow, 11, FormatNumber(iFreight, 2), 8, False, "Right", "All")
                RndrCell(rt, myRow, 12, FormatNumber(iTotal, 2), 8, False, "Right", "All")

                tItems += iItems
                tFreight += iFreight
                tOther += iOther
                tTotal += iTotal
                tTaxes += iTaxes
                sItems += iItems
                sFreight += iFreight
                sOther += iOther
                sTotal += iTotal
                sTaxes += iTaxes

                pGroup = bGroup
                FirstTime = False
            Loop

            ' The last group's sub-totals are still pending after the loop, so they are written
            ' before the grand totals. Columns 7 to 12 of the grand row get the lemon fill.
            myRow += 1
            RndrCell(rt, myRow, 7, "SUB-TOTALS", 8, False, "Left", "All", 2)
            RndrCell(rt, myRow, 9, FormatNumber(tItems, 2), 8, False, "Right", "All")
            RndrCell(rt, myRow, 10, FormatNumber(tTaxes, 2), 8, False, "Right", "All")
            RndrCell(rt, myRow, 11, FormatNumber(tFreight, 2), 8, False, "Right", "All")
            RndrCell(rt, myRow, 12, FormatNumber(tTotal, 2), 8, False, "Right", "All")

            myRow += 1
            RndrCell(rt, myRow, 7, "GRAND TOTALS", 8, False, "Left", "All", 2)
            RndrCell(rt, myRow, 9, FormatNumber(sItems, 2), 8, False, "Right", "All")
            RndrCell(rt, myRow, 10, FormatNumber(sTaxes, 2), 8, False, "Right", "All")
            RndrCell(rt, myRow, 11, FormatNumber(sFreight, 2), 8, False, "Right", "All")
            RndrCell(rt, myRow, 12, FormatNumber(sTotal, 2), 8, False, "Right", "All")

            For i = 7 To 12
                rt.Cells(myRow, i).Style.BackColor = Color.LemonChiffon
            Next

        End If

        ra.Children.Add(rt)
        Doc.Body.Children.Add(ra)
        rdr.Close()

        Dim rptPreview As New DALTATOPreview.daltatoPreview
        rptPreview.ShowDocument(Doc, Nothing, "")
        rptPreview = Nothing

    End Sub

    ''' <summary>
    ''' Lists every order by order month, on landscape pages, with supplier, order, required and
    ''' completed dates, invoice number, status and cost. Rows without a DateOrdered share the group
    ''' "Unassigned Order Date". Cost is summed into a per-month SUB-TOTAL, with the label across
    ''' columns 8 to 9 and the amount in column 10, and into a GRAND-TOTAL over all rows. An empty
    ''' result has already ended the method, so the loop needs no HasRows check.
    ''' </summary>
    Public Sub RptVendors(ByVal rptSql As String, ByVal RptTitle As String)

        Dim Doc As C1.C1Preview.C1PrintDocument = rptBasicSettings(RptTitle, True)

        Dim rdr As OleDbDataReader


        Try
            rdr = POData.rptPODataReader(rptSql, False)
            If Not rdr.HasRows Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        Dim pGroup As String = "ZorvaN"
        Dim bGroup As String = ""
        Dim myRow As Integer = 0

        Dim ra As New C1.C1Preview.RenderArea
        Dim rt As New C1.C1Preview.RenderTable

        Dim FirstTime As Boolean = True
        Dim Cost, bTotal, GStotal As Single
        Dim i As Integer

        bTotal = 0.0
        GStotal = 0.0
        rt.RowGroups(0, 1).PageHeader = True

        RndrCell(rt, 0, 0, "PO No", 8, True, "Center", "All")
        RndrCell(rt, 0, 1, "Date", 8, True, "Center", "All")
        RndrCell(rt, 0, 2, "Supplier", 8, True, "Center", "All", 3)
        RndrCell(rt, 0, 5, "Order Date", 8, True, "Center", "All")
        RndrCell(rt, 0, 6, "Date Required", 8, True, "Center", "All")
        RndrCell(rt, 0, 7, "Completed", 8, True, "Center", "All")
        RndrCell(rt, 0, 8, "Invoice No", 8, True, "Center", "All")
        RndrCell(rt, 0, 9, "Status", 8, True, "Center", "All")
        RndrCell(rt, 0, 10, "Cost", 8, True, "Center", "All")

        ' myRow is still 0 here, so this loop colours the header row.
        For i = 0 To 10
            rt.Cells(myRow, i).Style.BackColor = Color.LemonChiffon
        Next

        Do While rdr.Read

            myRow += 1
            bGroup = "Unassigned Order Date"

            If Not IsDBNull(rdr("DateOrdered")) Then
                bGroup = Format(rdr("DateOrdered"), "MMMM - yyyy")
            End If


            ' A change of month writes the previous month's SUB-TOTAL one row below the advanced
            ' row and resets bTotal. GStotal keeps running.
            If Not bGroup = pGroup Then

                If Not FirstTime Then
                    myRow += 1
                    'Total for the previous purchasegroup ...
                    RndrCell(rt, myRow, 8, "SUB-TOTAL", 8, False, "Left", "All", 2)
                    RndrCell(rt, myRow, 10, FormatNumber(bTotal, 2), 8, False, "Right", "All")
                    bTotal = 0.0
                End If

                RndrCell(rt, myRow + 1, 0, " ", 10, False, "Left", "None")
                RndrCell(rt, myRow + 2, 0, bGroup, 12, True, "Left", "None")
                rt.Cells(myRow + 2, 0).SpanCols = 7

                myRow = myRow + 3
            End If

            ' The PO number shows what GetPONum returns for the row's UniqueID.
            RndrCell(rt, myRow, 0, GetPONum(rdr("UniqueID")), 8, False, "Left", "All")

            If Not IsDBNull(rdr("PODate")) Then
                RndrCell(rt, myRow, 1, FormatDateTime(rdr("PODate"), DateFormat.ShortDate), 8, False, "Center", "All")
            Else
                RndrCell(rt, myRow, 1, " ", 8, False, "Left", "All")
            End If

            If Not IsDBNull(rdr("VendorID")) Then
                RndrCell(rt, myRow, 2, VendorName(rdr("VendorID")), 8, False, "Left", "All", 3)
            Else
                RndrCell(rt, myRow, 2, " ", 8, False, "Left", "All")
            End If

            If Not IsDBNull(rdr("DateOrdered")) Then
                RndrCell(rt, myRow, 5, FormatDateTime(rdr("DateOrdered"), DateFormat.ShortDate), 8, False, "Center", "All")
            Else
                RndrCell(rt, myRow, 5, " ", 8, False, "Left", "All")
            End If

            If Not IsDBNull(rdr("DateRequired")) Then
                RndrCell(rt, myRow, 6, FormatDateTime(rdr("DateRequired"), DateFormat.ShortDate), 8, False, "Center", "All")
            Else
                RndrCell(rt, myRow, 6, " ", 8, False, "Left", "All")
            End If

            If Not IsDBNull(rdr("DateCompleted")) Then
                RndrCell(rt, myRow, 7, FormatDateTime(rdr("DateCompleted"), DateFormat.ShortDate), 8, False, "Center", "All")
            Else
                RndrCell(rt, myRow, 7, " ", 8, False, "Left", "All")
            End If

            If Not IsDBNull(rdr("InvoiceNo")) Then
                RndrCell(rt, myRow, 8, rdr("InvoiceNo"), 8, False, "Left", "All")
            Else
                RndrCell(rt, myRow, 8, " ", 8, False, "Left", "All")
            End If

            If Not IsDBNull(rdr("Status")) Then
                RndrCell(rt, myRow, 9, POStatus(rdr("Status")), 8, False, "Left", "All")
            Else
                RndrCell(rt, myRow, 9, " ", 8, False, "Left", "All", 2)
            End If

            ' Cost is reset on every row, so a null CostTotal prints 0.00 and adds nothing to
            ' either sum.
            Cost = 0.0

            If Not IsDBNull(rdr("CostTotal")) Then
                Cost = rdr("CostTotal")
            End If

            RndrCell(rt, myRow, 10, FormatNumber(Cost, 2), 8, False, "Right", "All")

            bTotal += Cost
            GStotal += Cost

            pGroup = bGroup
            FirstTime = False
        Loop

        ' The last month's SUB-TOTAL is pending after the loop and is written before the
        ' GRAND-TOTAL. Columns 8 to 10 of the final row get the lemon fill.
        myRow += 1
        RndrCell(rt, myRow, 8, "SUB-TOTAL", 8, False, "Left", "All", 2)
        RndrCell(rt, myRow, 10, FormatNumber(bTotal, 2), 8, False, "Right", "All")

        myRow += 1
        RndrCell(rt, myRow, 8, "GRAND-TOTAL", 8, False, "Left", "All", 2)
        RndrCell(rt, myRow, 10, FormatNumber(GStotal, 2), 8, False, "Right", "All")

        For i = 8 To 10
            rt.Cells(myRow, i).Style.BackColor = Color.LemonChiffon
        Next

        ra.Children.Add(rt)
        Doc.Body.Children.Add(ra)
        rdr.Close()

        Dim rptPreview As New DALTATOPreview.daltatoPreview
        rptPreview.ShowDocument(Doc, Nothing, "")
        rptPreview = Nothing

    End Sub

    ''' <summary>
    ''' Writes one four-column budget row: label, budget, actual and difference, all centred at size
    ''' 10 with borders. The difference turns red when Val reads a negative number from the start of
    ''' its text, so "-120.00" gives -120. Val stops at the first comma, so "-1,200.00" reads as -1,
    ''' which is still negative. A label of exactly "TOTALS" makes the row bold, and IsHeader gives
    ''' it a lavender fill.
    ''' </summary>
    Private Sub ShowBudgetRow(ByRef ctbl As C1.C1Preview.RenderTable, ByVal tRow As Integer, ByVal strCat As String,
    ByVal strBud As String, ByVal strAct As String, ByVal strDiff As String, Optional ByVal IsHeader As Boolean = False)

        Dim HdrColor As Color = Color.Lavender

        RndrCell(ctbl, tRow, 0, strCat, 10, False, "Center", "All")
        RndrCell(ctbl, tRow, 1, strBud, 10, False, "Center", "All")
        RndrCell(ctbl, tRow, 2, strAct, 10, False, "Center", "All")
        RndrCell(ctbl, tRow, 3, strDiff, 10, False, "Center", "All")

        If Val(strDiff) < 0 Then ctbl.Cells(tRow, 3).Style.TextColor = Color.Red

        If strCat = "TOTALS" Then
            For i As Integer = 0 To 3
                ctbl.Cells(tRow, i).Style.FontBold = True
            Next
        End If

        If IsHeader Then
            For i As Int16 = 0 To 3
                ctbl.Cells(tRow, i).Style.BackColor = HdrColor
            Next
        End If


    End Sub

    ''' <summary>
    ''' Fills bBud and bAct from the bud_ and act_ columns for month tMon (1 for JAN through 12 for
    ''' DEC) of the reader's current row, then sets bDif to budget minus actual. Null columns count
    ''' as 0, and a tMon outside 1 to 12 leaves all three at 0. With budget 500 and actual 620, bDif
    ''' is -120. The outputs are ByRef, so ReportBudgetAll can pass array elements and have them
    ''' filled in place.
    ''' </summary>
    Private Sub GetBUDAmounts(ByVal rdr As OleDbDataReader, ByVal tMon As Int16, ByRef bBud As Double, ByRef bAct As Double, ByRef bDif As Double)

        bBud = 0.0
        bAct = 0.0
        bDif = 0.0

        Select Case tMon
            Case 1 'JAN
                If Not IsDBNull(rdr("act_JAN")) Then
                    bAct = rdr("act_JAN")
                End If

                If Not IsDBNull(rdr("bud_JAN")) Then
                    bBud = rdr("bud_JAN")
                End If

            Case 2 'FEB
                If Not IsDBNull(rdr("act_FEB")) Then
                    bAct = rdr("act_FEB")
                End If

                If Not IsDBNull(rdr("bud_FEB")) Then
                    bBud = rdr("bud_FEB")
                End If

            Case 3 'MAR
                If Not IsDBNull(rdr("act_MAR")) Then
                    bAct = rdr("act_MAR")
                End If

                If Not IsDBNull(rdr("bud_MAR")) Then
                    bBud = rdr("bud_MAR")
                End If

            Case 4 'APR
                If Not IsDBNull(rdr("act_APR")) Then
                    bAct = rdr("act_APR")
                End If

                If Not IsDBNull(rdr("bud_APR")) Then
                    bBud = rdr("bud_APR")
                End If
            Case 5 'MAY
                If Not IsDBNull(rdr("act_MAY")) Then
                    bAct = rdr("act_MAY")
                End If

                If Not IsDBNull(rdr("bud_MAY")) Then
                    bBud = rdr("bud_MAY")
                End If

            Case 6 'JUN
                If Not IsDBNull(rdr("act_JUN")) Then
                    bAct = rdr("act_JUN")
                End If

                If Not IsDBNull(rdr("bud_JUN")) Then
                    bBud = rdr("bud_JUN")
                End If

            Case 7 'JUL
                If Not IsDBNull(rdr("act_JUL")) Then
                    bAct = rdr("act_JUL")
                End If

                If Not IsDBNull(rdr("bud_JUL")) Then
                    bBud = rdr("bud_JUL")
                End If

            Case 8 'AUG
                If Not IsDBNull(rdr("act_AUG")) Then
                    bAct = rdr("act_AUG")
                End If

                If Not IsDBNull(rdr("bud_AUG")) Then
                    bBud = rdr("bud_AUG")
                End If

            Case 9 'SEP
                If Not IsDBNull(rdr("act_SEP")) Then
                    bAct = rdr("act_SEP")
                End If

                If Not IsDBNull(rdr("bud_SEP")) Then
                    bBud = rdr("bud_SEP")
                End If

            Case 10 'OCT
                If Not IsDBNull(rdr("act_OCT")) Then
                    bAct = rdr("act_OCT")
                End If

                If Not IsDBNull(rdr("bud_OCT")) Then
                    bBud = rdr("bud_OCT")
                End If

            Case 11 'NOV
                If Not IsDBNull(rdr("act_NOV")) Then
                    bAct = rdr("act_NOV")
                End If

                If Not IsDBNull(rdr("bud_NOV")) Then
                    bBud = rdr("bud_NOV")
                End If

            Case 12 'DEC
                If Not IsDBNull(rdr("act_DEC")) Then
                    bAct = rdr("act_DEC")
                End If

                If Not IsDBNull(rdr("bud_DEC")) Then
                    bBud = rdr("bud_DEC")
                End If

        End Select

        bDif = bBud - bAct

    End Sub

    ''' <summary>
    ''' Prints budget against actual, month by month, for the first row of a parameterised query,
    ''' followed by a TOTALS row. values are passed with strSQL to POData.MainDataReader. Only one
    ''' row is read, and any further rows are ignored.
    ''' </summary>
    Public Sub ReportBudgetSingle(ByVal strSQL As String, ByVal strTitle As String, ByVal ParamArray values() As Object)

        Dim rdr As OleDbDataReader
        rdr = POData.MainDataReader(strSQL, values)

        ' No rows means no report and no message.
        If Not rdr.HasRows Then
            rdr.Close()
            Exit Sub
        End If

        rdr.Read()

        Dim Doc As C1.C1Preview.C1PrintDocument = rptBasicSettings(strTitle)
        Dim myRow As Integer = 0

        Dim rt As New C1.C1Preview.RenderTable
        Dim hdr As New C1.C1Preview.RenderParagraph
        Dim ra As New C1.C1Preview.RenderArea

        Dim bBud As Double = 0.0
        Dim bAct As Double = 0.0
        Dim bDif As Double

        'Accumulate Totals
        Dim GrandBud As Double = 0.0
        Dim GrandAct As Double = 0.0
        Dim GrandDif As Double = 0.0

        ShowBudgetRow(rt, 0, "MONTH", "BUDGET", "ACTUAL", "DIFFERENCE", True)

        Dim i As Int16
        ' i serves as both the table row and the month number, so January lands on row 1, just
        ' under the header on row 0.
        For i = 1 To 12
            bBud = 0.0
            bAct = 0.0
            bDif = 0.0

            GetBUDAmounts(rdr, i, bBud, bAct, bDif)

            GrandAct += bAct
            GrandBud += bBud
            ' GrandDif sums the monthly differences, which equals GrandBud minus GrandAct.
            GrandDif += bDif

            ShowBudgetRow(rt, i, DateAndTime.MonthName(i), FormatCurrency(bBud, 2), FormatCurrency(bAct, 2), FormatCurrency(bDif, 2))

        Next i

        ' After the loop ends, i has moved past 12 to 13, so the TOTALS row lands directly under
        ' December.
        ShowBudgetRow(rt, i, "TOTALS", FormatCurrency(GrandBud, 2), FormatCurrency(GrandAct, 2), FormatCurrency(GrandDif, 2))

        ' hdr is an empty paragraph placed above the table in the same area.
        ra.Children.Add(hdr)
        ra.Children.Add(rt)
        Doc.Body.Children.Add(ra)

        Dim rptPreview As New DALTATOPreview.daltatoPreview
        rptPreview.ShowDocument(Doc, Nothing, "")
        rptPreview = Nothing

        ' The reader stays open until the preview call returns, and the document is disposed only
        ' after ShowDocument has returned.
        rdr.Close()
        Doc.Dispose()
        Doc = Nothing

    End Sub

    ''' <summary>
    ''' Prints a section per month for every budget category the query returns, then a final TOTALS
    ''' row for the year. All rows are first read into arrays and the reader is closed. The table is
    ''' then built month by month, listing each category's budget, actual and difference and closing
    ''' each month with a TOTALS row.
    ''' </summary>
    Public Sub ReportBudgetAll(ByVal strSQL As String, ByVal strTitle As String, ByVal ParamArray values() As Object)

        Dim rdr As OleDbDataReader
        rdr = POData.MainDataReader(strSQL, values)

        If Not rdr.HasRows Then
            rdr.Close()
            Exit Sub
        End If

        ' The arrays run from 0 to 50 and are filled from index 1, so at most 50 categories fit; a
        ' 51st row would index past the bounds and raise an exception. Month index 0 is never
        ' used.
        Dim bCat(50) As String '50 Possible Budget Categories...
        Dim bBud(50, 12) As Single
        Dim bAct(50, 12) As Single
        Dim bDif(50, 12) As Single

        Dim tCat As Integer = 0
        Dim tMon As Int16 = 0

        Do While rdr.Read
            tCat += 1
            ' BudCat supplies the category label. The twelve months for this row go straight into
            ' the arrays through GetBUDAmounts' ByRef outputs.
            bCat(tCat) = rdr("BudCat")

            For tMon = 1 To 12
                'JAN - DEC
                GetBUDAmounts(rdr, tMon, bBud(tCat, tMon), bAct(tCat, tMon), bDif(tCat, tMon))
            Next

        Loop
        rdr.Close()

        Dim Doc As C1.C1Preview.C1PrintDocument = rptBasicSettings(strTitle)

        Dim rt As New C1.C1Preview.RenderTable
        Dim hdr As New C1.C1Preview.RenderParagraph
        Dim ra As New C1.C1Preview.RenderArea

        Dim myRow As Integer = 0
        Dim i As Integer = 0

        'Accumulate Totals by Month
        Dim GrandBud As Single = 0.0
        Dim GrandAct As Single = 0.0
        Dim GrandDif As Single = 0.0

        'Accumulate Month Totals by Category'
        Dim tBudget As Single
        Dim tActual As Single
        Dim tDiffer As Single

        ' Each month takes a title row (blue, bold, size 14, spanning four columns), a header row,
        ' one row per category and a TOTALS row. With three categories that is six rows per month,
        ' so January's title is row 1 and February's is row 7; row 0 stays unused.
        For tMon = 1 To 12

            tBudget = 0.0
            tActual = 0.0
            tDiffer = 0.0

            myRow += 1
            rt.Cells(myRow, 0).SpanCols = 4
            rt.Cells(myRow, 0).Style.TextColor = Color.Blue
            rt.Cells(myRow, 0).Style.FontBold = True
            rt.Cells(myRow, 0).Style.FontSize = 14
            rt.Cells(myRow, 0).Text = DateAndTime.MonthName(tMon)

            myRow += 1

            ShowBudgetRow(rt, myRow, "CATEGORY", "BUDGET", "ACTUAL", "DIFFERENCE", True)

            ' Categories print in the order the query returned them, and each adds to the month's
            ' running totals.
            For i = 1 To tCat

                myRow += 1
                ShowBudgetRow(rt, myRow, bCat(i),
                                FormatNumber(bBud(i, tMon), 2),
                                FormatNumber(bAct(i, tMon), 2),
                                FormatNumber(bDif(i, tMon), 2)
                                )

                'Accumulate totals
                tBudget += bBud(i, tMon)
                tActual += bAct(i, tMon)
                tDiffer += bDif(i, tMon)

            Next

            myRow += 1
            ShowBudgetRow(rt, myRow, "TOTALS", FormatNumber(tBudget, 2), FormatNumber(tActual, 2), FormatNumber(tDiffer, 2))

            'Save the Monthly Totals
            GrandBud += tBudget
            GrandAct += tActual
            GrandDif += tDiffer

        Next

        ' A blank row separates the last month from the year TOTALS row.
        myRow += 1
        rt.Cells(myRow, 0).Text = " "

        myRow += 1
        ShowBudgetRow(rt, myRow, "TOTALS", FormatNumber(GrandBud, 2), FormatNumber(GrandAct, 2), FormatNumber(GrandDif, 2))

        ra.Children.Add(hdr)
        ra.Children.Add(rt)
        Doc.Body.Children.Add(ra)

        Dim rptPreview As New DALTATOPreview.daltatoPreview
        rptPreview.ShowDocument(Doc, Nothing, "")
        rptPreview = Nothing

        rdr.Close()
        Doc.Dispose()
        Doc = Nothing

    End Sub


End Module
