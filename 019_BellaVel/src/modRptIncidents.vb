' Builds printable reports and charts for incidents, associate and witness statements,
' compensation claims, safety inspections and safety tasks, each as a C1PrintDocument shown
' through the DALTATOPreview viewer. Each report entry point apart from rptBasicSettings opens an
' OleDb reader through SafeData.SafeDataReader and returns quietly when the query throws or yields
' no rows. It then creates the page frame with rptBasicSettings and appends sections in print
' order, because every helper adds its content to the end of the document body. The section
' helpers share a few layout primitives: SectionHeader for shaded titles, RenderText for
' paragraphs and spacers, and RndrCell, PntInfoRow, dataString or GetString for table cells. The
' three chart reports tally rows into parallel label and value arrays and draw an XtraCharts bar
' series on frmChart. They export that chart as Default.png under TempPath(), then load the file
' back into the document above a table of the same figures.
Imports C1.C1Preview

Module modRptIncidents

    ''' <summary>
    ''' Creates the empty document every report starts from. The title becomes a right-aligned page
    ''' header with a bottom rule, and the footer carries the [PageNo] and [PageCount] tags that
    ''' C1Preview fills in on each page. A title containing vbNewLine, as most callers pass, prints
    ''' as two or more header lines. Landscape stays off unless asked for, and no caller in this
    ''' module asks for it.
    ''' </summary>
    Public Function rptBasicSettings(ByVal rptTitle As String, Optional ByVal oLandscape As Boolean = False) As C1PrintDocument
        Dim prtDoc As New C1PrintDocument()

        prtDoc.Clear()
        prtDoc.PageLayout.PageHeader = New RenderText(rptTitle)
        prtDoc.PageLayout.PageHeader.Style.TextAlignHorz = AlignHorzEnum.Right

        ' The half-centimetre spacing and the rule separate the header from the body; the footer
        ' settings below do the same above the footer.
        prtDoc.PageLayout.PageHeader.Style.Spacing.Bottom = "0.5cm"
        prtDoc.PageLayout.PageHeader.Style.Borders.Bottom = LineDef.Default

        prtDoc.PageLayout.PageFooter = New RenderText("Page [PageNo] of [PageCount]")
        prtDoc.PageLayout.PageFooter.Style.TextAlignHorz = AlignHorzEnum.Right

        prtDoc.PageLayout.PageFooter.Style.Spacing.Top = "0.5cm"
        prtDoc.PageLayout.PageFooter.Style.Borders.Top = LineDef.Default

        prtDoc.PageLayout.PageSettings.Landscape = oLandscape
        Return prtDoc

    End Function
    ''' <summary>
    ''' Writes one cell of a RenderTable and styles it from plain-string options, leaving column
    ''' spans to the caller. Alignment accepts "Left", "Right", "Center" or "Justify"; any other
    ''' string, such as the "None" passed by the chart tables, keeps the cell's default alignment.
    ''' Borders are 1pt black. "Top", "Bottom", "Left", "Right" and "All" set those sides, "Outside"
    ''' sets only left and right, and "None" or any unknown string draws no border.
    ''' </summary>
    Private Sub RndrCell(ByVal ctble As RenderTable, ByVal cRow As Integer, ByVal cCol As Integer, _
                        Optional ByVal cText As String = "", Optional ByVal cSize As Integer = 10, _
                        Optional ByVal cBold As Boolean = False, Optional ByVal cAlign As String = "Left", _
                        Optional ByVal cBorder As String = "None")
        Dim TabCell As TableCell = ctble.Cells(cRow, cCol)

        ' Empty or whitespace-only text is stored as a single space, so every cell written through
        ' here holds non-empty text. Trim returns an empty string for Nothing, so a Nothing value
        ' also becomes a space.
        If Trim(cText) <> "" Then
            TabCell.Text = cText
        Else
            TabCell.Text = " "
        End If
        TabCell.Style.FontSize = cSize
        TabCell.Style.FontBold = cBold
        Select Case cAlign
            Case "Left"
                TabCell.Style.TextAlignHorz = AlignHorzEnum.Left
            Case "Right"
                TabCell.Style.TextAlignHorz = AlignHorzEnum.Right
            Case "Center"
                TabCell.Style.TextAlignHorz = AlignHorzEnum.Center
            Case "Justify"
                TabCell.Style.TextAlignHorz = AlignHorzEnum.Justify
        End Select
        Select Case cBorder
            Case "Top"
                TabCell.Style.Borders.Top = New LineDef("1pt", Color.Black)
            Case "Bottom"
                TabCell.Style.Borders.Bottom = New LineDef("1pt", Color.Black)
            Case "All"
                TabCell.Style.Borders.All = New LineDef("1pt", Color.Black)
            Case "Left"
                TabCell.Style.Borders.Left = New LineDef("1pt", Color.Black)
            Case "Right"
                TabCell.Style.Borders.Right = New LineDef("1pt", Color.Black)
            Case "Outside"
                TabCell.Style.Borders.Left = New LineDef("1pt", Color.Black)
                TabCell.Style.Borders.Right = New LineDef("1pt", Color.Black)
        End Select

    End Sub
    ''' <summary>
    ''' Appends a shaded section title: a one-row table whose single cell spans six columns, bold,
    ''' centred and lavender. Rows.Insert creates row 0 first so that RowGroups(0, 1) has a row to
    ''' mark as the table's page-header group. Each call builds its own table, so a title never
    ''' shares column layout with the data table that follows it.
    ''' </summary>
    Private Sub SectionHeader(ByVal doc As C1PrintDocument, ByVal strHeader As String)
        Dim rArea As New RenderArea()
        Dim rTable As New RenderTable()

        rTable.Rows.Insert(0, 1)
        rTable.RowGroups(0, 1).PageHeader = True

        rTable.Cells(0, 0).SpanCols = 6
        rTable.Cells(0, 0).Text = strHeader
        rTable.Cells(0, 0).Style.FontBold = True
        rTable.Cells(0, 0).Style.TextAlignHorz = AlignHorzEnum.Center
        rTable.Cells(0, 0).Style.BackColor = Color.Lavender
        rArea.Children.Add(rTable)
        doc.Body.Children.Add(rArea)
    End Sub
    ''' <summary>
    ''' Appends one Arial paragraph in its own RenderArea, so successive calls stack top to bottom
    ''' in call order. tColor accepts "Blue" or "Red"; anything else, including the default, prints
    ''' black. Callers pass a single space as a vertical spacer and end text with vbNewLine pairs to
    ''' leave blank lines below it.
    ''' </summary>
    Private Sub RenderText(ByVal doc As C1PrintDocument, ByVal rText As String, _
                           Optional ByVal tColor As String = "Black", _
                           Optional ByVal fSize As Int16 = 12, Optional ByVal fBold As Boolean = False)

        Dim rColor As Color = Color.Black
        Select Case tColor
            Case "Blue"
                rColor = Color.Blue
            Case "Red"
                rColor = Color.Red
        End Select
        Dim rArea As New RenderArea()
        Dim rParagraph As New RenderParagraph()
        ' The regular font is built first and is replaced by a bold font only when fBold is True.
        Dim rFont As New Font("Arial", fSize, FontStyle.Regular)
        If fBold = True Then
            rFont = New Font("Arial", fSize, FontStyle.Bold)
        End If

        rParagraph.Content.AddText(rText, rFont, rColor)
        rArea.Children.Add(rParagraph)
        doc.Body.Children.Add(rArea)

    End Sub
    ''' <summary>
    ''' Writes a label/value row into an info table. The label fills columns 0 to 2 in regular 12pt,
    ''' and the value fills columns 3 to 10 in bold 12pt, so tables built from these rows are eleven
    ''' columns wide. The value comes from column colName of the reader's current row and stays a
    ''' single space when that column is DBNull.
    ''' </summary>
    Private Sub PntInfoRow(ByVal ctble As RenderTable, ByVal cRow As Integer, _
            ByVal rTitle As String, ByVal colName As String, ByVal rdr As OleDb.OleDbDataReader, _
            Optional ByVal ForceText As Boolean = False)
        Dim rValue As String = " "
        If Not IsDBNull(rdr(colName)) Then
            ' Numbers are tested before dates, so a numeric value prints unformatted through
            ' ToString; 1500 prints as "1500". Only non-numeric values reach the date test, where
            ' ForceText keeps date-like text as stored. ClaimHeader uses ForceText for the
            ' incident reference.
            If IsNumeric(rdr(colName)) Then
                rValue = rdr(colName).ToString()
            ElseIf IsDate(rdr(colName)) And ForceText = False Then
                rValue = FormatDateTime(rdr(colName), vbShortDate)
            Else
                rValue = rdr(colName)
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
    ''' Uses the same two-cell layout as PntInfoRow, but the value is text the caller supplies
    ''' rather than a reader column. Callers use it for coded values they have already turned into
    ''' words, such as task priority and status.
    ''' </summary>
    Private Sub PntInfoRowText(ByVal ctble As RenderTable, ByVal cRow As Integer, _
            ByVal rTitle1 As String, ByVal rTitle2 As String, _
            Optional ByVal ForceText As Boolean = False)

        Dim rValue As String = rTitle2

        ctble.Cells(cRow, 0).Text = rTitle1
        ctble.Cells(cRow, 0).SpanCols = 3
        ctble.Cells(cRow, 0).Style.FontSize = 12
        ctble.Cells(cRow, 0).Style.FontBold = False

        ctble.Cells(cRow, 3).Text = rValue
        ctble.Cells(cRow, 3).SpanCols = 8
        ctble.Cells(cRow, 3).Style.FontSize = 12
        ctble.Cells(cRow, 3).Style.FontBold = True

    End Sub
    ''' <summary>
    ''' Turns a reader column into display text for the incident and sign-off grids. DBNull gives an
    ''' empty string, which RndrCell then prints as a single space. Unlike GetString, dates are
    ''' tested before numbers, and numbers go through FormatNumber with one decimal. So an Age of 42
    ''' prints "42.0", and a cost of 1234.5 prints with the current culture's grouping, such as
    ''' "1,234.5".
    ''' </summary>
    Private Function dataString(ByVal rdr As OleDb.OleDbDataReader, ByVal FName As String) As String
        Dim rValue As String = ""
        If Not IsDBNull(rdr(FName)) Then
            If IsDate(rdr(FName)) Then
                rValue = FormatDateTime(rdr(FName), vbShortDate)
            ElseIf IsNumeric(rdr(FName)) Then
                rValue = FormatNumber(rdr(FName), 1)
            Else
                rValue = rdr(FName)
            End If
        End If
        Return rValue
    End Function
    ''' <summary>
    ''' Reads the incident by IncUid with its own query instead of using a caller's reader, so the
    ''' associate, witness and claim reports can share it even though their readers hold other
    ''' tables. When no incident matches, nothing is added, not even the section title. The grid is
    ''' thirteen columns wide: each field is a 6pt caption row over a 9pt value row with a bottom
    ''' rule, and the spans in each caption/value pair add up to 13.
    ''' </summary>
    Private Sub IncidentHeader(ByVal doc As C1PrintDocument, ByVal IsBasic As Boolean, _
                                ByVal IncUid As Integer)
        ' Only the first row read is printed, so the ORDER BY matters only if several incidents
        ' share one IncidentID.
        Dim sqlIncidents As String = "SELECT * FROM Incidents WHERE IncidentID = " & IncUid.ToString & " ORDER BY Reference"
        Dim rdr As OleDb.OleDbDataReader
        rdr = SafeData.SafeDataReader(sqlIncidents)

        If rdr.HasRows Then
            rdr.Read()
            Dim rArea As New RenderArea()
            Dim rTable As New RenderTable()
            SectionHeader(doc, "INCIDENT DETAILS")

            ' Caption and value cells use the same column and span, so each value sits directly
            ' under its caption.
            RndrCell(rTable, 0, 0, "Associate Name", 6, False, "Left", "None")
            rTable.Cells(0, 0).SpanCols = 3
            RndrCell(rTable, 1, 0, dataString(rdr, "EmployName"), 9, False, "Left", "Bottom")
            rTable.Cells(1, 0).SpanCols = 3

            RndrCell(rTable, 0, 3, "Reference", 6, False, "Left", "None")
            rTable.Cells(0, 3).SpanCols = 2
            RndrCell(rTable, 1, 3, dataString(rdr, "EmployRef"), 9, False, "Left", "Bottom")
            rTable.Cells(1, 3).SpanCols = 2

            RndrCell(rTable, 0, 5, "Age", 6, False, "Left", "None")
            RndrCell(rTable, 1, 5, dataString(rdr, "Age"), 9, False, "Left", "Bottom")
            RndrCell(rTable, 0, 6, "Gender", 6, False, "Left", "None")
            RndrCell(rTable, 1, 6, dataString(rdr, "Sex"), 9, False, "Left", "Bottom")
            RndrCell(rTable, 0, 7, "Crew", 6, False, "Left", "None")
            RndrCell(rTable, 1, 7, dataString(rdr, "Shift"), 9, False, "Left", "Bottom")

            RndrCell(rTable, 0, 8, "Hire Date", 6, False, "Left", "None")
            rTable.Cells(0, 8).SpanCols = 2
            RndrCell(rTable, 1, 8, dataString(rdr, "HireDate"), 9, False, "Left", "Bottom")
            rTable.Cells(1, 8).SpanCols = 2

            RndrCell(rTable, 0, 10, "Position-Job Title", 6, False, "Left", "None")
            rTable.Cells(0, 10).SpanCols = 3
            RndrCell(rTable, 1, 10, dataString(rdr, "JobTitle"), 9, False, "Left", "Bottom")
            rTable.Cells(1, 10).SpanCols = 3

            ' IncType is called only when the column holds a value; a null type prints as
            ' "Unknown".
            Dim cString As String = "Unknown"
            If Not IsDBNull(rdr("IncType")) Then
                cString = IncType(rdr("IncType"))
            End If

            RndrCell(rTable, 2, 0, "Type of Incident", 6, False, "Left", "None")
            rTable.Cells(2, 0).SpanCols = 3
            RndrCell(rTable, 3, 0, cString, 9, False, "Left", "Bottom")
            rTable.Cells(3, 0).SpanCols = 3

            RndrCell(rTable, 2, 3, "Date of Incident", 6, False, "Left", "None")
            rTable.Cells(2, 3).SpanCols = 2
            RndrCell(rTable, 3, 3, dataString(rdr, "IncDate"), 9, False, "Left", "Bottom")
            rTable.Cells(3, 3).SpanCols = 2

            ' The incident time is printed as stored, with no date or number formatting, and as a
            ' blank space when it is null.
            If Not IsDBNull(rdr("IncTime")) Then
                cString = rdr("IncTime")
            Else
                cString = " "
            End If
            RndrCell(rTable, 2, 5, "Time of Incident", 6, False, "Left", "None")
            rTable.Cells(2, 5).SpanCols = 2
            RndrCell(rTable, 3, 5, cString, 9, False, "Left", "Bottom")
            rTable.Cells(3, 5).SpanCols = 2

            RndrCell(rTable, 2, 7, "Date Reported", 6, False, "Left", "None")
            rTable.Cells(2, 7).SpanCols = 2
            RndrCell(rTable, 3, 7, dataString(rdr, "DateReported"), 9, False, "Left", "Bottom")
            rTable.Cells(3, 7).SpanCols = 2

            ' TreatmentType is handed to IncTreatment as read, with no null check here, and
            ' WorkStatus reaches IncWorkStatus the same way below; this differs from the IncType
            ' handling above.
            cString = IncTreatment(rdr("TreatmentType"))
            RndrCell(rTable, 2, 9, "Treatment Provided", 6, False, "Left", "None")
            rTable.Cells(2, 9).SpanCols = 4
            RndrCell(rTable, 3, 9, cString, 9, False, "Left", "Bottom")
            rTable.Cells(3, 9).SpanCols = 4

            ' Rows 4 to 7 belong only to the full incident report: PrintIncident passes False, and
            ' the associate, witness and claim reports pass True. In these rows the spans are
            ' 3+6+4 and then 3+2+4+4, again thirteen columns.
            If IsBasic = False Then
                cString = IncWorkStatus(rdr("WorkStatus"))
                RndrCell(rTable, 4, 0, "Work Status", 6, False, "Left", "None")
                rTable.Cells(4, 0).SpanCols = 3
                RndrCell(rTable, 5, 0, cString, 9, False, "Left", "Bottom")
                rTable.Cells(5, 0).SpanCols = 3

                RndrCell(rTable, 4, 3, "Nature of Injuries", 6, False, "Left", "None")
                rTable.Cells(4, 3).SpanCols = 6
                RndrCell(rTable, 5, 3, dataString(rdr, "Injuries"), 9, False, "Left", "Bottom")
                rTable.Cells(5, 3).SpanCols = 6


                RndrCell(rTable, 4, 9, "Equipment Damaged", 6, False, "Left", "None")
                rTable.Cells(4, 9).SpanCols = 4
                RndrCell(rTable, 5, 9, dataString(rdr, "EquipName"), 9, False, "Left", "Bottom")
                rTable.Cells(5, 9).SpanCols = 4

                RndrCell(rTable, 6, 0, "Nature of Damage", 6, False, "Left", "None")
                rTable.Cells(6, 0).SpanCols = 3
                RndrCell(rTable, 7, 0, dataString(rdr, "NatureDamage"), 9, False, "Left", "Bottom")
                rTable.Cells(7, 0).SpanCols = 3

                RndrCell(rTable, 6, 3, "Est. Cost of Damage", 6, False, "Left", "None")
                rTable.Cells(6, 3).SpanCols = 2
                RndrCell(rTable, 7, 3, dataString(rdr, "EstCosts"), 9, False, "Left", "Bottom")
                rTable.Cells(7, 3).SpanCols = 2

                RndrCell(rTable, 6, 5, "Specific Location of Incident", 6, False, "Left", "None")
                rTable.Cells(6, 5).SpanCols = 4
                RndrCell(rTable, 7, 5, dataString(rdr, "Location"), 9, False, "Left", "Bottom")
                rTable.Cells(7, 5).SpanCols = 4

                RndrCell(rTable, 6, 9, "Name of Witness", 6, False, "Left", "None")
                rTable.Cells(6, 9).SpanCols = 4
                RndrCell(rTable, 7, 9, dataString(rdr, "Witness"), 9, False, "Left", "Bottom")
                rTable.Cells(7, 9).SpanCols = 4

            End If

            rArea.Children.Add(rTable)
            doc.Body.Children.Add(rArea)
        End If

        ' The reader is closed on both paths, including when the incident was not found.
        rdr.Close()

    End Sub
    ''' <summary>
    ''' Prints the full incident report. The Incidents row is read once, and that same reader is
    ''' passed to every section helper except IncidentHeader, so the column names those helpers ask
    ''' for must exist in this table. For output, showPreview True opens the preview and ignores
    ''' qwkPrint. Otherwise qwkPrint True prints with no dialog, and False shows the print dialog
    ''' first.
    ''' </summary>
    Public Sub PrintIncident(ByVal IncUid As Integer, _
                        Optional ByVal showPreview As Boolean = True, _
                        Optional ByVal qwkPrint As Boolean = False)

        Dim sSql = "SELECT * FROM Incidents WHERE IncidentID = " & IncUid.ToString
        Dim rdr As OleDb.OleDbDataReader
        Dim strTitle As String

        ' A query that throws, or an IncUid with no row, ends the call with nothing shown and
        ' nothing reported to the caller.
        Try
            rdr = SafeData.SafeDataReader(sSql)
            If Not rdr.HasRows Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        rdr.Read()

        ' The record's Reference becomes the first header line, with the report name on the line
        ' below it.
        strTitle = rdr("Reference") + vbNewLine
        strTitle = strTitle + "INCIDENT REPORT"
        Dim prtDoc As C1PrintDocument = rptBasicSettings(strTitle)

        'Header Info
        IncidentHeader(prtDoc, False, rdr("IncidentID"))
        ' Sections print in call order because each one appends to the body: incident details,
        ' description, job factors, treatment, risk, cause analysis with corrective action,
        ' sign-offs, then the safety team review.
        IncidentDescription(prtDoc, rdr)
        IncidentJobFactors(prtDoc, rdr)
        IncidentTreatment(prtDoc, rdr)
        IncidentRisks(prtDoc, rdr)
        IncidentCauses(prtDoc, rdr)
        IncidentSignOffs(prtDoc, rdr)
        IncidentReview(prtDoc, rdr)

        ' A new preview object is created for each call and released afterwards; the pntAction
        ' value chooses between preview, direct print and the print dialog.
        Dim rptPreview As New DALTATOPreview.daltatoPreview()
        If showPreview = True Then
            rptPreview.ShowDocument(prtDoc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
        Else
            If qwkPrint = True Then
                rptPreview.ShowDocument(prtDoc, DALTATOPreview.daltatoPreview.pntAction.pNoDialog, "")
            Else
                rptPreview.ShowDocument(prtDoc, DALTATOPreview.daltatoPreview.pntAction.pPrintDialog, "")
            End If
        End If
        rptPreview = Nothing

    End Sub
    ''' <summary>
    ''' The whole section, title included, is left out when Description is null.
    ''' </summary>
    Private Sub IncidentDescription(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)
        If Not IsDBNull(rdr("Description")) Then
            SectionHeader(doc, "DESCRIPTION OF INCIDENT")
            RenderText(doc, "How the incident occurred in the above outlined injury or damage:" & vbNewLine & vbNewLine, _
                            "Blue", 8, False)
            RenderText(doc, rdr("Description") + vbNewLine + vbNewLine, "Black", 10, False)
        End If

    End Sub
    ''' <summary>
    ''' This section always prints, even when all three answers are empty. It is a two-column
    ''' question/answer table, and an answer cell is written only when its column is non-null, so an
    ''' empty answer leaves the question alone on its row. Spacer paragraphs come before and after
    ''' the table.
    ''' </summary>
    Private Sub IncidentJobFactors(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)
        SectionHeader(doc, "JOB FACTORS")
        RenderText(doc, " ", "Black", 12, False)

        Dim rArea As New RenderArea()
        Dim rTable As New RenderTable()
        Dim cString As String

        ' JobProcedures always goes through IncDuties, even when null, so row 0 always receives an
        ' answer cell.
        cString = IncDuties(rdr("JobProcedures"))
        RndrCell(rTable, 0, 0, "Were any specific job procedures involved:", 10, False, "Left", "None")
        RndrCell(rTable, 0, 1, cString, 10, False, "Left", "None")

        RndrCell(rTable, 1, 0, "Person who made work assignment:", 10, False, "Left", "None")
        If Not IsDBNull(rdr("MadeAssignment")) Then
            RndrCell(rTable, 1, 1, rdr("MadeAssignment"), 10, False, "Left", "None")
        End If

        RndrCell(rTable, 2, 0, "Instruction given before starting work:", 10, False, "Left", "None")
        If Not IsDBNull(rdr("JobInstructions")) Then
            RndrCell(rTable, 2, 1, rdr("JobInstructions"), 10, False, "Left", "None")
        End If

        rArea.Children.Add(rTable)
        doc.Body.Children.Add(rArea)
        RenderText(doc, " ", "Black", 12, False)

    End Sub
    ''' <summary>
    ''' The section is skipped entirely when TreatmentProvided is null; otherwise a small blue
    ''' prompt is followed by the text in 10pt.
    ''' </summary>
    Private Sub IncidentTreatment(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)
        If Not IsDBNull(rdr("TreatmentProvided")) Then
            SectionHeader(doc, "MEDICAL TREATMENT PROVIDED")
            RenderText(doc, "What treatment was provide and by who:" & vbNewLine & vbNewLine, _
                            "Blue", 8, False)
            RenderText(doc, rdr("TreatmentProvided") + vbNewLine + vbNewLine, "Black", 10, False)
        End If

    End Sub
    ''' <summary>
    ''' This section always prints. Severity is always shown through IncServerity. The probability
    ''' text is computed before the null test but is written only when Probability is non-null.
    ''' </summary>
    Private Sub IncidentRisks(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)
        SectionHeader(doc, "RISK EVALUATION")
        RenderText(doc, "Evalation of loss protential if not corrected:" & vbNewLine & vbNewLine, _
                       "Blue", 8, False)

        Dim rArea As New RenderArea()
        Dim rTable As New RenderTable()
        Dim cString As String

        cString = IncServerity(rdr("Serverity"))
        RndrCell(rTable, 0, 0, "Loss of Severity Protential:", 10, False, "Left", "None")
        RndrCell(rTable, 0, 1, cString, 10, False, "Left", "None")

        cString = IncProbability(rdr("Probability"))
        RndrCell(rTable, 1, 0, "Probability of Recurrence:", 10, False, "Left", "None")
        If Not IsDBNull(rdr("Probability")) Then
            RndrCell(rTable, 1, 1, cString, 10, False, "Left", "None")
        End If

        rArea.Children.Add(rTable)
        doc.Body.Children.Add(rArea)
        RenderText(doc, " ", "Black", 12, False)
    End Sub
    Private Sub IncidentCauses(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)
        ' The section appears when any one of the three fields has a value. Inside it, both cause
        ' prompts and the CORRECTIVE ACTION title always print, and only the missing answer text
        ' is left out. So an incident with only a corrective action still shows the two cause
        ' prompts with nothing under them.
        If Not IsDBNull(rdr("ImmediateCause")) Or Not IsDBNull(rdr("BasicCause")) Or Not IsDBNull(rdr("CorrectiveAction")) Then
            SectionHeader(doc, "CAUSE ANALYSIS")

            RenderText(doc, "IMMEDIATE CAUSE - Substandard acts of conditions that caused the incident:" & vbNewLine & vbNewLine, _
                               "Blue", 8, False)
            If Not IsDBNull(rdr("ImmediateCause")) Then
                RenderText(doc, rdr("ImmediateCause") + vbNewLine, "Black", 10, False)
            End If
            RenderText(doc, " ", "Black", 12, False)

            RenderText(doc, "BASIC CAUSES - Underlying causes (personal factors, job factors, etc.):" & vbNewLine & vbNewLine, _
                               "Blue", 8, False)
            If Not IsDBNull(rdr("BasicCause")) Then
                RenderText(doc, rdr("BasicCause") + vbNewLine + vbNewLine, "Black", 10, False)
            End If

            ' A second shaded title from the same call, so corrective action prints as its own
            ' section directly after the cause analysis.
            SectionHeader(doc, "CORRECTIVE ACTION")
            RenderText(doc, "Steps to take to prevent the incident from happening again:" & vbNewLine & vbNewLine, _
                             "Blue", 8, False)
            If Not IsDBNull(rdr("CorrectiveAction")) Then
                RenderText(doc, rdr("CorrectiveAction") + vbNewLine, "Black", 10, False)
            End If
            RenderText(doc, " ", "Black", 12, False)
        End If
    End Sub
    ''' <summary>
    ''' Builds a nine-column sign-off grid. The label fills columns 0 to 2, the name 3 to 5, "Date"
    ''' column 6, and the date value columns 7 and 8, each cell with a bottom rule so the row reads
    ''' as a signature line. Row 3 holds an unruled 12pt "Reviewed By:" caption that separates the
    ''' investigation sign-offs from the review sign-offs below it.
    ''' </summary>
    Private Sub IncidentSignOffs(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)
        SectionHeader(doc, "INVESTIGATION")
        RenderText(doc, " ", "Black", 12, False)

        Dim rArea As New RenderArea()
        Dim rTable As New RenderTable()

        RndrCell(rTable, 0, 0, "Investigated By:", 10, False, "Left", "Bottom")
        rTable.Cells(0, 0).SpanCols = 3
        RndrCell(rTable, 0, 3, dataString(rdr, "InvestigateBy"), 10, False, "Left", "Bottom")
        rTable.Cells(0, 3).SpanCols = 3
        RndrCell(rTable, 0, 6, "Date", 10, False, "Left", "Bottom")
        RndrCell(rTable, 0, 7, dataString(rdr, "InvestDate"), 10, False, "Left", "Bottom")
        rTable.Cells(0, 7).SpanCols = 2

        RndrCell(rTable, 1, 0, "Supervisor/Team Leader:", 10, False, "Left", "Bottom")
        rTable.Cells(1, 0).SpanCols = 3
        RndrCell(rTable, 1, 3, dataString(rdr, "Supervisor"), 10, False, "Left", "Bottom")
        rTable.Cells(1, 3).SpanCols = 3
        RndrCell(rTable, 1, 6, "Date", 10, False, "Left", "Bottom")
        RndrCell(rTable, 1, 7, dataString(rdr, "SuperDate"), 10, False, "Left", "Bottom")
        rTable.Cells(1, 7).SpanCols = 2

        RndrCell(rTable, 2, 0, "Associate:", 10, False, "Left", "Bottom")
        rTable.Cells(2, 0).SpanCols = 3
        RndrCell(rTable, 2, 3, dataString(rdr, "Employee"), 10, False, "Left", "Bottom")
        rTable.Cells(2, 3).SpanCols = 3
        RndrCell(rTable, 2, 6, "Date", 10, False, "Left", "Bottom")
        RndrCell(rTable, 2, 7, dataString(rdr, "EmployDate"), 10, False, "Left", "Bottom")
        rTable.Cells(2, 7).SpanCols = 2

        RndrCell(rTable, 3, 0, "Reviewed By:", 12, False, "Left", "None")
        rTable.Cells(3, 0).SpanCols = 4
        RndrCell(rTable, 4, 0, "Safety Coordinator:", 10, False, "Left", "Bottom")
        rTable.Cells(4, 0).SpanCols = 3
        RndrCell(rTable, 4, 3, dataString(rdr, "Coordinator"), 10, False, "Left", "Bottom")
        rTable.Cells(4, 3).SpanCols = 3
        RndrCell(rTable, 4, 6, "Date", 10, False, "Left", "Bottom")
        RndrCell(rTable, 4, 7, dataString(rdr, "CoordDate"), 10, False, "Left", "Bottom")
        rTable.Cells(4, 7).SpanCols = 2

        RndrCell(rTable, 5, 0, "Manager:", 10, False, "Left", "Bottom")
        rTable.Cells(5, 0).SpanCols = 3
        RndrCell(rTable, 5, 3, dataString(rdr, "PlantManager"), 10, False, "Left", "Bottom")
        rTable.Cells(5, 3).SpanCols = 3
        RndrCell(rTable, 5, 6, "Date", 10, False, "Left", "Bottom")
        RndrCell(rTable, 5, 7, dataString(rdr, "ManagerDate"), 10, False, "Left", "Bottom")
        rTable.Cells(5, 7).SpanCols = 2

        rArea.Children.Add(rTable)
        doc.Body.Children.Add(rArea)
        RenderText(doc, " ", "Black", 12, False)
    End Sub
    ''' <summary>
    ''' Printed only when SafetyReview has a value; there is no blue prompt, just the shaded title
    ''' and the text.
    ''' </summary>
    Private Sub IncidentReview(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)
        If Not IsDBNull(rdr("SafetyReview")) Then
            SectionHeader(doc, "HEALTH AND SAFETY TEAM REVIEW")
            RenderText(doc, rdr("SafetyReview") + vbNewLine + vbNewLine, "Black", 10, False)
        End If
    End Sub
    ''' <summary>
    ''' Prints an associate's statement from the Associate row chosen by UniqueID, headed by the
    ''' basic incident details of the incident that row points to. The first header line comes from
    ''' IncReference applied to the row's IncidentID, not from a column of this row. Output modes
    ''' match PrintIncident.
    ''' </summary>
    Public Sub PrintByAssociate(ByVal AssUid As Integer, _
                        Optional ByVal showPreview As Boolean = True, _
                        Optional ByVal qwkPrint As Boolean = False)

        Dim sSql = "SELECT * FROM Associate WHERE UniqueID = " & AssUid.ToString
        Dim rdr As OleDb.OleDbDataReader
        Dim strTitle As String

        Try
            rdr = SafeData.SafeDataReader(sSql)
            If Not rdr.HasRows Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        ' The Associate reader stays on this row while IncidentHeader opens its own Incidents
        ' reader, and FillAssociate reads from it afterwards.
        rdr.Read()

        strTitle = IncReference(rdr("IncidentID")) + vbNewLine
        strTitle = strTitle + "INCIDENT REPORT by Associate"
        Dim prtDoc As C1PrintDocument = rptBasicSettings(strTitle)

        'Header Info
        IncidentHeader(prtDoc, True, rdr("IncidentID"))
        ' FillAssociate runs after IncidentHeader, so the statement prints below the incident
        ' details.
        FillAssociate(prtDoc, rdr)

        Dim rptPreview As New DALTATOPreview.daltatoPreview()
        If showPreview = True Then
            rptPreview.ShowDocument(prtDoc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
        Else
            If qwkPrint = True Then
                rptPreview.ShowDocument(prtDoc, DALTATOPreview.daltatoPreview.pntAction.pNoDialog, "")
            Else
                rptPreview.ShowDocument(prtDoc, DALTATOPreview.daltatoPreview.pntAction.pPrintDialog, "")
            End If
        End If
        rptPreview = Nothing


    End Sub
    ''' <summary>
    ''' Prints up to four narrative sections, each with its own shaded question and only when its
    ''' column holds text. A signature grid follows, with the same nine-column layout as the
    ''' investigation sign-offs, filled from the Sign and RecDate columns.
    ''' </summary>
    Private Sub FillAssociate(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)
        RenderText(doc, " " + vbNewLine, "Black", 12, False)

        If Not IsDBNull(rdr("JobSteps")) Then
            SectionHeader(doc, "What Job Steps Were Being Performed When The Incident Occurred?")
            RenderText(doc, " ", "Black", 12, False)
            RenderText(doc, rdr("JobSteps") + vbNewLine + vbNewLine, "Black", 10, False)
        End If

        If Not IsDBNull(rdr("WhatHappened")) Then
            SectionHeader(doc, "In The Associate's Own Words, What Happened?")
            RenderText(doc, " ", "Black", 12, False)
            RenderText(doc, rdr("WhatHappened") + vbNewLine + vbNewLine, "Black", 10, False)
        End If

        If Not IsDBNull(rdr("Cause")) Then
            SectionHeader(doc, "What Does The Associate Think Caused The Incident?")
            RenderText(doc, " ", "Black", 12, False)
            RenderText(doc, rdr("Cause") + vbNewLine + vbNewLine, "Black", 10, False)
        End If

        If Not IsDBNull(rdr("Prevention")) Then
            SectionHeader(doc, "What Does The Associate Think Should Be Done To Prevent Similar Incidents?")
            RenderText(doc, " ", "Black", 12, False)
            RenderText(doc, rdr("Prevention") + vbNewLine + vbNewLine, "Black", 10, False)
        End If

        RenderText(doc, " " + vbNewLine + vbNewLine, "Black", 12, False)

        Dim rArea As New RenderArea()
        Dim rTable As New RenderTable()

        RndrCell(rTable, 0, 0, "Associate:", 10, False, "Left", "Bottom")
        rTable.Cells(0, 0).SpanCols = 3
        RndrCell(rTable, 0, 3, dataString(rdr, "Sign"), 10, False, "Left", "Bottom")
        rTable.Cells(0, 3).SpanCols = 3
        RndrCell(rTable, 0, 6, "Date", 10, False, "Left", "Bottom")
        RndrCell(rTable, 0, 7, dataString(rdr, "RecDate"), 10, False, "Left", "Bottom")
        rTable.Cells(0, 7).SpanCols = 2

        rArea.Children.Add(rTable)
        doc.Body.Children.Add(rArea)
    End Sub
    ''' <summary>
    ''' Prints a witness statement from the Witness row chosen by UniqueID. The basic incident
    ''' details come above it, and the title scheme and output modes are the same as
    ''' PrintByAssociate.
    ''' </summary>
    Public Sub PrintByWitness(ByVal WitUid As Integer, _
                        Optional ByVal showPreview As Boolean = True, _
                        Optional ByVal qwkPrint As Boolean = False)

        Dim sSql = "SELECT * FROM Witness WHERE UniqueID = " & WitUid.ToString
        Dim rdr As OleDb.OleDbDataReader
        Dim strTitle As String

        Try
            rdr = SafeData.SafeDataReader(sSql)
            If Not rdr.HasRows Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        rdr.Read()

        strTitle = IncReference(rdr("IncidentID")) + vbNewLine
        strTitle = strTitle + "INCIDENT REPORT by Witness"
        Dim prtDoc As C1PrintDocument = rptBasicSettings(strTitle)

        'Header Info
        IncidentHeader(prtDoc, True, rdr("IncidentID"))
        FillWitness(prtDoc, rdr)

        Dim rptPreview As New DALTATOPreview.daltatoPreview()
        If showPreview = True Then
            rptPreview.ShowDocument(prtDoc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
        Else
            If qwkPrint = True Then
                rptPreview.ShowDocument(prtDoc, DALTATOPreview.daltatoPreview.pntAction.pNoDialog, "")
            Else
                rptPreview.ShowDocument(prtDoc, DALTATOPreview.daltatoPreview.pntAction.pPrintDialog, "")
            End If
        End If
        rptPreview = Nothing

    End Sub
    ''' <summary>
    ''' Lays out the witness form as a run of blue prompts, each followed by its answer only when
    ''' the answer is non-null, so an empty answer still leaves the question visible. Three coded
    ''' answers are shown through WitnessLine, and a name, job and date grid closes the form. The
    ''' RenderText calls that omit fBold use its False default.
    ''' </summary>
    Private Sub FillWitness(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)
        RenderText(doc, " ", "Black", 12, False)
        RenderText(doc, "Description of Property:" & vbNewLine, "Blue", 10)
        If Not IsDBNull(rdr("Property")) Then
            RenderText(doc, rdr("Property") + vbNewLine, "Black", 10)
        End If
        RenderText(doc, " ", "Black", 12, False)
        RenderText(doc, "State the nature of the injuries, being specific to effected body parts:" & vbNewLine, "Blue", 10)
        If Not IsDBNull(rdr("Injuries")) Then
            RenderText(doc, rdr("Injuries") + vbNewLine, "Black", 10)
        End If
        RenderText(doc, " ", "Black", 12, False)
        RenderText(doc, "In the witness own words, what took place:" & vbNewLine, "Blue", 10)
        If Not IsDBNull(rdr("WhatHappened")) Then
            RenderText(doc, rdr("WhatHappened") + vbNewLine, "Black", 10)
        End If
        RenderText(doc, " ", "Black", 12, False)

        ' Choose is 1-based, hence the + 1: a stored 0 gives "TOLD" and 1 gives "SEEN IT HAPPEN".
        ' Any other value makes Choose return Nothing, which RndrCell prints as a blank cell.
        Dim rString As String = Choose(rdr("SeenIncident") + 1, "TOLD", "SEEN IT HAPPEN")
        WitnessLine(doc, "Was the witness told this information or seen it happen:", rString)

        RenderText(doc, " ", "Black", 12, False)
        RenderText(doc, "If not an eye witness, when and where was told of the alleged incident:" & vbNewLine, "Blue", 10)
        If Not IsDBNull(rdr("WhatTold")) Then
            RenderText(doc, rdr("WhatTold") + vbNewLine, "Black", 10)
        End If
        RenderText(doc, " ", "Black", 12, False)

        ' The same 0/1 mapping applies: 0 is "CONTINUED WORKING" and 1 is "DID NOT CONTINUE".
        rString = Choose(rdr("ContinuedWorking") + 1, "CONTINUED WORKING", "DID NOT CONTINUE")
        WitnessLine(doc, "Did the injured quit work at once or continued to work:", rString)

        RenderText(doc, " ", "Black", 12, False)
        RenderText(doc, "Did the injured compalin of any physical condition in the present of the witness:" & vbNewLine, "Blue", 10)
        If Not IsDBNull(rdr("Complain")) Then
            RenderText(doc, rdr("Complain") + vbNewLine, "Black", 10)
        End If
        RenderText(doc, " ", "Black", 12, False)
        RenderText(doc, "If any handling of an object was involved either by hands or with tools, describe the object:" & vbNewLine, "Blue", 10)
        If Not IsDBNull(rdr("ObjectHandled")) Then
            RenderText(doc, rdr("ObjectHandled") + vbNewLine, "Black", 10)
        End If
        RenderText(doc, " ", "Black", 12, False)

        ' 0 maps to "YES" and 1 to "NO".
        rString = Choose(rdr("ReportedRight") + 1, "YES", "NO")
        WitnessLine(doc, "To the witness knowledge was the incident properly reported:", rString)

        RenderText(doc, " ", "Black", 12, False)

        Dim rArea As New RenderArea()
        Dim rTable As New RenderTable()

        ' The closing grid matches the nine-column sign-off layout: name and reference on row 0,
        ' job title and record date on row 1.
        RndrCell(rTable, 0, 0, "Name of Witness:", 10, False, "Left", "Bottom")
        rTable.Cells(0, 0).SpanCols = 3
        RndrCell(rTable, 0, 3, dataString(rdr, "WitnessName"), 10, False, "Left", "Bottom")
        rTable.Cells(0, 3).SpanCols = 3
        RndrCell(rTable, 0, 6, "Reference", 10, False, "Left", "Bottom")
        RndrCell(rTable, 0, 7, dataString(rdr, "WitnessRef"), 10, False, "Left", "Bottom")
        rTable.Cells(0, 7).SpanCols = 2

        RndrCell(rTable, 1, 0, "Job Title:", 10, False, "Left", "Bottom")
        rTable.Cells(1, 0).SpanCols = 3
        RndrCell(rTable, 1, 3, dataString(rdr, "WitnessJob"), 10, False, "Left", "Bottom")
        rTable.Cells(1, 3).SpanCols = 3
        RndrCell(rTable, 1, 6, "Date", 10, False, "Left", "Bottom")
        RndrCell(rTable, 1, 7, dataString(rdr, "RecDate"), 10, False, "Left", "Bottom")
        rTable.Cells(1, 7).SpanCols = 2


        rArea.Children.Add(rTable)
        doc.Body.Children.Add(rArea)


    End Sub
    ''' <summary>
    ''' Prints one question/answer line as a small table: the question in blue across columns 0 to
    ''' 4, the answer in black across columns 5 and 6. The colours are set after RndrCell because
    ''' RndrCell never sets text colour.
    ''' </summary>
    Private Sub WitnessLine(ByVal doc As C1PrintDocument, ByVal str1 As String, ByVal str2 As String)
        Dim rArea As New RenderArea()
        Dim rTable As New RenderTable()

        RndrCell(rTable, 0, 0, str1, 10, False, "Left", "None")
        rTable.Cells(0, 0).Style.TextColor = Color.Blue
        rTable.Cells(0, 0).SpanCols = 5
        RndrCell(rTable, 0, 5, str2, 10, False, "Left", "None")
        rTable.Cells(0, 5).Style.TextColor = Color.Black
        rTable.Cells(0, 5).SpanCols = 2

        rArea.Children.Add(rTable)
        doc.Body.Children.Add(rArea)

    End Sub

    ''' <summary>
    ''' Prints a workers compensation claim: the claim details, then the basic incident details,
    ''' then the dated cost history. The page header shows the associate name, a claim number line
    ''' and the report name. Output modes match PrintIncident.
    ''' </summary>
    Public Sub PrintClaim(ByVal ClaimUid As Integer, _
                        Optional ByVal showPreview As Boolean = True, _
                        Optional ByVal qwkPrint As Boolean = False)

        Dim sSql = "SELECT * FROM Compensation WHERE ClaimID = " & ClaimUid.ToString
        Dim rdr As OleDb.OleDbDataReader
        Dim strTitle As String

        Try
            rdr = SafeData.SafeDataReader(sSql)
            If Not rdr.HasRows Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        rdr.Read()

        strTitle = rdr("Name") + vbNewLine
        ' The claim number line is added only when ClaimNo does not pass IsDate. A ClaimNo that
        ' IsDate accepts is left out of the header but still appears in the claim details table.
        If Not IsDate(rdr("ClaimNo")) Then
            strTitle = strTitle + ("Claim No: " + rdr("ClaimNo") + vbNewLine)
        End If

        strTitle = strTitle + "WORKERS COMPENSATION CLAIM"
        Dim prtDoc As C1PrintDocument = rptBasicSettings(strTitle)

        'Header Info
        ClaimHeader(prtDoc, rdr)
        ' IncidentHeader reads the incident with its own query while this Compensation reader
        ' stays on its row to supply ClaimID for CompCosts.
        IncidentHeader(prtDoc, True, rdr("IncidentID"))
        CompCosts(prtDoc, rdr("ClaimID"))

        Dim rptPreview As New DALTATOPreview.daltatoPreview()
        If showPreview = True Then
            rptPreview.ShowDocument(prtDoc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
        Else
            If qwkPrint = True Then
                rptPreview.ShowDocument(prtDoc, DALTATOPreview.daltatoPreview.pntAction.pNoDialog, "")
            Else
                rptPreview.ShowDocument(prtDoc, DALTATOPreview.daltatoPreview.pntAction.pPrintDialog, "")
            End If
        End If
        rptPreview = Nothing


    End Sub
    ''' <summary>
    ''' Builds the claim details as an eleven-column label/value table, with PntInfoRow on rows 1 to
    ''' 8 and single-space cells on rows 0 and 9 as padding. The incident reference is forced to
    ''' text so it is never rewritten as a date. Dates print in short form, and a numeric Total
    ''' prints through ToString with no currency formatting.
    ''' </summary>
    Private Sub ClaimHeader(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)
        Dim rArea As New RenderArea()
        Dim rPara As New RenderParagraph()
        Dim rTable As New RenderTable()

        RndrCell(rTable, 0, 0, " ", 10, False, "Left", "None")
        PntInfoRow(rTable, 1, "Associate:", "Name", rdr)
        PntInfoRow(rTable, 2, "Claim No:", "ClaimNo", rdr)
        PntInfoRow(rTable, 3, "Incident Reference:", "IncReference", rdr, True)
        PntInfoRow(rTable, 4, "Date Claim Opened:", "DateOpen", rdr)
        PntInfoRow(rTable, 5, "Date Claim Closed:", "DateClosed", rdr)
        PntInfoRow(rTable, 6, "Total Claim Amount:", "Total", rdr)
        PntInfoRow(rTable, 7, "Attending Physician:", "Doctor", rdr)
        PntInfoRow(rTable, 8, "Insurance Carrier:", "InsCarrier", rdr)
        RndrCell(rTable, 9, 0, " ", 10, False, "Left", "None")

        rArea.Children.Add(rPara)
        rArea.Children.Add(rTable)
        doc.Body.Children.Add(rArea)
    End Sub
    ''' <summary>
    ''' Appends the claim's cost history from CompCosts in RecDate order, or nothing at all when the
    ''' claim has no entries or the query throws. Row 0 holds the captions. Each record then takes
    ''' the next row, counted by nCnt from 1, with the memo spanning columns 1 to 3 and the amount
    ''' right-aligned in column 4.
    ''' </summary>
    Private Sub CompCosts(ByVal doc As C1PrintDocument, ByVal ClaimUid As Integer)
        Dim sSql = "SELECT * FROM CompCosts WHERE ClaimID = " & ClaimUid.ToString & " ORDER BY RecDate"
        Dim rdr As OleDb.OleDbDataReader

        Try
            rdr = SafeData.SafeDataReader(sSql)
            If Not rdr.HasRows Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        Dim rArea As New RenderArea()
        Dim rtble As New RenderTable()
        Dim nCnt As Integer

        ' This test is always true here, because the empty case has already returned above.
        If rdr.HasRows Then
            RenderText(doc, " ", "Black", 12, False)
            SectionHeader(doc, "ACTIVITY HISTORY")

            RndrCell(rtble, 0, 0, "Date", 10, False, "Center", "All")
            RndrCell(rtble, 0, 1, "Memo", 10, False, "Center", "All")
            rtble.Cells(0, 1).SpanCols = 3
            RndrCell(rtble, 0, 4, "Cost (if any)", 10, False, "Center", "All")

            nCnt = 0
            Dim rString As String = ""
            While rdr.Read
                nCnt += 1
                rString = ""
                If Not IsDBNull(rdr("RecDate")) Then
                    rString = FormatDateTime(rdr("RecDate"), vbShortDate)
                End If
                RndrCell(rtble, nCnt, 0, rString, 10, False, "Left", "All")

                rString = ""
                If Not IsDBNull(rdr("recMemo")) Then
                    rString = rdr("recMemo")
                End If
                RndrCell(rtble, nCnt, 1, rString, 10, False, "Left", "All")
                rtble.Cells(nCnt, 1).SpanCols = 3

                rString = ""
                If Not IsDBNull(rdr("Amount")) Then
                    ' Amounts show as currency with two decimals in the user's culture; 1250.5
                    ' becomes "$1,250.50" under US settings. A null date, memo or amount leaves
                    ' its cell blank.
                    rString = FormatCurrency(rdr("Amount"), 2)
                End If
                RndrCell(rtble, nCnt, 4, rString, 10, False, "Right", "All")

            End While
        End If
        rdr.Close()

        rArea.Children.Add(rtble)
        doc.Body.Children.Add(rArea)

    End Sub
    ''' <summary>
    ''' Charts compensation costs per calendar month over a range the user picks. Each CompCosts row
    ''' with both a date and an amount is added to the bucket for its month. The buckets become a
    ''' bar series on frmChart, which is shown for viewing and exported as an image, and that image
    ''' plus a month/amount table make up the printed document. Cancelling the dialog, a query that
    ''' throws or an empty range returns with nothing shown.
    ''' </summary>
    Public Sub RptCompensationChart()
        ' The all-dates option is hidden because the month buckets are built from the chosen start
        ' and end dates.
        frmDateRange.ckUseAllDates.Visible = False
        Dim startDate As Date
        Dim endDate As Date

        ' frmDateRange is disposed on both paths, so the next report that uses it gets a new
        ' default instance.
        If frmDateRange.ShowDialog = Windows.Forms.DialogResult.OK Then
            startDate = frmDateRange.dateStart.EditValue
            endDate = frmDateRange.dateEnd.EditValue
            frmDateRange.Dispose()
        Else
            frmDateRange.Dispose()
            Exit Sub
        End If

        Dim strTitle As String
        Dim pendDate As Date

        ' Dates go into #-delimited literals in month/day/year order with 24-hour time. They are
        ' formatted with the invariant culture, so neither the separators nor the field order
        ' follow the user's regional settings.
        Dim sSql = "SELECT * FROM CompCosts WHERE RecDate >= #" & startDate.ToString("MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "# AND " _
        & "RecDate <= #" & endDate.ToString("MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "# ORDER BY RecDate"
        Dim rdr As OleDb.OleDbDataReader
        Try
            rdr = SafeData.SafeDataReader(sSql)
            If Not rdr.HasRows Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        ' Each calendar month touched by the range gets one bucket. DateDiff counts the month
        ' boundaries crossed, so mid-January to early April gives 3, and adding 1 makes 4 buckets,
        ' January to April. The arrays declared with upper bound monCnt hold monCnt + 1 slots, of
        ' which only 0 to monCnt - 1 are filled and used.
        Dim monCnt As Integer = DateDiff(DateInterval.Month, startDate, endDate) + 1
        Dim seriesPoints(monCnt) As Double
        Dim pointLabels(monCnt) As String
        pendDate = DateAdd(DateInterval.Month, -1, startDate)

        Dim x As Integer
        For x = 0 To monCnt - 1
            seriesPoints(x) = 0
            pendDate = DateAdd(DateInterval.Month, x, startDate)
            ' Each label is the bucket's month written as a short month name, a dash and a
            ' two-digit year, in the current culture.
            pointLabels(x) = Format(pendDate, "MMM-yy")

        Next
        Dim nPos As Integer
        While rdr.Read
            If Not IsDBNull(rdr("RecDate")) And Not IsDBNull(rdr("Amount")) Then
                ' A row's bucket is the number of month boundaries between startDate and its
                ' RecDate, so a March record with a January start lands in bucket 2. The query
                ' keeps RecDate inside the range, which holds the index between 0 and monCnt - 1.
                nPos = DateDiff(DateInterval.Month, startDate, rdr("RecDate"))
                ' Amount is added through late binding, so any numeric column type is converted to
                ' Double here.
                seriesPoints(nPos) += rdr("Amount")
            End If

        End While
        rdr.Close()

        Dim sPoint As Double
        Dim PointName As String

        'Some quick Chart stuff 
        Dim myAppearance As String
        Dim myPalette As String
        Dim mySeries As New DevExpress.XtraCharts.Series
        Dim ChartType As Int16 = 0

        ' ChartType is fixed at 0, so the Case Else bar view is the series that gets built.
        Select Case ChartType
            Case 1
                mySeries = New DevExpress.XtraCharts.Series("Amount", DevExpress.XtraCharts.ViewType.Pie3D)
            Case Else
                mySeries = New DevExpress.XtraCharts.Series("Amount", DevExpress.XtraCharts.ViewType.Bar)
        End Select
        myAppearance = "Nature Colors"
        myPalette = "Nature Colors"

        ' "Northern Lights", the palette assigned last, is the one applied to the chart below.
        myPalette = "Northern Lights"

        ' Points are added in bucket order, so the bars run chronologically from the start month.
        For x = 0 To monCnt - 1
            sPoint = seriesPoints(x)
            PointName = pointLabels(x)
            mySeries.Points.Add(New DevExpress.XtraCharts.SeriesPoint(PointName, sPoint))
        Next


        ' The chart image goes to the fixed name Default.png under TempPath(). Each chart report
        ' overwrites it and reads it back below to place the chart in the document.
        Dim cFile As String = TempPath() & "\Default.png"

        ' If the export throws, the message is shown and the report still goes on to the chart
        ' form and the document.
        Try
            With frmChart.Chart1
                .AppearanceName = "Nature Colors"
                .PaletteName = myPalette
                .PaletteBaseColorNumber = 5

                .Series.Clear()
                .Series.Add(mySeries)
                .ExportToImage(cFile, System.Drawing.Imaging.ImageFormat.Png)
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Report Chart", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' The chart form is shown modally, so the document is built only after the user closes it.
        frmChart.ShowDialog()
        frmChart.Dispose()

        strTitle = "Workers Compensation Costs" & vbCrLf
        strTitle = strTitle & FormatDateTime(startDate, vbLongDate)
        strTitle = strTitle & " - " & FormatDateTime(endDate, vbLongDate)

        Dim prtDoc As C1PrintDocument = rptBasicSettings(strTitle)

        Dim jImage As Image = Nothing
        Dim rImage As New RenderArea()
        Dim rTable As New RenderArea()
        Dim imgAlign As C1.C1Preview.ImageAlign
        imgAlign.KeepAspectRatio = True
        imgAlign.StretchHorz = True
        imgAlign.StretchVert = True

        Dim cImage2 As New RenderImage(jImage, imgAlign)
        rImage.Children.Add(cImage2)

        Dim tTable2 As New RenderTable()
        Dim tTable1 As New RenderTable()
        Try
            ' Image.FromFile holds the PNG open until the image is disposed after the preview
            ' closes. If the load throws, the message is shown as information and the chart cell
            ' stays empty.
            jImage = Image.FromFile(cFile)
            tTable2.Cells(0, 0).Image = jImage
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Report Chart", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        rImage.Children.Add(tTable2)
        prtDoc.Body.Children.Add(rImage)
        RenderText(prtDoc, " " + vbNewLine, "Black", 12, False)

        ' The figures table gives each month label and its total as right-aligned currency, plus
        ' an empty two-column cell on the right; its "None" alignment and border leave that cell
        ' in default style.
        For x = 0 To monCnt - 1
            RndrCell(tTable1, x, 0, pointLabels(x), 10, False, "Left", "All")
            RndrCell(tTable1, x, 1, FormatCurrency(seriesPoints(x), 2), 10, False, "Right", "All")
            RndrCell(tTable1, x, 2, " ", 10, False, "None", "None")
            tTable1.Cells(x, 2).SpanCols = 2
        Next
        rTable.Children.Add(tTable1)
        prtDoc.Body.Children.Add(rTable)


        Dim rptPreview As New DALTATOPreview.daltatoPreview()
        ' These summary reports always open the preview, unlike the single-record reports, which
        ' also offer direct printing.
        rptPreview.ShowDocument(prtDoc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
        rptPreview = Nothing
        jImage.Dispose()

    End Sub
    ''' <summary>
    ''' ByOpen True filters and sorts on DateOpen; False uses DateClosed and changes the title.
    ''' </summary>
    Public Sub RptCompensation(ByVal ByOpen As Boolean)
        ' As with the cost chart, the range must be explicit, so the all-dates option is hidden.
        frmDateRange.ckUseAllDates.Visible = False
        Dim startDate As Date
        Dim endDate As Date

        If frmDateRange.ShowDialog = Windows.Forms.DialogResult.OK Then
            startDate = frmDateRange.dateStart.EditValue
            endDate = frmDateRange.dateEnd.EditValue
            frmDateRange.Dispose()
        Else
            frmDateRange.Dispose()
            Exit Sub
        End If

        Dim strTitle As String
        strTitle = "Opened Workers Compensation Claims"
        ' The query is built for DateOpen first and is replaced as a whole below when ByOpen is
        ' False. A claim whose filtered date column is null fails both comparisons and is left
        ' out.
        Dim sSql = "SELECT * FROM Compensation WHERE DateOpen >= #" & startDate.ToString("MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "# AND " _
        & "DateOpen <= #" & endDate.ToString("MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "# ORDER BY DateOpen"
        If ByOpen = False Then
            strTitle = "Closed Workers Compensation Claims"
            sSql = "SELECT * FROM Compensation WHERE DateClosed >= #" & startDate.ToString("MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "# AND " _
            & "DateClosed <= #" & endDate.ToString("MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "# ORDER BY DateClosed"
        End If

        Dim rdr As OleDb.OleDbDataReader
        Try
            rdr = SafeData.SafeDataReader(sSql)
            If Not rdr.HasRows Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        ' Both date-range ends are appended to the header in the culture's long date format.
        strTitle = strTitle & vbNewLine & FormatDateTime(startDate, vbLongDate) & " - " & FormatDateTime(endDate, vbLongDate)

        Dim prtDoc As C1PrintDocument = rptBasicSettings(strTitle)
        ' Each claim becomes a heading plus a small table through ClaimRow; the total that
        ' ClaimRow returns is not accumulated here.
        While rdr.Read
            ClaimRow(prtDoc, rdr)
        End While

        Dim rptPreview As New DALTATOPreview.daltatoPreview()
        rptPreview.ShowDocument(prtDoc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
        rptPreview = Nothing

    End Sub

    ''' <summary>
    ''' Appends one claim as a bold blue 12pt heading, "[ClaimNo]  Name" after a blank line, leaving
    ''' out either part that is null. A four-column table follows, with 8pt captions next to 10pt
    ''' values. Returns the claim's Total as a Double, or 0 when Total is null.
    ''' </summary>
    Private Function ClaimRow(ByRef doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader) As Double
        Dim rString As String
        Dim tCosts As Double = 0

        rString = vbNewLine
        If Not IsDBNull(rdr("ClaimNo")) Then
            rString = rString + ("[" + rdr("ClaimNo") + "]  ")
        End If
        If Not IsDBNull(rdr("Name")) Then
            rString = rString + rdr("Name")
        End If
        RenderText(doc, rString, "Blue", 12, True)

        Dim rArea As New RenderArea()
        Dim rTable As New RenderTable()

        RndrCell(rTable, 0, 0, "Incident Reference", 8, False, "Left", "All")
        rString = ""
        If Not IsDBNull(rdr("IncReference")) Then
            rString = rdr("IncReference")
        End If
        RndrCell(rTable, 0, 1, rString, 10, False, "Left", "All")
        RndrCell(rTable, 0, 2, "Date Opened", 8, False, "Left", "All")
        rString = ""
        If Not IsDBNull(rdr("DateOpen")) Then
            rString = FormatDateTime(rdr("DateOpen"), vbShortDate)
        End If
        RndrCell(rTable, 0, 3, rString, 10, False, "Left", "All")

        RndrCell(rTable, 1, 0, "Date Closed", 8, False, "Left", "All")
        rString = ""
        If Not IsDBNull(rdr("DateClosed")) Then
            rString = FormatDateTime(rdr("DateClosed"), vbShortDate)
        End If
        RndrCell(rTable, 1, 1, rString, 10, False, "Left", "All")

        RndrCell(rTable, 1, 2, "Total Amount", 8, False, "Left", "All")
        rString = ""
        If Not IsDBNull(rdr("Total")) Then
            ' The cell shows the total as currency text, while the value returned keeps the raw
            ' number.
            rString = FormatCurrency(rdr("Total"), 2)
            tCosts = rdr("Total")
        End If
        RndrCell(rTable, 1, 3, rString, 10, False, "Left", "All")

        rArea.Children.Add(rTable)
        doc.Body.Children.Add(rArea)

        Return tCosts

    End Function


    ''' <summary>
    ''' Counts incidents by month, type, work status or treatment, as chosen in frmIncReport, then
    ''' charts the counts as a bar series and prints the chart with a table of counts. The query
    ''' text comes from the form's Tag, so the form decides which incidents are counted, and this
    ''' routine only tallies the rows it receives. Cancelling, a query that throws or an empty
    ''' result ends with no output.
    ''' </summary>
    Public Sub RptIncidentWizard()
        Dim monCnt As Integer

        ' The shared report form is relabelled for grouping before it is shown.
        With frmIncReport
            .tabSorts.Text = "Group"
            .groupSort.Text = "Group By"
        End With

        If frmIncReport.ShowDialog <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If
        Dim rptSort As Integer = frmIncReport.cboSorts.SelectedIndex
        Dim sSql As String = frmIncReport.Tag
        Dim startDate As Date = frmIncReport.dateStart.EditValue
        Dim endDate As Date = frmIncReport.dateEnd.EditValue

        ' Month buckets are computed from the start and end dates, so grouping by date cannot be
        ' combined with the all-dates option.
        If rptSort = 0 And frmIncReport.ckUseAllDates.Checked = True Then
            MessageBox.Show("When grouping by Dates you can not select the 'Use All Dates' option. Action aborted.", "Create Report", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim rdr As OleDb.OleDbDataReader
        Try
            rdr = SafeData.SafeDataReader(sSql)
            If Not rdr.HasRows Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        ' Every value needed from the form has been read above, so disposing of it here loses
        ' nothing the report uses.
        frmIncReport.Dispose()

        Dim strTitle As String = ""
        ' monCnt is the number of buckets. For dates it is the months in the range, using the same
        ' DateDiff + 1 rule as the cost chart. Otherwise it is a fixed count of codes: 8 types, 2
        ' work statuses or 3 treatment types.
        Select Case rptSort
            Case 0 'Group By Dates
                strTitle = "Incidents by Dates"
                monCnt = DateDiff(DateInterval.Month, startDate, endDate) + 1
            Case 1 'Group by Types
                strTitle = "Incidents by Types"
                monCnt = 8
            Case 2 'Group by Work Status
                strTitle = "Incidents by Work Status"
                monCnt = 2
            Case 3 'Group by Treatment Types
                strTitle = "Incidents by Treatment"
                monCnt = 3
        End Select

        ' With upper bound monCnt each array has monCnt + 1 slots. For the fixed groupings, the
        ' label loops below fill every slot from code 0 to code monCnt, while the chart and the
        ' table read only slots 0 to monCnt - 1.
        Dim seriesPoints(monCnt) As Double
        Dim pointLabels(monCnt) As String

        Dim x As Integer
        Select Case rptSort
            Case 0 'Group By Dates
                For x = 0 To monCnt - 1
                    seriesPoints(x) = 0
                    Dim pEndDate As Date = DateAdd(DateInterval.Month, x, startDate)
                    pointLabels(x) = Format(pEndDate, "MMM-yy")
                Next
            Case 1 'Group by Types
                For x = 0 To monCnt
                    seriesPoints(x) = 0
                    ' Labels come from the same functions IncidentHeader uses for these codes, so
                    ' the chart wording matches the printed incident forms.
                    pointLabels(x) = IncType(x)
                Next
            Case 2 'Group by Work Status
                For x = 0 To monCnt
                    seriesPoints(x) = 0
                    pointLabels(x) = IncWorkStatus(x)
                Next
            Case 3 'Group by Treatment Types
                For x = 0 To monCnt
                    seriesPoints(x) = 0
                    pointLabels(x) = IncTreatment(x)
                Next
        End Select

        Dim nPos As Integer
        ' Each row adds one to the bucket given by its month offset or by its stored code, so a
        ' code has to lie between 0 and monCnt. Rows whose grouping column is null are not
        ' counted.
        While rdr.Read

            Select Case rptSort
                Case 0    'Group by Dates
                    If Not IsDBNull(rdr("IncDate")) Then
                        nPos = DateDiff(DateInterval.Month, startDate, rdr("IncDate"))
                        seriesPoints(nPos) += 1
                    End If
                Case 1
                    If Not IsDBNull(rdr("IncType")) Then
                        nPos = rdr("IncType")
                        seriesPoints(nPos) += 1
                    End If
                Case 2
                    If Not IsDBNull(rdr("WorkStatus")) Then
                        nPos = rdr("WorkStatus")
                        seriesPoints(nPos) += 1
                    End If
                Case 3
                    If Not IsDBNull(rdr("TreatmentType")) Then
                        nPos = rdr("TreatmentType")
                        seriesPoints(nPos) += 1
                    End If
            End Select

        End While
        rdr.Close()
        Dim sPoint As Double
        Dim PointName As String

        'Some quick Chart stuff 
        Dim myAppearance As String
        Dim myPalette As String
        Dim mySeries As New DevExpress.XtraCharts.Series
        Dim ChartType As Int16 = 0

        Select Case ChartType
            Case 1
                mySeries = New DevExpress.XtraCharts.Series("Count", DevExpress.XtraCharts.ViewType.Pie3D)
            Case Else
                mySeries = New DevExpress.XtraCharts.Series("Count", DevExpress.XtraCharts.ViewType.Bar)
        End Select
        myAppearance = "Nature Colors"
        myPalette = "Nature Colors"

        myPalette = "Northern Lights"

        ' Only the first monCnt buckets become chart points; for types those are codes 0 to 7.
        For x = 0 To monCnt - 1
            sPoint = seriesPoints(x)
            PointName = pointLabels(x)
            mySeries.Points.Add(New DevExpress.XtraCharts.SeriesPoint(PointName, sPoint))
        Next


        Dim cFile As String = TempPath() & "\Default.png"

        Try
            With frmChart.Chart1
                .AppearanceName = "Nature Colors"
                .PaletteName = myPalette
                .PaletteBaseColorNumber = 5

                .Series.Clear()
                .Series.Add(mySeries)
                .ExportToImage(cFile, System.Drawing.Imaging.ImageFormat.Png)
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Report Chart", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        frmChart.ShowDialog()
        frmChart.Dispose()

        ' The header gains the date range from the form's pickers, even for groupings that do not
        ' use dates.
        strTitle = strTitle & vbNewLine & FormatDateTime(startDate, vbLongDate) & " - " & FormatDateTime(endDate, vbLongDate)

        Dim prtDoc As C1PrintDocument = rptBasicSettings(strTitle)

        Dim jImage As Image = Nothing
        Dim rImage As New RenderArea()
        Dim rTable As New RenderArea()
        Dim imgAlign As C1.C1Preview.ImageAlign
        imgAlign.KeepAspectRatio = True
        imgAlign.StretchHorz = True
        imgAlign.StretchVert = True
        Dim cImage2 As New RenderImage(jImage, imgAlign)
        rImage.Children.Add(cImage2)

        Dim tTable2 As New RenderTable()
        Dim tTable1 As New RenderTable()
        Try
            jImage = Image.FromFile(cFile)
            tTable2.Cells(0, 0).Image = jImage
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Report Chart", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        rImage.Children.Add(tTable2)
        prtDoc.Body.Children.Add(rImage)
        RenderText(prtDoc, " " + vbNewLine, "Black", 12, False)
        For x = 0 To monCnt - 1
            RndrCell(tTable1, x, 0, pointLabels(x), 10, False, "Left", "All")
            ' Counts are formatted with one decimal place, so 3 incidents print as "3.0".
            RndrCell(tTable1, x, 1, FormatNumber(seriesPoints(x), 1), 10, False, "Right", "All")
            RndrCell(tTable1, x, 2, " ", 10, False, "None", "None")
            tTable1.Cells(x, 2).SpanCols = 2
        Next
        rTable.Children.Add(tTable1)
        prtDoc.Body.Children.Add(rTable)

        Dim rptPreview As New DALTATOPreview.daltatoPreview()
        rptPreview.ShowDocument(prtDoc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
        rptPreview = Nothing
        jImage.Dispose()

    End Sub
    ''' <summary>
    ''' Counts incidents per value of one field chosen in frmFieldsReport, then charts and tabulates
    ''' the counts in the same way as RptIncidentWizard. Unlike the fixed groupings, the groups come
    ''' from the data itself: a new group opens whenever a row's label differs from the previous
    ''' row's label.
    ''' </summary>
    Public Sub RptFields()
        If frmFieldsReport.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        Dim rptSort As Integer = frmFieldsReport.listFields.SelectedIndex
        Dim sSql As String = frmFieldsReport.Tag
        Dim startDate As Date = frmFieldsReport.dateStart.EditValue
        Dim endDate As Date = frmFieldsReport.dateEnd.EditValue

        Dim rdr As OleDb.OleDbDataReader
        Try
            rdr = SafeData.SafeDataReader(sSql)
            If Not rdr.HasRows Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        ' The form's values were all read above, so disposing of it here loses nothing the report
        ' uses.
        frmFieldsReport.Dispose()

        Dim nPos As Integer = -1
        Dim strTitle As String = ""
        ' listFields indexes 0 to 5 pick a named field; any other index, including -1 when nothing
        ' is selected, falls to root cause.
        Select Case rptSort
            Case 0
                strTitle = "Incidents by Injuries"
            Case 1
                strTitle = "Incidents by Locations"
            Case 2
                strTitle = "Incidents by Assets"
            Case 3
                strTitle = "Incidents by Gender"
            Case 4
                strTitle = "Incidents by Shifts/Crews"
            Case 5
                strTitle = "Incidents by Job Titles"
            Case Else
                strTitle = "Incidents by Root Cause"
        End Select

        ' There is room for up to 2000 groups. nPos starts at -1 so the first new label lands in
        ' slot 0.
        Dim seriesPoints(2000) As Double
        Dim pointLabels(2000) As String

        ' pntNext holds the previous row's label. Its starting value only has to differ from the
        ' first real label so that the first row opens group 0.
        Dim pntNext As String = "DunBAR"
        Dim pntLabel As String = "BabyDOLL"
        ' The loop stops once nPos reaches 1999, that is, after the 2000th group is opened; later
        ' rows are not counted.
        While rdr.Read And nPos < 1999
            Select Case rptSort
                Case 0
                    If Not IsDBNull(rdr("Injuries")) Then
                        ' A null value is counted under "Unassigned", which forms a label of its
                        ' own.
                        pntLabel = rdr("Injuries")
                    Else
                        pntLabel = "Unassigned"
                    End If
                Case 1
                    If Not IsDBNull(rdr("Location")) Then
                        pntLabel = rdr("Location")
                    Else
                        pntLabel = "Unassigned"
                    End If
                Case 2
                    If Not IsDBNull(rdr("EquipName")) Then
                        pntLabel = rdr("EquipName")
                    Else
                        pntLabel = "Unassigned"
                    End If
                Case 3
                    If Not IsDBNull(rdr("Sex")) Then
                        pntLabel = rdr("Sex")
                    Else
                        pntLabel = "Unassigned"
                    End If
                Case 4
                    If Not IsDBNull(rdr("Shift")) Then
                        pntLabel = rdr("Shift")
                    Else
                        pntLabel = "Unassigned"
                    End If
                Case 5
                    If Not IsDBNull(rdr("JobTitle")) Then
                        pntLabel = rdr("JobTitle")
                    Else
                        pntLabel = "Unassigned"
                    End If
                Case Else
                    If Not IsDBNull(rdr("RootCause")) Then
                        pntLabel = rdr("RootCause")
                    Else
                        pntLabel = "Unassigned"
                    End If
            End Select

            ' Groups are runs of equal consecutive labels, so each value forms a single bar only
            ' when rows arrive sorted by that field. For example, labels A, A, B, A give three
            ' groups: A = 2, B = 1, A = 1, with nPos ending at 2.
            If pntNext <> pntLabel Then
                nPos += 1
                seriesPoints(nPos) = 1
                pointLabels(nPos) = pntLabel
            Else
                seriesPoints(nPos) += 1
            End If

            pntNext = pntLabel
        End While
        rdr.Close()

        Dim sPoint As Double
        Dim PointName As String

        'Some quick Chart stuff 
        Dim myAppearance As String
        Dim myPalette As String
        Dim mySeries As New DevExpress.XtraCharts.Series
        Dim ChartType As Int16 = 0

        Select Case ChartType
            Case 1
                mySeries = New DevExpress.XtraCharts.Series("Count", DevExpress.XtraCharts.ViewType.Pie3D)
            Case Else
                mySeries = New DevExpress.XtraCharts.Series("Count", DevExpress.XtraCharts.ViewType.Bar)
        End Select
        myAppearance = "Nature Colors"
        myPalette = "Nature Colors"

        myPalette = "Northern Lights"

        Dim x As Integer
        ' nPos is the last group index, so this loop runs from 0 to nPos inclusive. At least one
        ' group always exists here, since the query returned rows and the first row opens group 0.
        For x = 0 To nPos
            sPoint = seriesPoints(x)
            PointName = pointLabels(x)
            mySeries.Points.Add(New DevExpress.XtraCharts.SeriesPoint(PointName, sPoint))
        Next

        Dim cFile As String = TempPath() & "\Default.png"

        Try
            With frmChart.Chart1
                .AppearanceName = "Nature Colors"
                .PaletteName = myPalette
                .PaletteBaseColorNumber = 5

                .Series.Clear()
                .Series.Add(mySeries)
                .ExportToImage(cFile, System.Drawing.Imaging.ImageFormat.Png)
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Report Chart", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        frmChart.ShowDialog()
        frmChart.Dispose()

        ' As in the other chart reports, the header shows the pickers' date range below the title.
        strTitle = strTitle & vbNewLine & FormatDateTime(startDate, vbLongDate) & " - " & FormatDateTime(endDate, vbLongDate)

        Dim prtDoc As C1PrintDocument = rptBasicSettings(strTitle)

        Dim jImage As Image = Nothing
        Dim rImage As New RenderArea()
        Dim rTable As New RenderArea()
        Dim imgAlign As C1.C1Preview.ImageAlign
        imgAlign.KeepAspectRatio = True
        imgAlign.StretchHorz = True
        imgAlign.StretchVert = True

        Dim cImage2 As New RenderImage(jImage, imgAlign)
        rImage.Children.Add(cImage2)

        Dim tTable2 As New RenderTable()
        Dim tTable1 As New RenderTable()
        Try
            jImage = Image.FromFile(cFile)
            tTable2.Cells(0, 0).Image = jImage
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Report Chart", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        rImage.Children.Add(tTable2)
        prtDoc.Body.Children.Add(rImage)
        RenderText(prtDoc, " " + vbNewLine, "Black", 12, False)
        ' The table lists each group label with its count formatted to one decimal, matching the
        ' chart points one for one.
        For x = 0 To nPos
            RndrCell(tTable1, x, 0, pointLabels(x), 10, False, "Left", "All")
            RndrCell(tTable1, x, 1, FormatNumber(seriesPoints(x), 1), 10, False, "Right", "All")
            RndrCell(tTable1, x, 2, " ", 10, False, "None", "None")
            tTable1.Cells(x, 2).SpanCols = 2
        Next
        rTable.Children.Add(tTable1)
        prtDoc.Body.Children.Add(rTable)

        Dim rptPreview As New DALTATOPreview.daltatoPreview()
        rptPreview.ShowDocument(prtDoc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
        rptPreview = Nothing
        jImage.Dispose()

    End Sub

#Region "Incident Inspections"
    ''' <summary>
    ''' Prints an inspection checklist. The scheduling block comes first. Then, for each
    ''' InspectGroups row of the inspection's ListID, the group title prints in blue, followed by a
    ''' table of its items with empty pass and notes cells. The header lines are the inspection
    ''' Description, an optional reference line and the report name; output modes match
    ''' PrintIncident.
    ''' </summary>
    Public Sub PrintInspection(ByVal InspectUid As Integer, _
                        Optional ByVal showPreview As Boolean = True, _
                        Optional ByVal qwkPrint As Boolean = False)

        Dim sSql = "SELECT * FROM Inspections WHERE InspectionID = " & InspectUid.ToString
        Dim rdr As OleDb.OleDbDataReader
        Dim strTitle As String
        Dim groupSql As String
        Dim gdr As OleDb.OleDbDataReader

        Try
            rdr = SafeData.SafeDataReader(sSql)
            If Not rdr.HasRows Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        rdr.Read()

        strTitle = rdr("Description") + vbNewLine
        If Not IsDBNull(rdr("Reference")) Then
            strTitle = strTitle + ("Reference: " + rdr("Reference") + vbNewLine)
        End If
        strTitle = strTitle + "SAFETY INSPECTION"
        Dim prtDoc As C1PrintDocument = rptBasicSettings(strTitle)

        'Header Info
        InspectionHeader(prtDoc, rdr)
        ' Groups with a null Description are skipped together with their items. An inspection with
        ' no checklist yet (ListID null) prints without groups.
        groupSql = "SELECT * FROM InspectGroups WHERE ListID = " + Val(rdr("ListID").ToString).ToString
        ' Unlike the main query, this one is not wrapped in Try, so an exception here reaches the
        ' caller.
        gdr = SafeData.SafeDataReader(groupSql)
        If gdr.HasRows Then
            While gdr.Read
                If Not IsDBNull(gdr("Description")) Then
                    RenderText(prtDoc, gdr("Description"), "Blue", 12, False)
                    ' InspectionItems runs its own query for each group while gdr stays open on
                    ' the group list.
                    InspectionItems(prtDoc, gdr("GroupID"))
                End If
            End While
        End If

        Dim rptPreview As New DALTATOPreview.daltatoPreview()
        If showPreview = True Then
            rptPreview.ShowDocument(prtDoc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
        Else
            If qwkPrint = True Then
                rptPreview.ShowDocument(prtDoc, DALTATOPreview.daltatoPreview.pntAction.pNoDialog, "")
            Else
                rptPreview.ShowDocument(prtDoc, DALTATOPreview.daltatoPreview.pntAction.pPrintDialog, "")
            End If
        End If
        ' Both readers stay open until the document has been shown.
        rdr.Close()
        gdr.Close()
        rptPreview = Nothing

    End Sub
    ''' <summary>
    ''' Converts a column the same way as the value cell of PntInfoRow. DBNull gives a single space,
    ''' numbers print through plain ToString, dates print short unless ForceText is set, and
    ''' anything else prints as stored. Unlike dataString, numbers are tested first and get no
    ''' decimal formatting, so 7 prints "7", not "7.0".
    ''' </summary>
    Private Function GetString(ByVal rdr As OleDb.OleDbDataReader, ByVal colName As String, _
            Optional ByVal ForceText As Boolean = False) As String
        Dim rValue As String = " "
        If Not IsDBNull(rdr(colName)) Then
            If IsNumeric(rdr(colName)) Then
                rValue = rdr(colName).ToString()
            ElseIf IsDate(rdr(colName)) And ForceText = False Then
                rValue = FormatDateTime(rdr(colName), vbShortDate)
            Else
                rValue = rdr(colName)
            End If
        End If
        Return rValue
    End Function

    ''' <summary>
    ''' Writes the scheduling block as a seven-column bordered grid starting at row 1. Scheduled
    ''' date and recurrence come from the record, while the inspection date cell and the three
    ''' inspector cells are left blank. The newline and spaces after the two captions add a second
    ''' text line, so those rows print taller. Row 3 is an unbordered spacer, and the
    ''' RenderParagraph added before the table holds no content.
    ''' </summary>
    Private Sub InspectionHeader(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)
        Dim rArea As New RenderArea()
        Dim rPara As New RenderParagraph()
        Dim rTable As New RenderTable()

        '   Scheduling record
        RenderText(doc, "Inspection Scheduling", "Blue", 12, False)
        RndrCell(rTable, 1, 0, "Scheduled Date" + vbNewLine + "  ", 8, False, "Left", "All")
        RndrCell(rTable, 1, 1, GetString(rdr, "StartDate", False), 10, False, "Left", "All")
        RndrCell(rTable, 1, 2, "Inspection Date", 8, False, "Left", "All")
        RndrCell(rTable, 1, 3, "", 10, False, "Left", "All")
        RndrCell(rTable, 1, 4, "Recurrence", 8, False, "Left", "All")
        RndrCell(rTable, 1, 5, GetString(rdr, "RecurranceInfo", False), 10, False, "Left", "All")
        rTable.Cells(1, 5).SpanCols = 2

        RndrCell(rTable, 2, 0, "Inspectors" + vbNewLine + "      ", 10, False, "Left", "All")
        RndrCell(rTable, 2, 1, " ", 10, False, "Left", "All")
        rTable.Cells(2, 1).SpanCols = 2
        RndrCell(rTable, 2, 3, " ", 10, False, "Left", "All")
        rTable.Cells(2, 3).SpanCols = 2
        RndrCell(rTable, 2, 5, " ", 10, False, "Left", "All")
        rTable.Cells(2, 5).SpanCols = 2

        RndrCell(rTable, 3, 0, " ", 10, False, "Left", "None")


        rArea.Children.Add(rPara)
        rArea.Children.Add(rTable)
        doc.Body.Children.Add(rArea)

    End Sub
    ''' <summary>
    ''' Appends one group's items as a bordered seven-column table: "Passed?" in column 0, the item
    ''' text across columns 1 to 3, notes across 4 to 6. Items with a null Description are skipped
    ''' without using a row, because rCnt advances only for printed items. A group with no items
    ''' adds nothing, and a spacer row closes each table.
    ''' </summary>
    Private Sub InspectionItems(ByVal doc As C1PrintDocument, ByVal GroupUid As Integer)
        Dim sSql = "SELECT * FROM InspectItems WHERE GroupID = " & GroupUid.ToString
        Dim rdr As OleDb.OleDbDataReader
        rdr = SafeData.SafeDataReader(sSql)
        Dim rArea As New RenderArea()
        Dim rtble As New RenderTable()
        Dim rPara As New RenderParagraph()
        Dim rCnt As Integer = 0

        If rdr.HasRows Then
            RndrCell(rtble, rCnt, 0, "Passed?", 10, False, "Center", "All")
            RndrCell(rtble, rCnt, 1, "Items to Inspect", 10, False, "Center", "All")
            rtble.Cells(rCnt, 1).SpanCols = 3
            RndrCell(rtble, rCnt, 4, "Notes", 10, False, "Center", "All")
            rtble.Cells(rCnt, 4).SpanCols = 3

            While rdr.Read
                If Not IsDBNull(rdr("Description")) Then
                    rCnt += 1
                    ' The pass cell holds two blank lines, so each item row is at least two lines
                    ' tall.
                    RndrCell(rtble, rCnt, 0, "  " + vbNewLine + "  ", 10, False, "Center", "All")
                    RndrCell(rtble, rCnt, 1, rdr("Description"), 10, False, "Left", "All")
                    rtble.Cells(rCnt, 1).SpanCols = 3

                    RndrCell(rtble, rCnt, 4, " ", 10, False, "Center", "All")
                    rtble.Cells(rCnt, 4).SpanCols = 3

                End If
            End While
            RndrCell(rtble, rCnt + 1, 0, " ", 10, False, "Left", "None")

            rArea.Children.Add(rPara)
            rArea.Children.Add(rtble)
            doc.Body.Children.Add(rArea)
        End If
    End Sub
    ''' <summary>
    ''' Lists inspections for caller-supplied SQL and title, one InspectRptRow block per row, and
    ''' always opens the preview. Nothing is shown when the query throws or returns no rows. The
    ''' reader is closed before the preview opens, since every row has already been rendered into
    ''' the document.
    ''' </summary>
    Public Sub InspectionReport(ByVal rptSql As String, ByVal rptTitle As String)
        Dim rdr As OleDb.OleDbDataReader
        Try
            rdr = SafeData.SafeDataReader(rptSql)
            If Not rdr.HasRows Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        Dim PrtDoc As C1PrintDocument = rptBasicSettings(rptTitle)
        While rdr.Read()
            InspectRptRow(PrtDoc, rdr)
        End While
        rdr.Close()

        Dim rptPreview As New DALTATOPreview.daltatoPreview()
        rptPreview.ShowDocument(PrtDoc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
        rptPreview = Nothing


    End Sub
    ''' <summary>
    ''' Appends one inspection: a blue heading "(Reference)  Description" after a blank line,
    ''' without the bracketed part when Reference is null. Next comes a bordered two-row grid of
    ''' scheduled and inspected dates and up to three inspectors, then the comments in 10pt when
    ''' present. Values go through GetString, so empty fields print as blank cells.
    ''' </summary>
    Private Sub InspectRptRow(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)
        Dim cTemp As String = ""
        If Not IsDBNull(rdr("Reference")) Then
            cTemp = "(" + rdr("Reference") + ")  "
        End If
        cTemp = cTemp + rdr("Description")
        RenderText(doc, vbNewLine + cTemp, "Blue", 12, False)

        Dim rtArea As New RenderArea()
        Dim rtble As New RenderTable()
        Dim rPara As New RenderParagraph()

        RndrCell(rtble, 0, 0, "Scheduled Start", 8, False, "Left", "All")
        RndrCell(rtble, 0, 1, GetString(rdr, "StartDate", False), 10, False, "Left", "All")
        RndrCell(rtble, 0, 2, "Inspection Date", 8, False, "Left", "All")
        RndrCell(rtble, 0, 3, GetString(rdr, "DateInspected", False), 10, False, "Left", "All")
        RndrCell(rtble, 1, 0, "Inspectors", 8, False, "Left", "All")
        RndrCell(rtble, 1, 1, GetString(rdr, "Inspector1", False), 10, False, "Left", "All")
        RndrCell(rtble, 1, 2, GetString(rdr, "Inspector2", False), 10, False, "Left", "All")
        RndrCell(rtble, 1, 3, GetString(rdr, "Inspector3", False), 10, False, "Left", "All")

        rtArea.Children.Add(rPara)
        rtArea.Children.Add(rtble)
        doc.Body.Children.Add(rtArea)

        If Not IsDBNull(rdr("Comments")) Then
            RenderText(doc, rdr("Comments"), "Black", 10, False)
        End If


    End Sub

#End Region

#Region "Task Print Options"
    ''' <summary>
    ''' Prints one safety task found by TaskCnt under a fixed "Safety Task" header, with the output
    ''' modes of PrintIncident. The reader is closed only after the document has been shown.
    ''' </summary>
    Public Sub PrintTask(ByVal TaskUid As Integer, _
                        Optional ByVal showPreview As Boolean = True, _
                        Optional ByVal qwkPrint As Boolean = False)

        Dim sSql = "SELECT * FROM SafetyTasks WHERE TaskCnt = " & TaskUid.ToString
        Dim rdr As OleDb.OleDbDataReader
        Dim rString As String

        Try
            rdr = SafeData.SafeDataReader(sSql)
            If Not rdr.HasRows Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        rdr.Read()

        rString = "Safety Task"
        Dim prtDoc As C1PrintDocument = rptBasicSettings(rString)
        TaskInformation(prtDoc, rdr)
        Dim rptPreview As New DALTATOPreview.daltatoPreview()
        If showPreview = True Then
            rptPreview.ShowDocument(prtDoc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
        Else
            If qwkPrint = True Then
                rptPreview.ShowDocument(prtDoc, DALTATOPreview.daltatoPreview.pntAction.pNoDialog, "")
            Else
                rptPreview.ShowDocument(prtDoc, DALTATOPreview.daltatoPreview.pntAction.pPrintDialog, "")
            End If
        End If
        rdr.Close()
        rptPreview = Nothing

    End Sub
    ''' <summary>
    ''' Lays out the task as eleven-column label/value rows, with dates from PntInfoRow printed
    ''' short and the coded priority and status turned into words first. The description follows in
    ''' its own area after a spacer paragraph.
    ''' </summary>
    Private Sub TaskInformation(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)
        Dim rTable As New RenderTable
        Dim infoArea As New RenderArea
        Dim descArea As New RenderArea
        Dim incPara As New RenderParagraph
        Dim richStr As RenderRichText
        Dim rString As String

        PntInfoRow(rTable, 0, "Subject:", "Subject", rdr)
        PntInfoRow(rTable, 1, "State Date:", "StartDate", rdr)
        PntInfoRow(rTable, 2, "Due Date:", "DueDate", rdr)
        PntInfoRow(rTable, 3, "Requested By:", "RequestedBy", rdr)
        PntInfoRow(rTable, 4, "Classification:", "Classification", rdr)

        ' Priority codes 0, 1 and 2 map to "High Importance", "Normal" and "Low Importance"
        ' through the 1-based Choose. Any other code yields Nothing, which becomes the value
        ' cell's text.
        rString = Choose(rdr("Priority") + 1, "High Importance", "Normal", "Low Importance")
        PntInfoRowText(rTable, 5, "Task Priority:", rString)

        ' Status codes 0 to 4 map, in order, to "Not Started", "In Progress", "Completed", "On
        ' Hold" and "Deferred".
        rString = Choose(rdr("Status") + 1, "Not Started", "In Progress", "Completed", "On Hold", "Deferred")
        PntInfoRowText(rTable, 6, "Status:", rString)

        ' Completion date comes after the two coded rows, on row 7, and prints blank while the
        ' column is null.
        PntInfoRow(rTable, 7, "Date Completed:", "CompletionDate", rdr)

        infoArea.Children.Add(incPara)
        infoArea.Children.Add(rTable)
        doc.Body.Children.Add(infoArea)

        RenderText(doc, "  ", "Black", 12, False)
        richStr = New RenderRichText()
        ' Description is passed to RenderRichText, so it is read as rich text rather than plain
        ' text. A task with no description prints an empty one.
        Dim rrString As String = rdr("Description").ToString
        Dim richBody As New RenderRichText(rrString)
        descArea.Children.Add(richBody)
        doc.Body.Children.Add(descArea)
    End Sub

#End Region


End Module
