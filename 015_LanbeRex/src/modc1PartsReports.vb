' Builds printable reports on inventory parts with the C1Preview document model, then passes each
' finished C1PrintDocument to a daltatoPreview object to preview, print or save it. Each public
' entry point runs a query through PartsData or its own OleDbConnection. It starts a page-framed
' document from rptBasicSettings and fills RenderTables through the shared cell helpers RndrCell,
' rndrInfoRow and InfoRow. Single-part reports stack sections, each a SectionHeader strip followed
' by a label/value table. List reports emit one header row on the first pass and then one grid row
' per reader record. The reader must already be on a row before any section or row builder reads
' from it, and sections appear in the body in the order they are added.
Imports System.Data.OleDb
Imports C1.C1Preview

Module modc1PartsReports
    ''' <summary>
    ''' Nine slots filled by GetUserFields: index 0 holds the UserGroup column and indexes 1 through
    ''' 8 hold User1 through User8 of the settings row. The values persist between calls because the
    ''' array lives at module level.
    ''' </summary>
    Dim UserFields(8) As String
    ''' <summary>
    ''' Returns a fresh document whose every page carries the report title right-aligned above a
    ''' default rule and a right-aligned "Page x of y" footer below a rule; the bracketed PageNo and
    ''' PageCount tags are left for the document to fill when it paginates. oLandscape only switches
    ''' page orientation: the list reports pass True, while the single-part and transfer reports use
    ''' portrait.
    ''' </summary>
    Public Function rptBasicSettings(ByVal rptTitle As String, Optional ByVal oLandscape As Boolean = False) As C1PrintDocument
        Dim doc As New C1PrintDocument
        With doc
            ' Clear empties the new document so the body starts with no content before callers
            ' append their areas.
            .Clear()
            .PageLayout.PageHeader = New RenderText(rptTitle)
            .PageLayout.PageHeader.Style.TextAlignHorz = AlignHorzEnum.Right
            .PageLayout.PageHeader.Style.Spacing.Bottom = "0.5cm"
            .PageLayout.PageHeader.Style.Borders.Bottom = LineDef.Default
            .PageLayout.PageFooter = New RenderText("Page [PageNo] of [PageCount]")
            .PageLayout.PageFooter.Style.TextAlignHorz = AlignHorzEnum.Right
            .PageLayout.PageFooter.Style.Spacing.Top = "0.5cm"
            .PageLayout.PageFooter.Style.Borders.Top = LineDef.Default
            .PageLayout.PageSettings.Landscape = oLandscape
        End With
        rptBasicSettings = doc
    End Function
    ''' <summary>
    ''' Writes text and styling into one table cell in a single call. Alignment and border are
    ''' chosen by exact, case-sensitive strings, so a value such as "center" or "None" matches no
    ''' Case and leaves the cell's default alignment or borders untouched. Borders are drawn 1pt
    ''' black on the named side, or on all four sides for "All".
    ''' </summary>
    Private Sub RndrCell(ByVal ctble As RenderTable, ByVal cRow As Integer, ByVal cCol As Integer, Optional ByVal cText As String = "", _
                         Optional ByVal cSize As Integer = 10, _
                         Optional ByVal cBold As Boolean = False, _
                         Optional ByVal cAlign As String = "Left", Optional ByVal cBorder As String = "None", _
                         Optional ByVal cSpan As Short = 0)

        With ctble.Cells(cRow, cCol)
            ' Empty or whitespace-only text is replaced by a single space, so a cell always
            ' receives some text; for example "  " becomes " ".
            If Trim(cText) <> "" Then .Text = cText Else .Text = " "
            .Style.FontSize = cSize
            .Style.FontBold = cBold
            Select Case cAlign
                Case "Left" : .Style.TextAlignHorz = AlignHorzEnum.Left
                Case "Right" : .Style.TextAlignHorz = AlignHorzEnum.Right
                Case "Center" : .Style.TextAlignHorz = AlignHorzEnum.Center
                Case "Justify" : .Style.TextAlignHorz = AlignHorzEnum.Justify
            End Select
            Select Case cBorder
                Case "Top" : .Style.Borders.Top = New LineDef("1pt", Color.Black)
                Case "Bottom" : .Style.Borders.Bottom = New LineDef("1pt", Color.Black)
                Case "All" : .Style.Borders.All = New LineDef("1pt", Color.Black)
                Case "Left" : .Style.Borders.Left = New LineDef("1pt", Color.Black)
                Case "Right" : .Style.Borders.Right = New LineDef("1pt", Color.Black)
            End Select
            ' A span of 0 (the default) leaves the cell's existing SpanCols alone, which is why
            ' many callers set SpanCols themselves after the call instead of passing cSpan.
            If cSpan > 0 Then .SpanCols = cSpan
        End With
    End Sub
    ''' <summary>
    ''' Adds a bold, centered, lavender-shaded title strip to the end of the document body, spanning
    ''' six columns of its own one-row table. Every caller adds it before its own area, so the strip
    ''' sits directly above the section it names.
    ''' </summary>
    Private Sub SectionHeader(doc As C1.C1Preview.C1PrintDocument, strHeader As String)
        Dim area As New RenderArea
        With area
            Dim table As New RenderTable
            table.Rows.Insert(0, 1)
            ' Marks row 0 as a page-header row group of the strip's table.
            table.RowGroups(0, 1).PageHeader = True
            table.Cells(0, 0).SpanCols = 6
            table.Cells(0, 0).Text = strHeader
            table.Cells(0, 0).Style.FontBold = True
            table.Cells(0, 0).Style.TextAlignHorz = AlignHorzEnum.Center
            table.Cells(0, 0).Style.BackColor = Color.Lavender
            area.Children.Add(table)
            doc.Body.Children.Add(area)
        End With
    End Sub
    ''' <summary>
    ''' Fills one label/value line of a section table. The label goes in column 0, spanning columns
    ''' 0-2 in regular 12pt; the value goes in column 3, spanning columns 3-10 in bold 12pt. The
    ''' caller chooses row indexes; the section builders leave row 0 unused and put blank " " rows
    ''' at the top and bottom for spacing.
    ''' </summary>
    Private Sub rndrInfoRow(ByVal ctble As RenderTable, ByVal cRow As Integer, ByVal rTitle As String, ByVal rValue As String)
        ctble.Cells(cRow, 0).Text = rTitle
        ctble.Cells(cRow, 0).SpanCols = 3
        ctble.Cells(cRow, 0).Style.FontSize = 12
        ctble.Cells(cRow, 0).Style.FontBold = False
        ctble.Cells(cRow, 3).Text = rValue
        ctble.Cells(cRow, 3).SpanCols = 8
        ctble.Cells(cRow, 3).Style.FontSize = 12
        ctble.Cells(cRow, 3).Style.FontBold = True
    End Sub
    ''' <summary>
    ''' Loads the settings row whose ModuleNo is '3000' into UserFields. If the first query finds
    ''' nothing, it closes that reader, asks modInventory.CreateSettings to create settings and
    ''' queries once more. If the second query also returns no rows, the array keeps its previous
    ''' contents; the reader is closed on both paths.
    ''' </summary>
    Private Sub GetUserFields()
    Dim rdr As OleDbDataReader
    Dim sSQL As String = "SELECT * FROM ModSettings WHERE ModuleNo = '3000'"
    rdr = PartsData.MainDataReader(sSQL)
    If rdr.HasRows = False Then
      rdr.Close()
      modInventory.CreateSettings()
      rdr = PartsData.MainDataReader(sSQL)
    End If
    If rdr.HasRows Then
      ' Only the first matching row is read; any further ModSettings rows with the same ModuleNo
      ' are ignored.
      rdr.Read()
      UserFields(0) = rdr("UserGroup")
      UserFields(1) = rdr("User1")
      UserFields(2) = rdr("User2")
      UserFields(3) = rdr("User3")
      UserFields(4) = rdr("User4")
      UserFields(5) = rdr("User5")
      UserFields(6) = rdr("User6")
      UserFields(7) = rdr("User7")
      UserFields(8) = rdr("User8")
    End If
    rdr.Close()
  End Sub
  ''' <summary>
  ''' Prints the full sheet for one part identified by its PartCnt key: General Information, then
  ''' Inventory Information, then one section per related Special record. A missing part, or any
  ''' exception while opening the reader, ends the call silently with no document shown.
  ''' </summary>
  Public Sub PrintInventoryItem(ByVal PartID As Integer, Optional ByVal showPreview As Boolean = True, Optional ByVal qwkPrint As Boolean = False)
        Dim sSQL As String = "SELECT * FROM Inventory WHERE PartCnt = " & PartID.ToString
        Dim rdr As OleDb.OleDbDataReader
        Try
            rdr = PartsData.rptMainDataReader(sSQL, False)
            If rdr.HasRows = False Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        ' Moves the reader onto its first row; PartGeneralInfo and PartInventory both read from
        ' this same current row, so they must run before the reader advances.
        rdr.Read()

        ' The part's Description becomes the page-header title of every page.
        Dim strRefNo As String = rdr("Description")
        Dim doc As C1PrintDocument = rptBasicSettings(strRefNo)

        PartGeneralInfo(doc, rdr)

        PartInventory(doc, rdr)

    ' The Special sections come from a separate query keyed by the part ID text, so they are
    ' appended after the two Inventory-based sections.
    PrintSpecialFields(doc, PartID.ToString)

    Dim test As New DALTATOPreview.daltatoPreview()
    ' showPreview takes priority over qwkPrint: showPreview True always previews, (False, True)
    ' prints without a dialog, and (False, False) opens the print dialog.
    If showPreview = True Then
      test.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
    ElseIf qwkPrint = True Then
      test.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pNoDialog, "")
    Else
      test.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPrintDialog, "")
    End If
        test = Nothing
    End Sub
  ''' <summary>
  ''' Appends the General Information section for the reader's current row. Each nullable column
  ''' becomes a blank value rather than being skipped, so the labels always fill rows 2 through 10
  ''' in the same order. The section is an area holding an empty paragraph and then the table, added
  ''' after the SectionHeader strip.
  ''' </summary>
  Private Sub PartGeneralInfo(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader)


        Dim oArea As New RenderArea
        Dim oTable As New RenderTable
        Dim oPara As New RenderParagraph

        SectionHeader(doc, "General Information")

    rndrInfoRow(oTable, 1, " ", " ")
    rndrInfoRow(oTable, 2, "Description:", rdr("Description"))
    If IsDBNull(rdr("Reference")) = False Then
            rndrInfoRow(oTable, 3, "Reference:", rdr("Reference"))
        Else
            rndrInfoRow(oTable, 3, "Reference:", " ")
    End If

    If IsDBNull(rdr("PartNo")) = False Then
      rndrInfoRow(oTable, 4, "Part No:", rdr("PartNo"))
    Else
      rndrInfoRow(oTable, 4, "Part No:", " ")
    End If
    If IsDBNull(rdr("Manufacturer")) = False Then
      rndrInfoRow(oTable, 5, "Manufacturer:", rdr("Manufacturer"))
    Else
      rndrInfoRow(oTable, 5, "Manufacturer:", " ")
    End If

        If IsDBNull(rdr("Vendor")) = False Then
            rndrInfoRow(oTable, 6, "Primary Vendor:", rdr("Vendor"))
        Else
            rndrInfoRow(oTable, 6, "Primary Vendor:", " ")
    End If
    If IsDBNull(rdr("Location")) = False Then
      rndrInfoRow(oTable, 7, "Location:", rdr("Location"))
    Else
      rndrInfoRow(oTable, 7, "Location:", " ")
    End If

        If IsDBNull(rdr("StorageLocation")) = False Then
            rndrInfoRow(oTable, 8, "Storage Location:", rdr("StorageLocation"))
        Else
            rndrInfoRow(oTable, 8, "Storage Location:", " ")
    End If
        If IsDBNull(rdr("UnitPrice")) = False Then
            ' FormatCurrency applies the current regional currency settings, so a UnitPrice of
            ' 12.5 shows as the local form of 12.50 with the currency symbol.
            rndrInfoRow(oTable, 9, "Unit Price:", FormatCurrency(rdr("UnitPrice")))
        Else
            rndrInfoRow(oTable, 9, "UnitPrice:", " ")
    End If
    If IsDBNull(rdr("Specs")) = False Then
      rndrInfoRow(oTable, 10, "Specifications:", rdr("Specs"))
    Else
      rndrInfoRow(oTable, 10, "Specifications:", " ")
    End If
    rndrInfoRow(oTable, 11, " ", " ")
    oArea.Children.Add(oPara)
        oArea.Children.Add(oTable)
        doc.Body.Children.Add(oArea)
    End Sub
  ''' <summary>
  ''' Appends the Inventory Information section from the same reader row that PartGeneralInfo used.
  ''' Quantities are shown with two decimals through FormatNumber; for example, an InStockQty of 7
  ''' renders as "7.00". Null stock, minimum, maximum and reorder values print as "0", while a null
  ''' UnitType or ItemUnit prints blank.
  ''' </summary>
  Private Sub PartInventory(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader)


        Dim oArea As New RenderArea
        Dim oTable As New RenderTable
        Dim oPara As New RenderParagraph

    SectionHeader(doc, "Inventory Information")
    rndrInfoRow(oTable, 1, " ", " ")
    If IsDBNull(rdr("InStockQty")) = False Then
      rndrInfoRow(oTable, 2, "Quantity In Stock", FormatNumber(rdr("InStockQty"), 2))
    Else
      rndrInfoRow(oTable, 2, "Quantity In Stock", "0")
    End If
    If IsDBNull(rdr("MinLevel")) = False Then
      rndrInfoRow(oTable, 3, "Mimimun Level:", FormatNumber(rdr("MinLevel"), 2))
    Else
      rndrInfoRow(oTable, 3, "Mimimun Level:", "0")
    End If
    If IsDBNull(rdr("MaxLevel")) = False Then
      rndrInfoRow(oTable, 4, "Maximun Level:", FormatNumber(rdr("MaxLevel"), 2))
    Else
      rndrInfoRow(oTable, 4, "Maximun Level:", "0")
    End If
    If IsDBNull(rdr("Reorder")) = False Then
      rndrInfoRow(oTable, 5, "Reorder Quantity:", FormatNumber(rdr("Reorder"), 2))
    Else
      rndrInfoRow(oTable, 5, "Reorder Quantity:", "0")
    End If
    If IsDBNull(rdr("UnitType")) = False Then
            rndrInfoRow(oTable, 6, "Unit Type:", rdr("UnitType"))
        Else
            rndrInfoRow(oTable, 6, "Unit Type:", " ")
    End If
    If IsDBNull(rdr("ItemUnit")) = False Then
      rndrInfoRow(oTable, 7, "Items Per Unit:", FormatNumber(rdr("ItemUnit"), 2))
    Else
      rndrInfoRow(oTable, 7, "Items Per Unit:", " ")
    End If
        rndrInfoRow(oTable, 8, " ", " ")
        oArea.Children.Add(oPara)
        oArea.Children.Add(oTable)
        doc.Body.Children.Add(oArea)
    End Sub
    ''' <summary>
    ''' Builds a section from the group-title and user-field columns of the reader's current row.
    ''' The section header is GrpTitle, and rows 2 through 9 pair Title1..Title8 with User1..User8,
    ''' blanking null values. GetUserFields runs first and refreshes the module-level UserFields
    ''' array, while the rows written here take their labels and values from rdr.
    ''' </summary>
    Private Sub PartUserFields(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader)


        Dim oArea As New RenderArea
        Dim oTable As New RenderTable
        Dim oPara As New RenderParagraph
        GetUserFields()
    ' A null GrpTitle adds nothing to the document, neither header nor table.
    If IsDBNull(rdr("GrpTitle")) Then
    Else
      SectionHeader(doc, rdr("GrpTitle"))


      rndrInfoRow(oTable, 1, " ", " ")
        If IsDBNull(rdr("User1")) = False Then
            rndrInfoRow(oTable, 2, rdr("Title1"), rdr("User1"))
        Else
            rndrInfoRow(oTable, 2, rdr("Title1"), " ")
    End If
        If IsDBNull(rdr("User2")) = False Then
            rndrInfoRow(oTable, 3, rdr("Title2"), rdr("User2"))
        Else
            rndrInfoRow(oTable, 3, rdr("Title2"), " ")
    End If
        If IsDBNull(rdr("User3")) = False Then
            rndrInfoRow(oTable, 4, rdr("Title3"), rdr("User3"))
        Else
            rndrInfoRow(oTable, 4, rdr("Title3"), " ")
    End If
        If IsDBNull(rdr("User4")) = False Then
            rndrInfoRow(oTable, 5, rdr("Title4"), rdr("User4"))
        Else
            rndrInfoRow(oTable, 5, rdr("Title4"), " ")
    End If
        If IsDBNull(rdr("User5")) = False Then
            rndrInfoRow(oTable, 6, rdr("Title5"), rdr("User5"))
        Else
            rndrInfoRow(oTable, 6, rdr("Title5"), " ")
    End If
        If IsDBNull(rdr("User6")) = False Then
            rndrInfoRow(oTable, 7, rdr("Title6"), rdr("User6"))
        Else
            rndrInfoRow(oTable, 7, rdr("Title6"), " ")
    End If
        If IsDBNull(rdr("User7")) = False Then
            rndrInfoRow(oTable, 8, rdr("Title7"), rdr("User7"))
        Else
            rndrInfoRow(oTable, 8, rdr("Title7"), " ")
    End If
        If IsDBNull(rdr("User8")) = False Then
            rndrInfoRow(oTable, 9, rdr("Title8"), rdr("User8"))
        Else
            rndrInfoRow(oTable, 9, rdr("Title8"), " ")
    End If
        rndrInfoRow(oTable, 10, " ", " ")
        oArea.Children.Add(oPara)
        oArea.Children.Add(oTable)
        doc.Body.Children.Add(oArea)
    End If
  End Sub
  ''' <summary>
  ''' With IsHeader True, renders the column header row at row 0; otherwise renders one data row at
  ''' tRow for the Inventory record whose PartCnt equals PartID, opening and closing its own
  ''' connection for that call. Columns run 0 through 16: Reference 0-1, Description 2-5, Part No
  ''' 6-7, four quantities 8-11, Unit Cost 12, Extended Cost 13-14 and Storage 15-16. Data rows use
  ''' the same spans as the header so the cells line up. The caller's reader stays open on another
  ''' connection while this one queries.
  ''' </summary>
  Private Function ShowPartRow(ByVal PartID As Integer, ByVal Doc As C1PrintDocument, ByVal tbl As RenderTable, ByVal tRow As Integer, Optional ByVal IsHeader As Boolean = False) As Double
        Dim sConn As String
        Dim cnn As OleDbConnection
        Dim cmd As OleDbCommand
        If IsHeader = True Then
            ' Inserting zero rows adds nothing; row 0 comes into being when the header cells below
            ' are written, and RowGroups(0, 1) then marks it to repeat at the top of each printed
            ' page.
            tbl.Rows.Insert(0, 0)
            tbl.RowGroups(0, 1).PageHeader = True
            RndrCell(tbl, 0, 0, "Reference", 8, True, "Center", "All")
            tbl.Cells(0, 0).SpanCols = 2

            RndrCell(tbl, 0, 2, "Description", 8, True, "Center", "All")
            tbl.Cells(0, 2).SpanCols = 4

            RndrCell(tbl, 0, 6, "Part No", 8, True, "Center", "All")
            tbl.Cells(0, 6).SpanCols = 2

            RndrCell(tbl, 0, 8, "On Hand", 8, True, "Center", "All")
            RndrCell(tbl, 0, 9, "Max Level", 8, True, "Center", "All")
            RndrCell(tbl, 0, 10, "Min Level", 8, True, "Center", "All")
            RndrCell(tbl, 0, 11, "Order Qty", 8, True, "Center", "All")
            RndrCell(tbl, 0, 12, "Unit Cost", 8, True, "Center", "All")
            RndrCell(tbl, 0, 13, "Extended Cost", 8, True, "Center", "All")
            tbl.Cells(0, 13).SpanCols = 2

            RndrCell(tbl, 0, 15, "Storage", 8, True, "Center", "All")
            tbl.Cells(0, 15).SpanCols = 2

        Else

            Dim iQty As Integer = 0
            Dim dblCost As Double = 0.0

            Dim dblExtCost As Double = 0.0
            Dim dblTotExtCost As Double = 0.0

            ' Only IDs below -1 skip the lookup, and such a row is left without cells.
            If PartID < -1 Then Exit Function
            Dim PartQuery As String = "SELECT * FROM Inventory WHERE PartCnt = " & PartID.ToString
            sConn = PartsData.MainConnect
            cnn = New OleDbConnection(PartsData.MainConnect)
            cnn.Open()
            cmd = New OleDbCommand(PartQuery, cnn)
            Dim rdr As OleDbDataReader = cmd.ExecuteReader
            ' When no Inventory row matches, nothing is written at tRow, so that grid row stays
            ' empty.
            If rdr.HasRows Then
                rdr.Read()

                If IsDBNull(rdr("Reference")) = False Then
                    RndrCell(tbl, tRow, 0, rdr("Reference"), 8, False, "Center")
                Else
                    RndrCell(tbl, tRow, 0, " ", 8, False, "Center")
                End If
                tbl.Cells(tRow, 0).SpanCols = 2

                ' Description and Manufacturer share one cell on two lines. With only a
                ' Manufacturer, the cell starts with a line break; with neither, RndrCell turns
                ' the empty text into a single space.
                Dim PartDesc As String = ""
                If IsDBNull(rdr("Description")) = False Then
                    PartDesc = rdr("Description")
                End If
                If IsDBNull(rdr("Manufacturer")) = False Then
                    PartDesc += vbCrLf & rdr("Manufacturer")
                End If
                RndrCell(tbl, tRow, 2, PartDesc, 8, False, "Left")
                tbl.Cells(tRow, 2).SpanCols = 4

                If IsDBNull(rdr("PartNo")) = False Then
                    RndrCell(tbl, tRow, 6, rdr("PartNo"), 8, False, "Left")
                Else
                    RndrCell(tbl, tRow, 6, " ", 8, False, "Left")
                End If
                tbl.Cells(tRow, 6).SpanCols = 2

                iQty = 0
                If IsDBNull(rdr("InStockQty")) = False Then
                    RndrCell(tbl, tRow, 8, FormatNumber(rdr("InStockQty"), 1), 8, False, "Right")
                    ' The stock quantity is displayed with one decimal but converted to Integer
                    ' for the cost arithmetic, using Visual Basic's round-half-to-even conversion:
                    ' 2.6 shows as "2.6" and counts as 3, while 2.5 counts as 2.
                    iQty = rdr("InStockQty")
                Else
                    RndrCell(tbl, tRow, 8, "0", 8, False, "Right")
                End If

                If IsDBNull(rdr("MaxLevel")) = False Then
                    RndrCell(tbl, tRow, 9, FormatNumber(rdr("MaxLevel"), 1), 8, False, "Right")
                Else
                    RndrCell(tbl, tRow, 9, "0", 8, False, "Right")
                End If

                If IsDBNull(rdr("MinLevel")) = False Then
                    RndrCell(tbl, tRow, 10, FormatNumber(rdr("MinLevel"), 1), 8, False, "Right")
                Else
                    RndrCell(tbl, tRow, 10, "0", 8, False, "Right")
                End If

                If IsDBNull(rdr("Reorder")) = False Then
                    RndrCell(tbl, tRow, 11, FormatNumber(rdr("Reorder"), 1), 8, False, "Right")
                Else
                    RndrCell(tbl, tRow, 11, "0", 8, False, "Right")
                End If

                dblCost = 0.0
                If IsDBNull(rdr("UnitPrice")) = False Then
                    RndrCell(tbl, tRow, 12, FormatNumber(rdr("UnitPrice"), 2), 8, False, "Right")
                    dblCost = rdr("UnitPrice")
                Else
                    RndrCell(tbl, tRow, 12, "0", 8, False, "Right")
                End If


                dblExtCost = 0.0
                ' Extended cost is computed only when both quantity and price are positive. For
                ' example, 3 on hand at a UnitPrice of 4.25 gives 12.75, while a zero or negative
                ' quantity or price leaves 0 and prints "0".
                If iQty > 0 And dblCost > 0 Then
                    dblExtCost = iQty * dblCost
                End If
                dblTotExtCost += dblExtCost
                If dblExtCost > 0 Then
                    RndrCell(tbl, tRow, 13, FormatNumber(dblExtCost, 2), 8, False, "Right")
                    dblCost = rdr("UnitPrice")
                Else
                    RndrCell(tbl, tRow, 13, "0", 8, False, "Right")
                End If
                tbl.Cells(tRow, 13).SpanCols = 2

                If IsDBNull(rdr("StorageLocation")) = False Then
                    RndrCell(tbl, tRow, 15, rdr("StorageLocation"), 8, False, "Left")
                Else
                    RndrCell(tbl, tRow, 15, " ", 8, False, "Left")
                End If
                tbl.Cells(tRow, 15).SpanCols = 2


            End If

            rdr.Close()
            cnn.Close()

        End If


    End Function
  ''' <summary>
  ''' Lists every part returned by rptSQL in a landscape grid, with one header row and one row per
  ''' record. The query must expose a PartCnt column, because ShowPartRow rebuilds each row from the
  ''' Inventory table rather than from rptSQL's own columns. An empty result or a failing query ends
  ''' the call without showing anything.
  ''' </summary>
  Public Sub InventoryReport(ByVal rptSQL As String, Optional ByVal rptTitle As String = "Inventory Report")
    Dim rdr As System.Data.OleDb.OleDbDataReader
    Try
      rdr = PartsData.rptMainDataReader(rptSQL, False)
      If rdr.HasRows = False Then
        rdr.Close()
        Exit Sub
      End If
    Catch ex As Exception
      Exit Sub
    End Try

    Dim area As New RenderArea
    Dim iRow As Integer = 0
    Dim tblDetail As New RenderTable
    Dim doc As C1PrintDocument = rptBasicSettings(rptTitle, True)
    If rdr.HasRows Then
      While rdr.Read
        ' The header is produced only on the first pass, before iRow is incremented, so the first
        ' data row lands at row 1 and grid row k holds the k-th record.
        If iRow = 0 Then ShowPartRow(rdr("PartCnt"), doc, tblDetail, 0, True)
        iRow += 1
        ShowPartRow(rdr("PartCnt"), doc, tblDetail, iRow, False)
      End While

      tblDetail.Style.GridLines.All = LineDef.Default

      ' Shades columns 0 through 16 of the header row, the full width of the ShowPartRow header
      ' including the two-column Storage span that ends at 16.
      For c As Short = 0 To 16
        tblDetail.Cells(0, c).Style.BackColor = System.Drawing.Color.Bisque
      Next

      area.Children.Add(tblDetail)

      doc.Body.Children.Add(area)

    End If

    rdr.Close()

    Dim test As New DALTATOPreview.daltatoPreview()

    ' This list report always opens as a preview, with no print-or-save choice.
    test.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")


  End Sub
  ''' <summary>
  ''' Same flow as InventoryReport, but rows are drawn by ShowWizRow, which adds Vendor and On Order
  ''' columns and has no Extended Cost column. rptSQL must still supply a PartCnt column for the
  ''' per-row Inventory lookup.
  ''' </summary>
  Public Sub WizardReport(ByVal rptSQL As String, Optional ByVal rptTitle As String = "Wizard Report")
    Dim rdr As System.Data.OleDb.OleDbDataReader
    Try
      rdr = PartsData.rptMainDataReader(rptSQL, False)
      If rdr.HasRows = False Then
        rdr.Close()
        Exit Sub
      End If
    Catch ex As Exception
      Exit Sub
    End Try

    Dim area As New RenderArea
    Dim iRow As Integer = 0
    Dim tblDetail As New RenderTable
    Dim doc As C1PrintDocument = rptBasicSettings(rptTitle, True)
    If rdr.HasRows Then
      While rdr.Read
        If iRow = 0 Then ShowWizRow(rdr("PartCnt"), doc, tblDetail, 0, True)
        iRow += 1
        ShowWizRow(rdr("PartCnt"), doc, tblDetail, iRow, False)
      End While

      tblDetail.Style.GridLines.All = LineDef.Default

      ' Shades header columns 0 through 17, matching ShowWizRow's last column, On Order at 17.
      For c As Short = 0 To 17
        tblDetail.Cells(0, c).Style.BackColor = System.Drawing.Color.Bisque
      Next

      area.Children.Add(tblDetail)

      doc.Body.Children.Add(area)

    End If

    rdr.Close()

    Dim test As New DALTATOPreview.daltatoPreview()

    test.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")


  End Sub
  ''' <summary>
  ''' Header and row builder for the wizard and group reports, laid out as Reference 0-1,
  ''' Description 2-5, Part No 6-7, Vendor 8-9, four quantities 10-13, Unit Cost 14, Storage 15-16
  ''' and On Order 17. Like ShowPartRow, it opens its own connection for each data row and writes
  ''' nothing when PartID matches no Inventory record.
  ''' </summary>
  Private Function ShowWizRow(ByVal PartID As Integer, ByVal Doc As C1PrintDocument, ByVal tbl As RenderTable, ByVal tRow As Integer, Optional ByVal IsHeader As Boolean = False) As Double
        Dim sConn As String
        Dim cnn As OleDbConnection
        Dim cmd As OleDbCommand
        If IsHeader = True Then
            tbl.Rows.Insert(0, 0)
            tbl.RowGroups(0, 1).PageHeader = True
            RndrCell(tbl, 0, 0, "Reference", 8, True, "Center", "All")
            tbl.Cells(0, 0).SpanCols = 2

            RndrCell(tbl, 0, 2, "Description", 8, True, "Center", "All")
            tbl.Cells(0, 2).SpanCols = 4

            RndrCell(tbl, 0, 6, "Part No", 8, True, "Center", "All")
            tbl.Cells(0, 6).SpanCols = 2

            RndrCell(tbl, 0, 8, "Vendor", 8, True, "Center", "All")
            tbl.Cells(0, 8).SpanCols = 2

            RndrCell(tbl, 0, 10, "On Hand", 8, True, "Center", "All")
            RndrCell(tbl, 0, 11, "Max Level", 8, True, "Center", "All")
            RndrCell(tbl, 0, 12, "Min Level", 8, True, "Center", "All")
            RndrCell(tbl, 0, 13, "Order Qty", 8, True, "Center", "All")
            RndrCell(tbl, 0, 14, "Unit Cost", 8, True, "Center", "All")
            RndrCell(tbl, 0, 15, "Storage", 8, True, "Center", "All")
            tbl.Cells(0, 15).SpanCols = 2

            RndrCell(tbl, 0, 17, "On Order", 8, True, "Center", "All")

        Else

            Dim iQty As Integer = 0
            Dim dblCost As Double = 0.0

            Dim dblExtCost As Double = 0.0
            Dim dblTotExtCost As Double = 0.0

            ' Here any negative ID skips the lookup, so a PartID of -1 leaves the row empty,
            ' whereas ShowPartRow would still query it.
            If PartID < 0 Then Exit Function
            Dim PartQuery As String = "SELECT * FROM Inventory WHERE PartCnt = " & PartID.ToString
            sConn = PartsData.MainConnect
            cnn = New OleDbConnection(PartsData.MainConnect)
            cnn.Open()
            cmd = New OleDbCommand(PartQuery, cnn)
            Dim rdr As OleDbDataReader = cmd.ExecuteReader
            If rdr.HasRows Then
                rdr.Read()

                If IsDBNull(rdr("Reference")) = False Then
                    RndrCell(tbl, tRow, 0, rdr("Reference"), 8, False, "Center")
                Else
                    RndrCell(tbl, tRow, 0, " ", 8, False, "Center")
                End If
                tbl.Cells(tRow, 0).SpanCols = 2

                Dim PartDesc As String = ""
                If IsDBNull(rdr("Description")) = False Then
                    PartDesc = rdr("Description")
                End If
                If IsDBNull(rdr("Manufacturer")) = False Then
                    PartDesc += vbCrLf & rdr("Manufacturer")
                End If
                RndrCell(tbl, tRow, 2, PartDesc, 8, False, "Left")
                tbl.Cells(tRow, 2).SpanCols = 4

                If IsDBNull(rdr("PartNo")) = False Then
                    RndrCell(tbl, tRow, 6, rdr("PartNo"), 8, False, "Left")
                Else
                    RndrCell(tbl, tRow, 6, " ", 8, False, "Left")
                End If
                tbl.Cells(tRow, 6).SpanCols = 2

                If IsDBNull(rdr("Vendor")) = False Then
                    RndrCell(tbl, tRow, 8, rdr("Vendor"), 8, False, "Left")
                Else
                    RndrCell(tbl, tRow, 8, " ", 8, False, "Left")
                End If
                tbl.Cells(tRow, 8).SpanCols = 2

                iQty = 0
                If IsDBNull(rdr("InStockQty")) = False Then
                    RndrCell(tbl, tRow, 10, FormatNumber(rdr("InStockQty"), 1), 8, False, "Right")
                    iQty = rdr("InStockQty")
                Else
                    RndrCell(tbl, tRow, 10, "0", 8, False, "Right")
                End If

                If IsDBNull(rdr("MaxLevel")) = False Then
                    RndrCell(tbl, tRow, 11, FormatNumber(rdr("MaxLevel"), 1), 8, False, "Right")
                Else
                    RndrCell(tbl, tRow, 11, "0", 8, False, "Right")
                End If

                If IsDBNull(rdr("MinLevel")) = False Then
                    RndrCell(tbl, tRow, 12, FormatNumber(rdr("MinLevel"), 1), 8, False, "Right")
                Else
                    RndrCell(tbl, tRow, 12, "0", 8, False, "Right")
                End If

                If IsDBNull(rdr("Reorder")) = False Then
                    RndrCell(tbl, tRow, 13, FormatNumber(rdr("Reorder"), 1), 8, False, "Right")
                Else
                    RndrCell(tbl, tRow, 13, "0", 8, False, "Right")
                End If

                dblCost = 0.0
                If IsDBNull(rdr("UnitPrice")) = False Then
                    RndrCell(tbl, tRow, 14, FormatNumber(rdr("UnitPrice"), 2), 8, False, "Right")
                    dblCost = rdr("UnitPrice")
                Else
                    RndrCell(tbl, tRow, 14, "0", 8, False, "Right")
                End If


                dblExtCost = 0.0
                If iQty > 0 And dblCost > 0 Then
                    dblExtCost = iQty * dblCost
                End If
                dblTotExtCost += dblExtCost


                If IsDBNull(rdr("StorageLocation")) = False Then
                    RndrCell(tbl, tRow, 15, rdr("StorageLocation"), 8, False, "Left")
                Else
                    RndrCell(tbl, tRow, 15, " ", 8, False, "Left")
                End If
                tbl.Cells(tRow, 15).SpanCols = 2

                ' OnOrder is compared directly with True, so the cell reads "Yes" only for a true
                ' value; any other value leaves it as a single space.
                If rdr("OnOrder") = True Then
                    RndrCell(tbl, tRow, 17, "Yes", 8, False, "Left")
                Else
                    RndrCell(tbl, tRow, 17, " ", 8, False, "Left")
                End If


            End If

            rdr.Close()
            cnn.Close()
        End If
    End Function
  ''' <summary>
  ''' Builds a landscape activity listing straight from rptSQL's own columns through MovementRow,
  ''' one grid row per record. The query must supply ActDate, Description, ActivityType, Qty,
  ''' UserName, Account and Reference. As with the other list reports, an empty result or a failing
  ''' query shows nothing.
  ''' </summary>
  Public Sub MovementReport(ByVal rptSQL As String, Optional ByVal rptTitle As String = "Parts Movement Report")
    Dim rdr As System.Data.OleDb.OleDbDataReader
    Try
      rdr = PartsData.rptMainDataReader(rptSQL, False)
      If rdr.HasRows = False Then
        rdr.Close()
        Exit Sub
      End If
    Catch ex As Exception
      Exit Sub
    End Try

    Dim area As New RenderArea
    Dim iRow As Integer = 0
    Dim tblDetail As New RenderTable
    Dim doc As C1PrintDocument = rptBasicSettings(rptTitle, True)
    If rdr.HasRows Then
      While rdr.Read
        If iRow = 0 Then MovementRow(rdr, doc, tblDetail, 0, True)
        iRow += 1
        MovementRow(rdr, doc, tblDetail, iRow, False)
      End While

      tblDetail.Style.GridLines.All = LineDef.Default

      ' Shades header columns 0 through 12, because MovementRow's last heading, Reference, starts
      ' at 11 and spans two columns.
      For c As Short = 0 To 12
        tblDetail.Cells(0, c).Style.BackColor = System.Drawing.Color.Bisque
      Next

      area.Children.Add(tblDetail)

      doc.Body.Children.Add(area)

    End If
    rdr.Close()
    Dim test As New DALTATOPreview.daltatoPreview()
    test.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
  End Sub
  ''' <summary>
  ''' Unlike ShowPartRow, this builder reads the caller's reader row directly and opens no
  ''' connection. Columns are Date 0, Description 1-3, Activity 4-5, Quantity 6, Checked Out By 7-8,
  ''' Account 9-10 and Reference 11-12. Spans are passed through RndrCell's cSpan, and most data
  ''' cells are boxed on all sides.
  ''' </summary>
  Private Sub MovementRow(ByVal rdr As System.Data.OleDb.OleDbDataReader, ByVal Doc As C1PrintDocument, ByVal tbl As RenderTable, ByVal tRow As Integer, Optional ByVal IsHeader As Boolean = False)
    If IsHeader = True Then
      tbl.Rows.Insert(0, 0)
      tbl.RowGroups(0, 1).PageHeader = True
      RndrCell(tbl, 0, 0, "Date", 8, True, "Center", "All")

      RndrCell(tbl, 0, 1, "Description", 8, True, "Center", "All", 3)

      RndrCell(tbl, 0, 4, "Activity", 8, True, "Center", "All", 2)

      RndrCell(tbl, 0, 6, "Quantity", 8, True, "Center", "All")

      RndrCell(tbl, 0, 7, "Checked Out By", 8, True, "Center", "All", 2)

            RndrCell(tbl, 0, 9, "Account", 8, True, "Center", "All", 2)

      RndrCell(tbl, 0, 11, "Reference", 8, True, "Center", "All", 2)


    Else
      If IsDBNull(rdr("ActDate")) = False Then
        ' Dates print in the regional short date form; a null date gives a blank left-aligned cell
        ' instead of a centered one.
        RndrCell(tbl, tRow, 0, FormatDateTime(rdr("ActDate"), DateFormat.ShortDate), 8, False, "Center")
      Else
        RndrCell(tbl, tRow, 0, " ", 8, False, "Left")
      End If

      Dim tDesc As String = ""
      If IsDBNull(rdr("Description")) = False Then
        tDesc = rdr("Description")
      End If

      RndrCell(tbl, tRow, 1, tDesc, 8, False, "Left", "All", 3)

      Dim tActiv As String = ""
      If IsDBNull(rdr("ActivityType")) = False Then
        tActiv = rdr("ActivityType")
      End If

      RndrCell(tbl, tRow, 4, tActiv, 8, False, "Left", "All", 2)

      Dim TQty As String = "0"
      If IsDBNull(rdr("Qty")) = False Then
        ' FormatNumber without a digits argument uses the regional default number of decimals; a
        ' null Qty prints "0".
        TQty = FormatNumber(rdr("Qty"))
      End If

      RndrCell(tbl, tRow, 6, TQty, 8, False, "Right", "All", 0)

      Dim tUser As String = ""
      If IsDBNull(rdr("UserName")) = False Then
        tUser = rdr("UserName")
      End If

      RndrCell(tbl, tRow, 7, tUser, 8, False, "Left", "All", 2)

            Dim tAccount As String = ""
            If IsDBNull(rdr("Account")) = False Then
                tAccount = rdr("Account")
            End If

            RndrCell(tbl, tRow, 9, tAccount, 8, False, "Left", "All", 2)

      Dim tRef As String = ""
      If IsDBNull(rdr("Reference")) = False Then
        tRef = rdr("Reference")
      End If
      RndrCell(tbl, tRow, 11, tRef, 8, False, "Left", "All", 2)



    End If
  End Sub
  ''' <summary>
  ''' Row builder for the checkout report, reading the caller's current reader row. It spans columns
  ''' 0 through 19: Date 0-1, Qty 2, Reference 3-4, Description 5-7, Part No 8-9, Account 10-11,
  ''' Activity 12-13, User Name 14-15, Unit Cost 16-17 and Total 18-19. The Account column is filled
  ''' from XAcct.
  ''' </summary>
  Private Sub CheckoutRow(ByVal rdr As System.Data.OleDb.OleDbDataReader, ByVal Doc As C1PrintDocument, ByVal tbl As RenderTable, ByVal tRow As Integer, Optional ByVal IsHeader As Boolean = False)
    If IsHeader = True Then
      tbl.Rows.Insert(0, 0)
      tbl.RowGroups(0, 1).PageHeader = True
      RndrCell(tbl, 0, 0, "Date", 8, True, "Center", "All")
      tbl.Cells(0, 0).SpanCols = 2

      RndrCell(tbl, 0, 2, "Qty", 8, True, "Center", "All")
      RndrCell(tbl, 0, 3, "Reference", 8, True, "Center", "All")
      tbl.Cells(0, 3).SpanCols = 2

      RndrCell(tbl, 0, 5, "Description", 8, True, "Center", "All")
      tbl.Cells(0, 5).SpanCols = 3


      RndrCell(tbl, 0, 8, "Part No", 8, True, "Center", "All")
      tbl.Cells(0, 8).SpanCols = 2

      RndrCell(tbl, 0, 10, "Account", 8, True, "Center", "All")
      tbl.Cells(0, 10).SpanCols = 2

            RndrCell(tbl, 0, 12, "Activity", 8, True, "Center", "All")
            tbl.Cells(0, 12).SpanCols = 2

      RndrCell(tbl, 0, 14, "User Name", 8, True, "Center", "All")
      tbl.Cells(0, 14).SpanCols = 2

      RndrCell(tbl, 0, 16, "Unit Cost", 8, True, "Center", "All")
      tbl.Cells(0, 16).SpanCols = 2

      RndrCell(tbl, 0, 18, "Total", 8, True, "Center", "All")
      tbl.Cells(0, 18).SpanCols = 2


    Else
      Dim DateStr As String = " "
      If IsDBNull(rdr("ActDate")) = False Then
        DateStr = FormatDateTime(rdr("ActDate"), DateFormat.ShortDate)
      End If
      RndrCell(tbl, tRow, 0, DateStr, 8, False, "Center")
      tbl.Cells(tRow, 0).SpanCols = 2

      Dim tQty As String = " "
      Dim iQty As Integer = 0
      If IsDBNull(rdr("Qty")) = False Then
        tQty = FormatNumber(rdr("Qty"), 1)
        ' The quantity is kept as an Integer for the total, rounded half to even as in
        ' ShowPartRow, while the cell shows it with one decimal.
        iQty = rdr("Qty")
      End If
      RndrCell(tbl, tRow, 2, tQty, 8, False, "Center")

      Dim tRef As String = " "
      If IsDBNull(rdr("Reference")) = False Then
        tRef = rdr("Reference")
      End If
      RndrCell(tbl, tRow, 3, tRef, 8, False, "Center")
      tbl.Cells(tRow, 3).SpanCols = 2

      Dim tDesc As String = " "
      If IsDBNull(rdr("Description")) = False Then
        tDesc = rdr("Description")
      End If
      RndrCell(tbl, tRow, 5, tDesc, 8, False, "Center")
      tbl.Cells(tRow, 5).SpanCols = 3


      Dim tPartNo As String = " "
      If IsDBNull(rdr("PartNo")) = False Then
        tPartNo = rdr("PartNo")
      End If
      RndrCell(tbl, tRow, 8, tPartNo, 8, False, "Center")
      tbl.Cells(tRow, 8).SpanCols = 2


      Dim tAcct As String = " "
      If IsDBNull(rdr("XAcct")) = False Then
        tAcct = rdr("XAcct")
      End If
      RndrCell(tbl, tRow, 10, tAcct, 8, False, "Center")
      tbl.Cells(tRow, 10).SpanCols = 2


      Dim tActiv As String = " "
      If IsDBNull(rdr("ActivityType")) = False Then
        tActiv = rdr("ActivityType")
      End If
      RndrCell(tbl, tRow, 12, tActiv, 8, False, "Center")
      tbl.Cells(tRow, 12).SpanCols = 2



      Dim tUser As String = " "
      If IsDBNull(rdr("UserName")) = False Then
        tUser = rdr("UserName")
      End If
      RndrCell(tbl, tRow, 14, tUser, 8, False, "Center")
      tbl.Cells(tRow, 14).SpanCols = 2

      Dim fltCost As Double = 0.0
      Dim tCost As String = " "
      If IsDBNull(rdr("UnitPrice")) = False Then
        tCost = FormatNumber(rdr("UnitPrice"), 2)
        fltCost = rdr("UnitPrice")
      End If
      RndrCell(tbl, tRow, 16, tCost, 8, False, "Right")
      tbl.Cells(tRow, 16).SpanCols = 2


      Dim tTot As String = " "
      Dim dblTot As Double = 0.0
      ' Total is filled only when quantity and price are both positive: Qty 4 at 1.25 gives
      ' "5.00", while a zero or negative quantity leaves the Total cell blank rather than "0".
      If iQty > 0 And fltCost > 0 Then
        dblTot = iQty * fltCost
        tTot = FormatNumber(dblTot, 2)
      End If
      RndrCell(tbl, tRow, 18, tTot, 8, False, "Right")
      tbl.Cells(tRow, 18).SpanCols = 2


    End If
  End Sub
  ''' <summary>
  ''' Landscape list built by CheckoutRow from rptSQL's own columns, which must include ActDate,
  ''' Qty, Reference, Description, PartNo, XAcct, ActivityType, UserName and UnitPrice. Its default
  ''' title is the same as MovementReport's.
  ''' </summary>
  Public Sub CheckoutReport(ByVal rptSQL As String, Optional ByVal rptTitle As String = "Parts Movement Report")
    Dim rdr As System.Data.OleDb.OleDbDataReader
    Try
      rdr = PartsData.rptMainDataReader(rptSQL, False)
      If rdr.HasRows = False Then
        rdr.Close()
        Exit Sub
      End If
    Catch ex As Exception
      Exit Sub
    End Try

    Dim area As New RenderArea
    Dim iRow As Integer = 0
    Dim tblDetail As New RenderTable
    Dim doc As C1PrintDocument = rptBasicSettings(rptTitle, True)
    If rdr.HasRows Then
      While rdr.Read
        If iRow = 0 Then CheckoutRow(rdr, doc, tblDetail, 0, True)
        iRow += 1
        CheckoutRow(rdr, doc, tblDetail, iRow, False)
      End While

      tblDetail.Style.GridLines.All = LineDef.Default

      ' Shades header columns 0 through 19, the right edge of the two-column Total heading.
      For c As Short = 0 To 19
        tblDetail.Cells(0, c).Style.BackColor = System.Drawing.Color.Bisque
      Next

      area.Children.Add(tblDetail)

      doc.Body.Children.Add(area)

    End If
    rdr.Close()
    Dim test As New DALTATOPreview.daltatoPreview()
    test.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
  End Sub
  ''' <summary>
  ''' Reuses the wizard layout but feeds each record's RecID into ShowWizRow, which matches it
  ''' against Inventory's PartCnt. rptSQL must therefore return RecID values that are part keys;
  ''' otherwise the grid rows stay empty.
  ''' </summary>
  Public Sub GroupsReport(ByVal rptSQL As String, Optional ByVal rptTitle As String = "Parts Group Report")
    Dim rdr As System.Data.OleDb.OleDbDataReader
    Try
      rdr = PartsData.rptMainDataReader(rptSQL, False)
      If rdr.HasRows = False Then
        rdr.Close()
        Exit Sub
      End If
    Catch ex As Exception
      Exit Sub
    End Try

    Dim area As New RenderArea
    Dim iRow As Integer = 0
    Dim tblDetail As New RenderTable
    Dim doc As C1PrintDocument = rptBasicSettings(rptTitle, True)
    If rdr.HasRows Then
      While rdr.Read
        If iRow = 0 Then ShowWizRow(rdr("RecID"), doc, tblDetail, 0, True)
        iRow += 1
        ShowWizRow(rdr("RecID"), doc, tblDetail, iRow, False)
      End While

      tblDetail.Style.GridLines.All = LineDef.Default

      For c As Short = 0 To 17
        tblDetail.Cells(0, c).Style.BackColor = System.Drawing.Color.Bisque
      Next

      area.Children.Add(tblDetail)

      doc.Body.Children.Add(area)

    End If

    rdr.Close()

    Dim test As New DALTATOPreview.daltatoPreview()

    Dim result As Boolean = test.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")

  End Sub

  ''' <summary>
  ''' Appends one section per row of the Special table whose ParentID equals strUID, in the order
  ''' the reader returns them; with no matching rows the document is left as it was. strUID is
  ''' joined into the SQL text as a bare number, so callers pass the numeric text of a part ID, as
  ''' PrintInventoryItem does.
  ''' </summary>
  Private Sub PrintSpecialFields(ByVal doc As C1PrintDocument, ByVal strUID As String)
    Dim rdr As OleDbDataReader
    Dim sSQL As String = "SELECT * FROM Special WHERE ParentID = " & strUID
    rdr = PartsData.MainDataReader(sSQL)
    If rdr.HasRows = False Then
      rdr.Close()
    Else
      While rdr.Read
        PrintSpecials(doc, rdr)
      End While
      rdr.Close()
    End If
  End Sub

  ''' <summary>
  ''' Renders one Special record as a section titled by GroupName, with Title1..Title8 as labels for
  ''' Field1..Field8 on rows 2 through 9 and blank spacer rows at 1 and 11.
  ''' </summary>
  Private Sub PrintSpecials(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader)


    Dim oArea As New RenderArea
    Dim oTable As New RenderTable
    Dim oPara As New RenderParagraph

    SectionHeader(doc, rdr("GroupName"))

    rndrInfoRow(oTable, 1, " ", " ")

    ' InfoRow reads each value by column name, so a field that cannot be read shows a message box
    ' instead of aborting the whole report.
    InfoRow(oTable, 2, rdr("Title1"), rdr, "Field1")
    InfoRow(oTable, 3, rdr("Title2"), rdr, "Field2")
    InfoRow(oTable, 4, rdr("Title3"), rdr, "Field3")
    InfoRow(oTable, 5, rdr("Title4"), rdr, "Field4")
    InfoRow(oTable, 6, rdr("Title5"), rdr, "Field5")
    InfoRow(oTable, 7, rdr("Title6"), rdr, "Field6")
    InfoRow(oTable, 8, rdr("Title7"), rdr, "Field7")
    InfoRow(oTable, 9, rdr("Title8"), rdr, "Field8")

    rndrInfoRow(oTable, 11, " ", " ")

    oArea.Children.Add(oPara)
    oArea.Children.Add(oTable)
    doc.Body.Children.Add(oArea)
  End Sub
  ''' <summary>
  ''' Same cell layout as rndrInfoRow, but fetches the value itself. A DBNull value, or any error
  ''' reading the column, leaves the value as a single space, and the row is drawn either way.
  ''' </summary>
  Private Sub InfoRow(ByVal ctble As RenderTable, ByVal cRow As Integer, ByVal rTitle As String, ByVal rdr As OleDbDataReader, ByVal FieldName As String)
    Dim rValue As String = " "

    Try
      If IsDBNull(rdr(FieldName)) = False Then
        rValue = rdr(FieldName)
      End If
    Catch ex As Exception
      ' The message puts FieldName after the exception text so the failing column can be
      ' identified.
      Dim rErr As String = ex.Message & vbCrLf & vbCrLf & FieldName
      MessageBox.Show(rErr, "InfoRow Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try

    ctble.Cells(cRow, 0).Text = rTitle
    ctble.Cells(cRow, 0).SpanCols = 3
    ctble.Cells(cRow, 0).Style.FontSize = 12
    ctble.Cells(cRow, 0).Style.FontBold = False
    ctble.Cells(cRow, 3).Text = rValue
    ctble.Cells(cRow, 3).SpanCols = 8
    ctble.Cells(cRow, 3).Style.FontSize = 12
    ctble.Cells(cRow, 3).Style.FontBold = True
  End Sub
  Private Function GetCoInfo(ByVal conn As String) As String
    Return ""

  End Function
    ''' <summary>
    ''' Produces a portrait transfer slip for one part: a two-column From/To company heading,
    ''' company details for the local and RemoteConn databases, then the part's description fields
    ''' and the transferred quantity. PreviewOnly True shows a preview; otherwise ExportFile is
    ''' passed as the target with the save action.
    ''' </summary>
    Public Sub TransferReport(ByVal PartID As Integer, ByVal RemoteConn As String, ByVal TransType As Short, ByVal TransAmt As Integer, ByVal PreviewOnly As Boolean, Optional ByVal ExportFile As String = "")
        Dim sSQL As String = "SELECT * FROM Inventory WHERE PartCnt = " & PartID.ToString
        Dim cnn As OleDbConnection
        Try
            cnn = New OleDbConnection(PartsData.MainConnect)
            cnn.Open()
        Catch ex As Exception
            ' The error box shows the exception text, the query and the PartsData.MainConnect
            ' string, and the call then returns without a report.
            MessageBox.Show(ex.Message & vbCrLf & vbCrLf & sSQL & vbCrLf & PartsData.MainConnect, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Exit Sub
        End Try
        Dim cmd As OleDbCommand = New OleDbCommand(sSQL, cnn)
        Dim rdr As OleDbDataReader = cmd.ExecuteReader

        If rdr.HasRows = False Then
            ' A PartID with no Inventory row ends the call with no report.
            Exit Sub
        End If

        rdr.Read()

        Dim area As New RenderArea
        Dim iRow As Integer = 0
        Dim tblDetail As New RenderTable
        ' The title carries today's date in the regional short date form after the fixed caption.
        Dim doc As C1PrintDocument = rptBasicSettings("Inventory Transfer Report - " & FormatDateTime(Now(), DateFormat.ShortDate), False)

            Dim FromStr As String = "Company Tranferred From:"
            Dim ToStr As String = "Company Tranferred To:"

            ' The local company's details go in column 0 below, so TransType 0 labels the local
            ' database as the source of the transfer; any other value labels it as the
            ' destination.
            If TransType = 0 Then
            RndrCell(tblDetail, 0, 0, FromStr, 12, True, "Left")
            tblDetail.Cells(0, 0).SpanCols = 2
            RndrCell(tblDetail, 0, 2, ToStr, 12, True, "Left")
            tblDetail.Cells(0, 2).SpanCols = 2
        Else
            RndrCell(tblDetail, 0, 0, ToStr, 12, True, "Left")
            tblDetail.Cells(0, 0).SpanCols = 2
            RndrCell(tblDetail, 0, 2, FromStr, 12, True, "Left")
            tblDetail.Cells(0, 2).SpanCols = 2
        End If

        ' Rows 1, 4 and 6 hold single-space cells that act as vertical spacing between blocks.
        RndrCell(tblDetail, 1, 0, "", 10, False, "Left")


        RndrCell(tblDetail, 2, 0, GetCoInfo(PartsData.MainConnect), 10, False, "Left")
        tblDetail.Cells(2, 0).SpanCols = 2

        RndrCell(tblDetail, 2, 2, GetCoInfo(RemoteConn), 10, False, "Left")
        tblDetail.Cells(2, 2).SpanCols = 2

        RndrCell(tblDetail, 4, 0, "", 12, True, "Left")

        RndrCell(tblDetail, 5, 0, "INVENTORY ITEM DETAILS:", 12, True, "Left")
        tblDetail.Cells(5, 0).SpanCols = 3

        RndrCell(tblDetail, 6, 0, "", 10, False, "Left")

        RndrCell(tblDetail, 7, 0, "Description: ", 12, False, "Left")
        ' A null field leaves only its label on the row, with no value cell written beside it.
        If IsDBNull(rdr("Description")) = False Then
            RndrCell(tblDetail, 7, 1, rdr("Description"), 12, True, "Left")
            tblDetail.Cells(7, 1).SpanCols = 2
        End If

        RndrCell(tblDetail, 8, 0, "Manufacturer: ", 12, False, "Left")
        If IsDBNull(rdr("Manufacturer")) = False Then
            RndrCell(tblDetail, 8, 1, rdr("Manufacturer"), 12, True, "Left")
            tblDetail.Cells(8, 1).SpanCols = 2
        End If

        RndrCell(tblDetail, 9, 0, "Part No: ", 12, False, "Left")
        If IsDBNull(rdr("PartNo")) = False Then
            RndrCell(tblDetail, 9, 1, rdr("PartNo"), 12, True, "Left")
            tblDetail.Cells(9, 1).SpanCols = 2
        End If

        RndrCell(tblDetail, 10, 0, "Reference: ", 12, False, "Left")
        If IsDBNull(rdr("Reference")) = False Then
            RndrCell(tblDetail, 10, 1, rdr("Reference"), 12, True, "Left")
            tblDetail.Cells(10, 1).SpanCols = 2
        End If


        RndrCell(tblDetail, 11, 0, "Quantity Transferred ", 12, False, "Left")
        ' The quantity is printed as the caller passed it, bold at 16pt to stand out from the 12pt
        ' details.
        RndrCell(tblDetail, 11, 1, TransAmt.ToString, 16, True, "Left")
        tblDetail.Cells(11, 1).SpanCols = 2


        area.Children.Add(tblDetail)

        doc.Body.Children.Add(area)

        Dim test As New DALTATOPreview.daltatoPreview()

        If PreviewOnly = True Then
            Dim result As Boolean = test.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
        Else
            Dim result As Boolean = test.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pSaveTo, ExportFile)
        End If
        test = Nothing

    End Sub


End Module
