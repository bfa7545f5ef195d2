' Builds ComponentOne print documents from OleDb query results and hands them to the
' daltatoPreview form for preview or printing. Every report starts from rptBasicSettings, which
' supplies the title header and the page-number footer. Body RenderArea blocks are then appended
' in the order they should print. PrintTool renders one Tools record as label/value sections and
' closes its reader before PrintSpecialFields opens a second reader for the Special rows of the
' same tool. The list reports run caller-supplied SQL and lay out one bordered grid with a
' lavender header row, and each public report returns without showing anything when its query
' throws or returns no rows.
Imports C1.C1Preview
Imports DALTATOPreview

Module modToolReports

    ''' <summary>
    ''' Returns a fresh document whose page header shows rptTitle right-aligned above a rule and
    ''' whose footer shows the page counter below a rule, so callers only add body content.
    ''' Landscape defaults to False: RptHistory and RptInspections print portrait, while the other
    ''' list reports pass True.
    ''' </summary>
    Public Function rptBasicSettings(ByVal rptTitle As String, Optional ByVal oLandscape As Boolean = False) As C1PrintDocument
        'Basic settings for reports
        Dim cdoc As New C1PrintDocument
        cdoc.Clear()

        cdoc.PageLayout.PageHeader = New RenderText(rptTitle)
        cdoc.PageLayout.PageHeader.Style.TextAlignHorz = AlignHorzEnum.Right
        cdoc.PageLayout.PageHeader.Style.Spacing.Bottom = "0.5cm"
        cdoc.PageLayout.PageHeader.Style.Borders.Bottom = LineDef.Default

        ' [PageNo] and [PageCount] are tags that the preview library replaces when it renders, so
        ' the second of five pages reads "Page 2 of 5".
        cdoc.PageLayout.PageFooter = New RenderText("Page [PageNo] of [PageCount]")
        cdoc.PageLayout.PageFooter.Style.TextAlignHorz = AlignHorzEnum.Right
        cdoc.PageLayout.PageFooter.Style.Spacing.Top = "0.5cm"
        cdoc.PageLayout.PageFooter.Style.Borders.Top = LineDef.Default

        cdoc.PageLayout.PageSettings.Landscape = oLandscape

        Return cdoc
    End Function

    ''' <summary>
    ''' Writes one cell of a RenderTable: text, font size, bold, horizontal alignment and one border
    ''' setting. Cells are addressed directly by row and column, and the list reports call it
    ''' without sizing the table first.
    ''' </summary>
    Private Sub RndrCell(ByVal ctble As RenderTable, ByVal cRow As Integer, ByVal cCol As Integer,
                         Optional ByVal cText As String = "", Optional ByVal cSize As Integer = 10,
                         Optional ByVal cBold As Boolean = False,
                         Optional ByVal cAlign As String = "Left", Optional ByVal cBorder As String = "None")

        Dim ccell As TableCell
        ccell = ctble.Cells(cRow, cCol)
        ' Empty or whitespace-only text is stored as a single space, so "", "   " and a call that
        ' omits cText all give " ". Non-blank text is kept untrimmed.
        If Trim(cText) <> "" Then
            ccell.Text = cText
        Else
            ccell.Text = " "
        End If
        ccell.Style.FontSize = cSize
        ccell.Style.FontBold = cBold

        ' Only the four listed alignment names have an effect, and any other value leaves the
        ' cell's alignment as it was.
        Select Case cAlign
            Case "Left"
                ccell.Style.TextAlignHorz = AlignHorzEnum.Left
            Case "Right"
                ccell.Style.TextAlignHorz = AlignHorzEnum.Right
            Case "Center"
                ccell.Style.TextAlignHorz = AlignHorzEnum.Center
            Case "Justify"
                ccell.Style.TextAlignHorz = AlignHorzEnum.Justify
        End Select

        ' The default "None" matches no case, so no border is set. "All" sets every side with a
        ' 1pt black line, and each other name sets one side.
        Select Case cBorder
            Case "Top"
                ccell.Style.Borders.Top = New LineDef("1pt", Color.Black)
            Case "Bottom"
                ccell.Style.Borders.Bottom = New LineDef("1pt", Color.Black)
            Case "All"
                ccell.Style.Borders.All = New LineDef("1pt", Color.Black)
            Case "Left"
                ccell.Style.Borders.Left = New LineDef("1pt", Color.Black)
            Case "Right"
                ccell.Style.Borders.Right = New LineDef("1pt", Color.Black)
        End Select
    End Sub

    ''' <summary>
    ''' Adds a section title as its own RenderArea: a one-row table whose single cell spans six
    ''' columns and is bold and centred on lavender. It appends straight to the document body, so it
    ''' must be called before the caller adds its data area if the title is to print above that
    ''' data.
    ''' </summary>
    Private Sub SectionHeader(ByVal doc As C1PrintDocument, ByVal strHeader As String)
        Dim Area As New RenderArea
        Dim table As New RenderTable

        table.Rows.Insert(0, 1)
        ' The title row is flagged as a page header row group.
        table.RowGroups(0, 1).PageHeader = True
        table.Cells(0, 0).SpanCols = 6
        table.Cells(0, 0).Text = strHeader
        table.Cells(0, 0).Style.FontBold = True
        table.Cells(0, 0).Style.TextAlignHorz = AlignHorzEnum.Center
        table.Cells(0, 0).Style.BackColor = Color.Lavender

        Area.Children.Add(table)
        doc.Body.Children.Add(Area)
    End Sub

    ''' <summary>
    ''' Writes a label/value row with fixed text. The label goes in column 0, spans three columns
    ''' and is 12pt regular; the value goes in column 3, spans eight columns and is 12pt bold. The
    ''' section builders pass " " for both parts to leave blank spacer rows above and below their
    ''' data.
    ''' </summary>
    Private Sub rndrInfoRow(ByVal ctble As RenderTable, ByVal cRow As Integer,
                            ByVal rTitle As String, ByVal rValue As String)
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
    ''' Same layout as rndrInfoRow, but the value comes from column colName of the reader's current
    ''' row, so Read must already have returned True. A DBNull leaves the single-space default.
    ''' </summary>
    Private Sub PntInfoRow(ByVal ctble As RenderTable, ByVal cRow As Integer,
                            ByVal rTitle As String, ByVal colName As String, ByVal rdr As OleDb.OleDbDataReader)
        Dim rValue As String = " "

        If Not IsDBNull(rdr(colName)) Then
            ' Numeric values are tested first and use ToString, then date values get the culture's
            ' general date format, and anything else is converted implicitly to String. A DateTime
            ' column, for example, is not numeric and so goes through FormatDateTime.
            If IsNumeric(rdr(colName)) Then
                rValue = rdr(colName).ToString
            Else
                If IsDate(rdr(colName)) Then
                    rValue = FormatDateTime(rdr(colName), DateFormat.GeneralDate)
                Else
                    rValue = rdr(colName)
                End If
            End If
        End If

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
    ''' Prints the report for the Tools record identified by RecUid; because the ID is an Integer,
    ''' only digits are appended to the SQL text. showPreview takes priority over qwkPrint: True
    ''' opens the preview, False with qwkPrint True prints without a dialog, and both False opens
    ''' the print dialog.
    ''' </summary>
    Public Sub PrintTool(ByVal RecUid As Integer, Optional ByVal showPreview As Boolean = True, Optional ByVal qwkPrint As Boolean = False)
        Dim sSQL As String = "SELECT * FROM Tools WHERE ToolID = " & RecUid.ToString
        Dim rdr As OleDb.OleDbDataReader
        ' An exception while opening the reader, or an empty result, ends the report silently with
        ' no document shown. On the empty path the reader is closed first.
        Try
            rdr = ToolsData.rptMainDataReader(sSQL, False)
            If Not rdr.HasRows Then rdr.Close() : Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try

        ' Only the first matching row is used, and its Description becomes the page header title.
        rdr.Read()
        Dim rptTitle As String = rdr("Description")
        Dim doc As C1PrintDocument = rptBasicSettings(rptTitle)
        ' ToolGeneral reads from rdr, so it must run before Close. The Special query that follows
        ' opens its own reader only after this one is closed.
        ToolGeneral(doc, rdr)
        rdr.Close()
        PrintSpecialFields(doc, RecUid.ToString)
        Dim PreviewForm = New DALTATOPreview.daltatoPreview
        If showPreview Then
            PreviewForm.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
        ElseIf qwkPrint Then
            PreviewForm.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pNoDialog, "")
        Else
            PreviewForm.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPrintDialog, "")
        End If
        PreviewForm = Nothing

    End Sub

    ''' <summary>
    ''' Appends the "General Information" section: first the section title area, then an area
    ''' holding an empty paragraph and a label/value table. Data rows 2 to 12 map report labels to
    ''' Tools columns, some under different names, such as Storage shown as "Storage Location" and
    ''' Cost as "Purchased Price". Rows 1 and 13 are blank spacers, and row 0 is never written.
    ''' </summary>
    Private Sub ToolGeneral(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)
        'Tool report: general information
        Dim Area As New RenderArea
        Dim ptext As RenderParagraph
        Dim table As New RenderTable
        ptext = New RenderParagraph

        SectionHeader(doc, "General Information")
        rndrInfoRow(table, 1, " ", " ")
        PntInfoRow(table, 2, "Reference", "Reference", rdr)
        PntInfoRow(table, 3, "Tool Description", "Description", rdr)
        PntInfoRow(table, 4, "Location", "Location", rdr)
        PntInfoRow(table, 5, "Classification", "Classification", rdr)
        PntInfoRow(table, 6, "Storage Location", "Storage", rdr)
        PntInfoRow(table, 7, "Building", "Building", rdr)
        PntInfoRow(table, 8, "Serial Number", "Serial", rdr)
        PntInfoRow(table, 9, "Asset Number", "Asset", rdr)
        PntInfoRow(table, 10, "Manufacturer", "Manufacturer", rdr)
        PntInfoRow(table, 11, "Model", "Model", rdr)
        PntInfoRow(table, 12, "Purchased Price", "Cost", rdr)
        rndrInfoRow(table, 13, " ", " ")

        Area.Children.Add(ptext)
        Area.Children.Add(table)

        doc.Body.Children.Add(Area)
    End Sub

    ''' <summary>
    ''' Appends a "Specific Information" section whose labels come from the UserTitle1–4 columns and
    ''' whose values come from UserField1–4 of the same reader row, so each record carries its own
    ''' captions. Rows 2 to 5 hold data and row 8 is the closing spacer.
    ''' </summary>
    Private Sub ToolUserFields(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)
        'Tool report: specific information
        Dim Area As New RenderArea
        Dim ptext As RenderParagraph
        Dim table As New RenderTable
        ptext = New RenderParagraph

        SectionHeader(doc, "Specific Information")

        rndrInfoRow(table, 1, " ", " ")
        PntInfoRow(table, 2, rdr("UserTitle1"), "UserField1", rdr)
        PntInfoRow(table, 3, rdr("UserTitle2"), "UserField2", rdr)
        PntInfoRow(table, 4, rdr("UserTitle3"), "UserField3", rdr)
        PntInfoRow(table, 5, rdr("UserTitle4"), "UserField4", rdr)
        rndrInfoRow(table, 8, " ", " ")

        Area.Children.Add(ptext)
        Area.Children.Add(table)

        doc.Body.Children.Add(Area)
    End Sub

    ''' <summary>
    ''' Lists the rows returned by caller-supplied SQL in a landscape grid of eight columns. The
    ''' query must return Description, Reference, Serial, Manufacturer, Model, EmployName, DateOut
    ''' and DueDate. The reader stays open until the preview call returns and is closed last.
    ''' </summary>
    Public Sub RptCheckedOutList(ByVal rptSQL As String, ByVal rptTitle As String)
        Dim rdr As OleDb.OleDbDataReader
        Try
            rdr = ToolsData.rptMainDataReader(rptSQL, False)
            If Not rdr.HasRows Then rdr.Close() : Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try

        Dim doc As C1PrintDocument = rptBasicSettings(rptTitle, True)
        Dim Area As New RenderArea
        Dim table As New RenderTable
        Dim ptext As RenderParagraph = New RenderParagraph
        Dim arCel As String
        Dim arRef As String
        Dim arSer As String
        Dim arMan As String
        Dim arMod As String
        Dim arOut As String
        Dim arDOT As String
        Dim arDVS As String
        Dim z As Integer

        ' The header row begins a row group flagged as page header, and row 0 is then filled with
        ' bold centred titles on a lavender background.
        table.RowGroups(0, 8).PageHeader = True
        RndrCell(table, 0, 0, "Description", 8, True, "Center", "All")
        RndrCell(table, 0, 1, "Reference", 8, True, "Center", "All")
        RndrCell(table, 0, 2, "Serial No", 8, True, "Center", "All")
        RndrCell(table, 0, 3, "Manufacturer", 8, True, "Center", "All")
        RndrCell(table, 0, 4, "Model No", 8, True, "Center", "All")
        RndrCell(table, 0, 5, "Checked Out", 8, True, "Center", "All")
        RndrCell(table, 0, 6, "Date Out", 8, True, "Center", "All")
        RndrCell(table, 0, 7, "Date Due", 8, True, "Center", "All")
        For z = 0 To 7
            table.Cells(0, z).Style.BackColor = Color.Lavender
        Next
        ' mxRow is incremented both before and after each record is written, so records land on
        ' rows 1, 3, 5 and so on. The first record goes to row 1 and leaves mxRow at 2, and the
        ' next increment puts the second record on row 3.
        Dim mxRow As Integer = 0
        While rdr.Read
            mxRow += 1
            ' Every field is reset for each record, so a DBNull column prints blank instead of
            ' repeating the previous record's value.
            arCel = ""
            arRef = ""
            arSer = ""
            arMan = ""
            arMod = ""
            arOut = ""
            arDOT = ""
            arDVS = ""

            If Not IsDBNull(rdr("Description")) Then arCel = rdr("Description")
            If Not IsDBNull(rdr("Reference")) Then arRef = rdr("Reference")
            If Not IsDBNull(rdr("Serial")) Then arSer = rdr("Serial")
            If Not IsDBNull(rdr("Manufacturer")) Then arMan = rdr("Manufacturer")
            If Not IsDBNull(rdr("Model")) Then arMod = rdr("Model")
            If Not IsDBNull(rdr("EmployName")) Then arOut = rdr("EmployName")
            ' Dates use the culture's short date format, which drops the time.
            If Not IsDBNull(rdr("DateOut")) Then arDOT = FormatDateTime(rdr("DateOut"), DateFormat.ShortDate)
            If Not IsDBNull(rdr("DueDate")) Then arDVS = FormatDateTime(rdr("DueDate"), DateFormat.ShortDate)

            RndrCell(table, mxRow, 0, arCel, 8, False, "Left", "All")
            RndrCell(table, mxRow, 1, arRef, 8, False, "Left", "All")
            RndrCell(table, mxRow, 2, arSer, 8, False, "Left", "All")
            RndrCell(table, mxRow, 3, arMan, 8, False, "Left", "All")
            RndrCell(table, mxRow, 4, arMod, 8, False, "Left", "All")
            RndrCell(table, mxRow, 5, arOut, 8, False, "Left", "All")
            RndrCell(table, mxRow, 6, arDOT, 8, False, "Left", "All")
            RndrCell(table, mxRow, 7, arDVS, 8, False, "Left", "All")
            mxRow += 1
        End While
        Area.Children.Add(table)
        doc.Body.Children.Add(Area)

        Dim PreviewForm = New DALTATOPreview.daltatoPreview
        PreviewForm.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
        PreviewForm = Nothing

        rdr.Close()
    End Sub

    ''' <summary>
    ''' Uses the same grid and flow as RptCheckedOutList, but the last two columns show the
    ''' NextInspect date and an availability flag, so the query must also return NextInspect and
    ''' IsAvailable.
    ''' </summary>
    Public Sub RptInspectionList(ByVal rptSQL As String, ByVal rptTitle As String)
        Dim rdr As OleDb.OleDbDataReader
        Try
            rdr = ToolsData.rptMainDataReader(rptSQL, False)
            If Not rdr.HasRows Then rdr.Close() : Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try

        Dim doc As C1PrintDocument = rptBasicSettings(rptTitle, True)
        Dim Area As New RenderArea
        Dim table As New RenderTable
        Dim ptext As RenderParagraph = New RenderParagraph
        Dim arCel As String
        Dim arRef As String
        Dim arSer As String
        Dim arMan As String
        Dim arMod As String
        Dim arOut As String
        Dim arDOT As String
        Dim arDVS As String
        Dim z As Integer

        table.RowGroups(0, 8).PageHeader = True
        RndrCell(table, 0, 0, "Description", 8, True, "Center", "All")
        RndrCell(table, 0, 1, "Reference", 8, True, "Center", "All")
        RndrCell(table, 0, 2, "Serial No", 8, True, "Center", "All")
        RndrCell(table, 0, 3, "Manufacturer", 8, True, "Center", "All")
        RndrCell(table, 0, 4, "Model No", 8, True, "Center", "All")
        RndrCell(table, 0, 5, "Checked Out", 8, True, "Center", "All")
        RndrCell(table, 0, 6, "Next Inspection", 8, True, "Center", "All")
        RndrCell(table, 0, 7, "Available", 8, True, "Center", "All")
        For z = 0 To 7
            table.Cells(0, z).Style.BackColor = Color.Lavender
        Next
        Dim mxRow As Integer = 0
        While rdr.Read
            mxRow += 1
            arCel = ""
            arRef = ""
            arSer = ""
            arMan = ""
            arMod = ""
            arOut = ""
            arDOT = ""
            arDVS = ""

            If Not IsDBNull(rdr("Description")) Then arCel = rdr("Description")
            If Not IsDBNull(rdr("Reference")) Then arRef = rdr("Reference")
            If Not IsDBNull(rdr("Serial")) Then arSer = rdr("Serial")
            If Not IsDBNull(rdr("Manufacturer")) Then arMan = rdr("Manufacturer")
            If Not IsDBNull(rdr("Model")) Then arMod = rdr("Model")
            If Not IsDBNull(rdr("EmployName")) Then arOut = rdr("EmployName")
            If Not IsDBNull(rdr("NextInspect")) Then arDOT = FormatDateTime(rdr("NextInspect"), DateFormat.ShortDate)
            ' An IsAvailable value equal to True prints "Yes"; any other value prints "No".
            If rdr("IsAvailable") = True Then
                arDVS = "Yes"
            Else
                arDVS = "No"
            End If

            RndrCell(table, mxRow, 0, arCel, 8, False, "Left", "All")
            RndrCell(table, mxRow, 1, arRef, 8, False, "Left", "All")
            RndrCell(table, mxRow, 2, arSer, 8, False, "Left", "All")
            RndrCell(table, mxRow, 3, arMan, 8, False, "Left", "All")
            RndrCell(table, mxRow, 4, arMod, 8, False, "Left", "All")
            RndrCell(table, mxRow, 5, arOut, 8, False, "Left", "All")
            RndrCell(table, mxRow, 6, arDOT, 8, False, "Left", "All")
            RndrCell(table, mxRow, 7, arDVS, 8, False, "Left", "All")
            mxRow += 1
        End While
        Area.Children.Add(table)
        doc.Body.Children.Add(Area)

        Dim PreviewForm = New DALTATOPreview.daltatoPreview
        PreviewForm.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
        PreviewForm = Nothing

        rdr.Close()
    End Sub

    ''' <summary>
    ''' Uses the same grid and flow as RptCheckedOutList, with Location, Storage and Building shown
    ''' as plain text in the last three columns instead of the borrower and dates.
    ''' </summary>
    Public Sub RptToolList(ByVal rptSQL As String, ByVal rptTitle As String)
        Dim rdr As OleDb.OleDbDataReader
        Try
            rdr = ToolsData.rptMainDataReader(rptSQL, False)
            If Not rdr.HasRows Then rdr.Close() : Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try

        Dim doc As C1PrintDocument = rptBasicSettings(rptTitle, True)

        Dim Area As New RenderArea
        Dim table As New RenderTable

        Dim ptext As RenderParagraph = New RenderParagraph

        Dim arCel As String
        Dim arRef As String
        Dim arSer As String
        Dim arMan As String
        Dim arMod As String
        Dim arOut As String
        Dim arDOT As String
        Dim arDVS As String
        Dim z As Integer

        table.RowGroups(0, 8).PageHeader = True
        RndrCell(table, 0, 0, "Description", 8, True, "Center", "All")
        RndrCell(table, 0, 1, "Reference", 8, True, "Center", "All")
        RndrCell(table, 0, 2, "Serial No", 8, True, "Center", "All")
        RndrCell(table, 0, 3, "Manufacturer", 8, True, "Center", "All")
        RndrCell(table, 0, 4, "Model No", 8, True, "Center", "All")
        RndrCell(table, 0, 5, "Location", 8, True, "Center", "All")
        RndrCell(table, 0, 6, "Storage", 8, True, "Center", "All")
        RndrCell(table, 0, 7, "Building", 8, True, "Center", "All")
        For z = 0 To 7
            table.Cells(0, z).Style.BackColor = Color.Lavender
        Next
        Dim mxRow As Integer = 0
        While rdr.Read
            mxRow += 1
            arCel = ""
            arRef = ""
            arSer = ""
            arMan = ""
            arMod = ""
            arOut = ""
            arDOT = ""
            arDVS = ""

            If Not IsDBNull(rdr("Description")) Then arCel = rdr("Description")
            If Not IsDBNull(rdr("Reference")) Then arRef = rdr("Reference")
            If Not IsDBNull(rdr("Serial")) Then arSer = rdr("Serial")
            If Not IsDBNull(rdr("Manufacturer")) Then arMan = rdr("Manufacturer")
            If Not IsDBNull(rdr("Model")) Then arMod = rdr("Model")
            If Not IsDBNull(rdr("Location")) Then arOut = rdr("Location")
            If Not IsDBNull(rdr("Storage")) Then arDOT = rdr("Storage")
            If Not IsDBNull(rdr("Building")) Then arDVS = rdr("Building")

            RndrCell(table, mxRow, 0, arCel, 8, False, "Left", "All")
            RndrCell(table, mxRow, 1, arRef, 8, False, "Left", "All")
            RndrCell(table, mxRow, 2, arSer, 8, False, "Left", "All")
            RndrCell(table, mxRow, 3, arMan, 8, False, "Left", "All")
            RndrCell(table, mxRow, 4, arMod, 8, False, "Left", "All")
            RndrCell(table, mxRow, 5, arOut, 8, False, "Left", "All")
            RndrCell(table, mxRow, 6, arDOT, 8, False, "Left", "All")
            RndrCell(table, mxRow, 7, arDVS, 8, False, "Left", "All")
            mxRow += 1
        End While
        Area.Children.Add(table)
        doc.Body.Children.Add(Area)

        Dim PreviewForm = New DALTATOPreview.daltatoPreview
        PreviewForm.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
        PreviewForm = Nothing

        rdr.Close()
    End Sub

    ''' <summary>
    ''' Builds a portrait grid of checkout history from caller-supplied SQL, expecting EmployName,
    ''' DateOut, DateIn, Condition and Comments. Comments spans columns 4 and 5 in the header and in
    ''' every data row, giving it double width, and the lavender loop runs to column 5 to cover that
    ''' span.
    ''' </summary>
    Public Sub RptHistory(ByVal rptSQL As String, ByVal rptTitle As String)
        Dim rdr As OleDb.OleDbDataReader
        Try
            rdr = ToolsData.rptMainDataReader(rptSQL, False)
            If Not rdr.HasRows Then rdr.Close() : Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try

        Dim doc As C1PrintDocument = rptBasicSettings(rptTitle)
        Dim Area As New RenderArea
        Dim table As New RenderTable
        Dim ptext As RenderParagraph = New RenderParagraph
        Dim arCel As String
        Dim arRef As String
        Dim arSer As String
        Dim arMan As String
        Dim arMod As String
        Dim arOut As String
        Dim arDOT As String
        Dim arDVS As String
        Dim z As Integer

        table.RowGroups(0, 5).PageHeader = True
        RndrCell(table, 0, 0, "Name", 8, True, "Center", "All")
        RndrCell(table, 0, 1, "Date Out", 8, True, "Center", "All")
        RndrCell(table, 0, 2, "Returned", 8, True, "Center", "All")
        RndrCell(table, 0, 3, "Condition", 8, True, "Center", "All")
        RndrCell(table, 0, 4, "Comments", 8, True, "Center", "All")
        table.Cells(0, 4).SpanCols = 2
        For z = 0 To 5
            table.Cells(0, z).Style.BackColor = Color.Lavender
        Next
        Dim mxRow As Integer = 0
        While rdr.Read
            mxRow += 1
            arCel = ""
            arRef = ""
            arSer = ""
            arMan = ""
            arMod = ""
            arOut = ""
            arDOT = ""
            arDVS = ""

            If Not IsDBNull(rdr("EmployName")) Then arCel = rdr("EmployName")
            ' DateOut and DateIn use the short date format, and a DBNull DateIn leaves the
            ' Returned cell blank.
            If Not IsDBNull(rdr("DateOut")) Then arRef = FormatDateTime(rdr("DateOut"), DateFormat.ShortDate)
            If Not IsDBNull(rdr("DateIn")) Then arSer = FormatDateTime(rdr("DateIn"), DateFormat.ShortDate)
            If Not IsDBNull(rdr("Condition")) Then arMan = rdr("Condition")
            If Not IsDBNull(rdr("Comments")) Then arMod = rdr("Comments")

            RndrCell(table, mxRow, 0, arCel, 8, False, "Left", "All")
            RndrCell(table, mxRow, 1, arRef, 8, False, "Left", "All")
            RndrCell(table, mxRow, 2, arSer, 8, False, "Left", "All")
            RndrCell(table, mxRow, 3, arMan, 8, False, "Left", "All")
            RndrCell(table, mxRow, 4, arMod, 8, False, "Left", "All")
            table.Cells(mxRow, 4).SpanCols = 2
            mxRow += 1
        End While
        Area.Children.Add(table)
        doc.Body.Children.Add(Area)

        Dim PreviewForm = New DALTATOPreview.daltatoPreview
        PreviewForm.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
        PreviewForm = Nothing

        rdr.Close()
    End Sub

    ''' <summary>
    ''' Builds a portrait grid of inspection records from caller-supplied SQL, expecting recDate,
    ''' Inspector and Comments. Comments spans columns 2 to 4, so the header colour loop runs to
    ''' column 4 to cover the spanned width. As in the other list reports, records are placed on odd
    ''' rows.
    ''' </summary>
    Public Sub RptInspections(ByVal rptSQL As String, ByVal rptTitle As String)
        Dim rdr As OleDb.OleDbDataReader
        Try
            rdr = ToolsData.rptMainDataReader(rptSQL, False)
            If Not rdr.HasRows Then rdr.Close() : Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try

        Dim doc As C1PrintDocument = rptBasicSettings(rptTitle)
        Dim Area As New RenderArea
        Dim table As New RenderTable
        Dim ptext As RenderParagraph = New RenderParagraph
        Dim arCel As String
        Dim arRef As String
        Dim arSer As String
        Dim arMan As String
        Dim arMod As String
        Dim arOut As String
        Dim arDOT As String
        Dim arDVS As String
        Dim z As Integer

        table.RowGroups(0, 4).PageHeader = True
        RndrCell(table, 0, 0, "Date", 8, True, "Center", "All")
        RndrCell(table, 0, 1, "Inspector", 8, True, "Center", "All")
        RndrCell(table, 0, 2, "Comments", 8, True, "Center", "All")
        table.Cells(0, 2).SpanCols = 3
        For z = 0 To 4
            table.Cells(0, z).Style.BackColor = Color.Lavender
        Next

        Dim mxRow As Integer = 0
        While rdr.Read
            mxRow += 1
            arCel = ""
            arRef = ""
            arSer = ""
            arMan = ""
            arMod = ""
            arOut = ""
            arDOT = ""
            arDVS = ""

            If Not IsDBNull(rdr("recDate")) Then arCel = FormatDateTime(rdr("recDate"), DateFormat.ShortDate)
            If Not IsDBNull(rdr("Inspector")) Then arRef = rdr("Inspector")
            If Not IsDBNull(rdr("Comments")) Then arSer = rdr("Comments")

            RndrCell(table, mxRow, 0, arCel, 8, False, "Left", "All")
            RndrCell(table, mxRow, 1, arRef, 8, False, "Left", "All")
            RndrCell(table, mxRow, 2, arSer, 8, False, "Left", "All")
            table.Cells(mxRow, 2).SpanCols = 3
            mxRow += 1
        End While
        Area.Children.Add(table)
        doc.Body.Children.Add(Area)

        Dim PreviewForm = New DALTATOPreview.daltatoPreview
        PreviewForm.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
        PreviewForm = Nothing

        rdr.Close()
    End Sub

#Region "User Specific Fields"
    ''' <summary>
    ''' Adds one section for each Special row whose ParentID matches the tool, in the order the
    ''' reader returns them, and adds nothing when no rows match. PrintTool passes its Integer ID as
    ''' text. An exception from this query is not handled here and reaches PrintTool's caller.
    ''' </summary>
    Private Sub PrintSpecialFields(ByVal doc As C1PrintDocument, ByVal strUID As String)
        Dim rdr As OleDb.OleDbDataReader
        Dim sSQL As String = "SELECT * FROM Special WHERE ParentID = " & strUID
        rdr = ToolsData.MainDataReader(sSQL)
        If Not rdr.HasRows Then rdr.Close() : Exit Sub

        While rdr.Read = True
            PrintSpecials(doc, rdr)
        End While
        rdr.Close()
    End Sub

    ''' <summary>
    ''' Renders the current Special row as a section titled by its GroupName. Title1–8 become the
    ''' labels and Field1–8 the values on rows 2 to 9, between spacer rows 1 and 11.
    ''' </summary>
    Private Sub PrintSpecials(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)
        'Tool report: user specific field group
        Dim Area As New RenderArea
        Dim ptext As RenderParagraph
        Dim table As New RenderTable
        ptext = New RenderParagraph

        SectionHeader(doc, rdr("GroupName"))

        rndrInfoRow(table, 1, " ", " ")
        InfoRow(table, 2, rdr("Title1"), rdr, "Field1")
        InfoRow(table, 3, rdr("Title2"), rdr, "Field2")
        InfoRow(table, 4, rdr("Title3"), rdr, "Field3")
        InfoRow(table, 5, rdr("Title4"), rdr, "Field4")
        InfoRow(table, 6, rdr("Title5"), rdr, "Field5")
        InfoRow(table, 7, rdr("Title6"), rdr, "Field6")
        InfoRow(table, 8, rdr("Title7"), rdr, "Field7")
        InfoRow(table, 9, rdr("Title8"), rdr, "Field8")
        rndrInfoRow(table, 11, " ", " ")

        Area.Children.Add(ptext)
        Area.Children.Add(table)

        doc.Body.Children.Add(Area)
    End Sub

    ''' <summary>
    ''' Works like PntInfoRow, but takes a label that has already been read and applies no number or
    ''' date formatting: the field value is converted implicitly to String. If reading the field
    ''' throws, for example because the column does not exist, a message box shows the error text
    ''' and the field name. The row is still written with " " as its value, so the section carries
    ''' on.
    ''' </summary>
    Private Sub InfoRow(ByVal ctble As RenderTable, ByVal cRow As Integer,
                        ByVal rTitle As String, ByVal rdr As OleDb.OleDbDataReader, ByVal FieldName As String)
        Dim rValue As String = " "
        Try
            If Not IsDBNull(rdr(FieldName)) Then
                rValue = rdr(FieldName)
            End If
        Catch ex As Exception
            Dim aMsg As String = ex.Message & vbCrLf & vbCrLf & FieldName
            MessageBox.Show(aMsg, "InfoRow Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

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
#End Region

End Module
