' Builds printable ComponentOne reports from issue, work-order, production-count and parts data
' read through OLE DB, then hands each finished C1PrintDocument to the daltatoPreview component to
' preview, print or save. Each public entry point runs its query in one of two ways: it opens its
' own OleDbConnection on connIssues, or it uses the IssuesData readers. It then creates a document
' with rptBasicSettings or AssignmentSetup and appends RenderArea blocks through small section
' helpers. The helpers keep no module-level state of their own. Each takes the document plus
' either a reader that the caller has already positioned with Read, or a SQL string that the
' helper runs itself. Options come from shared form instances such as frmMstrSummary and
' frmIssueWizSort. Two reports also export a DevExpress chart to a PNG in the temp folder and
' embed that image in the document.
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Data.OleDb
Imports DALTATOPreview
Imports selveZa
Imports C1.C1Preview
Imports DevExpress.XtraCharts

''' <summary>
''' Public members are callable from the rest of the program; the Private ones are layout and query
''' helpers used only inside this module.
''' </summary>
Module modIssueRpts

    ''' <summary>
    ''' Creates the standard document used by most reports. rptTitle sits right-aligned in a page
    ''' header with a rule under it, and the footer shows page numbering through the [PageNo] and
    ''' [PageCount] tags, which C1 replaces on each page. A title containing a CRLF gives a two-line
    ''' header, as PrintIssue and MasterSummaryRpt build. oLandscape only switches the page
    ''' orientation.
    ''' </summary>
    Public Function rptBasicSettings(ByVal rptTitle As String, Optional ByVal oLandscape As Boolean = False) As C1PrintDocument
        Dim doc As New C1PrintDocument
        doc.Clear()
        doc.PageLayout.PageHeader = New C1.C1Preview.RenderText(rptTitle)
        doc.PageLayout.PageHeader.Style.TextAlignHorz = AlignHorzEnum.Right
        ' Spacing values are C1 unit strings, so the header keeps half a centimetre above the
        ' body; the footer mirrors this with the same gap above its rule.
        doc.PageLayout.PageHeader.Style.Spacing.Bottom = "0.5cm"
        doc.PageLayout.PageHeader.Style.Borders.Bottom = LineDef.Default

        doc.PageLayout.PageFooter = New C1.C1Preview.RenderText("Page [PageNo] of [PageCount]")
        doc.PageLayout.PageFooter.Style.TextAlignHorz = AlignHorzEnum.Right
        doc.PageLayout.PageFooter.Style.Spacing.Top = "0.5cm"
        doc.PageLayout.PageFooter.Style.Borders.Top = LineDef.Default
        doc.PageLayout.PageSettings.Landscape = oLandscape
        Return doc
    End Function

    ''' <summary>
    ''' Fills and styles one cell of ctble at (cRow, cCol); callers rely on the table growing to
    ''' whatever row and column they name. Alignment and border are chosen by exact, case-sensitive
    ''' string match, and any other value leaves that style as it was. Font size defaults to 10 and
    ''' bold to off.
    ''' </summary>
    Private Sub RndrCell(ByVal ctble As RenderTable, ByVal cRow As Integer, ByVal cCol As Integer, Optional ByVal cText As String = "", Optional ByVal cSize As Integer = 10, Optional ByVal cBold As Boolean = False, Optional ByVal cAlign As String = "Left", Optional ByVal cBorder As String = "None")
        Dim cell As TableCell = ctble.Cells(cRow, cCol)
        ' Empty or whitespace-only text is replaced by a single space instead of being stored as
        ' given.
        If Trim(cText) <> "" Then
            cell.Text = cText
        Else
            cell.Text = " "
        End If
        cell.Style.FontSize = cSize
        cell.Style.FontBold = cBold

        Select Case cAlign
            Case "Left"
                cell.Style.TextAlignHorz = AlignHorzEnum.Left
            Case "Right"
                cell.Style.TextAlignHorz = AlignHorzEnum.Right
            Case "Center"
                cell.Style.TextAlignHorz = AlignHorzEnum.Center
            Case "Justify"
                cell.Style.TextAlignHorz = AlignHorzEnum.Justify
        End Select

        ' Each border is a 1pt black line. "All" sets all four sides and the other names set one
        ' side; "None", the default, matches no case, so the cell keeps whatever border it already
        ' had.
        Select Case cBorder
            Case "Top"
                cell.Style.Borders.Top = New LineDef("1pt", Color.Black)
            Case "Bottom"
                cell.Style.Borders.Bottom = New LineDef("1pt", Color.Black)
            Case "All"
                cell.Style.Borders.All = New LineDef("1pt", Color.Black)
            Case "Left"
                cell.Style.Borders.Left = New LineDef("1pt", Color.Black)
            Case "Right"
                cell.Style.Borders.Right = New LineDef("1pt", Color.Black)
        End Select
    End Sub

    ''' <summary>
    ''' Appends a one-row banner holding strHeader to the end of the body: bold, centred, lavender,
    ''' spanning six columns. It sits in its own area directly before the section table that the
    ''' caller adds next.
    ''' </summary>
    Private Sub SectionHeader(ByVal doc As C1PrintDocument, ByVal strHeader As String)
        Dim ra As New RenderArea
        Dim tbl As New RenderTable
        tbl.Rows.Insert(0, 1)
        ' RowGroups(0, 1) is the group that starts at row 0 and holds one row; flagging it
        ' PageHeader makes C1 repeat it on each page the table occupies.
        tbl.RowGroups(0, 1).PageHeader = True
        tbl.Cells(0, 0).SpanCols = 6
        tbl.Cells(0, 0).Text = strHeader
        tbl.Cells(0, 0).Style.FontBold = True
        tbl.Cells(0, 0).Style.TextAlignHorz = AlignHorzEnum.Center
        tbl.Cells(0, 0).Style.BackColor = Color.Lavender
        ra.Children.Add(tbl)
        doc.Body.Children.Add(ra)
    End Sub

    ''' <summary>
    ''' Writes a label/value pair into row cRow. The label spans columns 0-2 in regular 12pt and the
    ''' value spans columns 3-10 in bold 12pt. Callers pass " " for both to make blank spacer rows
    ''' at the top and bottom of each section table.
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
    ''' Uses the same layout as rndrInfoRow, but reads the value from column colName of the reader's
    ''' current row. Null becomes a single space, a numeric value keeps its ToString form, and a
    ''' date or date-like text is reformatted with GeneralDate. Anything else is converted to String
    ''' implicitly. Because IsNumeric is tested first, a number stored as text is never treated as a
    ''' date.
    ''' </summary>
    Private Sub PntInfoRow(ByVal ctble As RenderTable, ByVal cRow As Integer, ByVal rTitle As String, ByVal colName As String, ByVal rdr As OleDbDataReader)
        Dim tVal As String = " "
        If Not IsDBNull(rdr(colName)) Then
            If IsNumeric(rdr(colName)) Then
                tVal = rdr(colName).ToString
            Else
                If IsDate(rdr(colName)) Then
                    tVal = FormatDateTime(rdr(colName), DateFormat.GeneralDate)
                Else
                    tVal = rdr(colName)
                End If
            End If
        End If
        ctble.Cells(cRow, 0).Text = rTitle
        ctble.Cells(cRow, 0).SpanCols = 3
        ctble.Cells(cRow, 0).Style.FontSize = 12
        ctble.Cells(cRow, 0).Style.FontBold = False
        ctble.Cells(cRow, 3).Text = tVal
        ctble.Cells(cRow, 3).SpanCols = 8
        ctble.Cells(cRow, 3).Style.FontSize = 12
        ctble.Cells(cRow, 3).Style.FontBold = True
    End Sub

#Region " Issue Report"
    ''' <summary>
    ''' Prints one issue as a sectioned report. It reads the row with IssueID = IssueUid, builds the
    ''' title from Reference, AssetName and Issue, and appends seven sections that all read the same
    ''' current row. The output mode is chosen in priority order: preview when showPreview is True,
    ''' otherwise save when SaveToFile is non-blank, otherwise direct print when qwkPrint is True,
    ''' otherwise the print dialog. For example, showPreview False with both qwkPrint True and a
    ''' file name goes to the save action.
    ''' </summary>
    Public Sub PrintIssue(ByVal IssueUid As Integer, Optional ByVal showPreview As Boolean = True, Optional ByVal qwkPrint As Boolean = False, Optional ByVal SaveToFile As String = "")
        Dim cnn As New OleDbConnection(connIssues)
        ' IssueUid is an Integer, so its text in the SQL is always a plain number.
        Dim strSQL As String = "SELECT * FROM Issues WHERE IssueID = " & IssueUid.ToString
        Try
            ' If the open fails, the error is shown and the method returns before any document has
            ' been created.
            cnn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
        Dim rdr As OleDbDataReader
        Try
            Dim cmd As New OleDbCommand(strSQL, cnn)
            rdr = cmd.ExecuteReader
            ' An unknown IssueID gives no rows, so the method returns quietly after closing the
            ' reader and connection. An exception anywhere in this block also returns, with no
            ' message.
            If Not rdr.HasRows Then
                rdr.Close()
                cnn.Close()
                Return
            End If
        Catch ex As Exception
            Return
        End Try
        'Get the issue name to put in the document title
        rdr.Read()
        ' Reference forms the first title line. The second line is AssetName followed by " - " and
        ' then Issue, each added only when it is not null.
        Dim rptTitle As String = rdr("Reference") + vbCrLf
        'Put in the asset
        If Not IsDBNull(rdr("AssetName")) Then
            rptTitle += rdr("AssetName") + " - "
        End If
        'Put in the issue
        If Not IsDBNull(rdr("Issue")) Then
            rptTitle += rdr("Issue")
        End If

        ' The order of the calls below is the page order, since each helper appends to the end of
        ' doc.Body.
        Dim doc As C1PrintDocument = rptBasicSettings(rptTitle)
        'reporting info
        IssueReportingInfo(doc, rdr)
        IssueDownTime(doc, rdr)

        'body of report
        'specifics
        IssueSpecifics(doc, rdr)
        IssueContact(doc, rdr)
        IssueDetails(doc, rdr)
        'Assignment - resolved
        IssueAssignment(doc, rdr)
        IssueCompletion(doc, rdr)

        'begin printing stuff
        Dim docPreview As New DALTATOPreview.daltatoPreview
        If showPreview Then
            docPreview.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview)
        Else
            If Trim(SaveToFile) <> "" Then
                docPreview.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pSaveTo, SaveToFile)
            Else
                If qwkPrint Then
                    docPreview.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pNoDialog)
                Else
                    docPreview.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPrintDialog)
                End If
            End If
        End If
        docPreview = Nothing
        rdr.Close()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Adds the "Reporting Information" section: a header band, then a table with Reference, date,
    ''' time, reporter and crew in rows 2-6. Blank spacer rows sit at 1 and 7, and row 0 is not
    ''' filled here.
    ''' </summary>
    Private Sub IssueReportingInfo(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader)
        Dim ra As New RenderArea
        Dim tbl As New RenderTable
        Dim para As New RenderParagraph

        SectionHeader(doc, "Reporting Information")
        rndrInfoRow(tbl, 1, " ", " ")
        'Reference
        Dim tVal As String = ""
        ' Reference is read directly, falls back to an empty string when null, and skips
        ' PntInfoRow's number and date formatting.
        If Not IsDBNull(rdr("Reference")) Then tVal = rdr("Reference")
        rndrInfoRow(tbl, 2, "Reference", tVal)
        PntInfoRow(tbl, 3, "Reported Date", "IssueDate", rdr)
        PntInfoRow(tbl, 4, "Reported Time", "TxTime", rdr)
        PntInfoRow(tbl, 5, "Reported By", "ReportedBy", rdr)
        PntInfoRow(tbl, 6, "Shift or Crew", "Crew", rdr)
        rndrInfoRow(tbl, 7, " ", " ")

        ra.Children.Add(para)
        ra.Children.Add(tbl)
        doc.Body.Children.Add(ra)
    End Sub

    ''' <summary>
    ''' Adds the "Issue Down Time" section with one label/value row built cell by cell through
    ''' RndrCell. It uses the same spans as rndrInfoRow: label over columns 0-2, value over 3-10.
    ''' The value comes from BellaVel.modGeneralFunctions.TimeToString, and a null DownTime leaves
    ''' it blank.
    ''' </summary>
    Private Sub IssueDownTime(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader)
        Dim ra As New RenderArea
        Dim para As New RenderParagraph
        Dim tbl As New RenderTable

        Dim tVal As String = ""
        If Not IsDBNull(rdr("DownTime")) Then tVal = BellaVel.modGeneralFunctions.TimeToString(rdr("DownTime"))
        SectionHeader(doc, "Issue Down Time")
        rndrInfoRow(tbl, 1, " ", " ")
        RndrCell(tbl, 2, 0, "Down Time", 12, False)
        tbl.Cells(2, 0).SpanCols = 3
        RndrCell(tbl, 2, 3, tVal, 12, True)
        tbl.Cells(2, 3).SpanCols = 8
        rndrInfoRow(tbl, 3, " ", " ")

        ra.Children.Add(para)
        ra.Children.Add(tbl)
        doc.Body.Children.Add(ra)
    End Sub

    ''' <summary>
    ''' Adds "Issue Specifics": line, asset, issue, classification and status from the current row,
    ''' in rows 2-6 between spacer rows 1 and 7.
    ''' </summary>
    Private Sub IssueSpecifics(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader)
        Dim ra As New RenderArea
        Dim tbl As New RenderTable
        Dim para As New RenderParagraph

        SectionHeader(doc, "Issue Specifics")
        rndrInfoRow(tbl, 1, " ", " ")

        PntInfoRow(tbl, 2, "Line or Location", "Line", rdr)
        PntInfoRow(tbl, 3, "Asset", "AssetName", rdr)
        PntInfoRow(tbl, 4, "Problem - Issue", "Issue", rdr)
        PntInfoRow(tbl, 5, "Classification", "Classification", rdr)
        PntInfoRow(tbl, 6, "Issue Status", "Status", rdr)
        rndrInfoRow(tbl, 7, " ", " ")

        ra.Children.Add(para)
        ra.Children.Add(tbl)
        doc.Body.Children.Add(ra)
    End Sub

    ''' <summary>
    ''' Adds "Contact Information" with the name, phone and e-mail columns in rows 2-4, between
    ''' spacer rows 1 and 5.
    ''' </summary>
    Private Sub IssueContact(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader)
        Dim ra As New RenderArea
        Dim tbl As New RenderTable
        Dim para As New RenderParagraph

        SectionHeader(doc, "Contact Information")
        rndrInfoRow(tbl, 1, " ", " ")

        PntInfoRow(tbl, 2, "Contact Name", "ContactName", rdr)
        PntInfoRow(tbl, 3, "Contact Phone", "ContactPhone", rdr)
        PntInfoRow(tbl, 4, "Contact E-Mail", "ContactEMail", rdr)

        rndrInfoRow(tbl, 5, " ", " ")

        ra.Children.Add(para)
        ra.Children.Add(tbl)
        doc.Body.Children.Add(ra)
    End Sub

    ''' <summary>
    ''' Adds "Issue Details" as a single label/value row; the whole IssueDetails text sits in the
    ''' value cell spanning columns 3-10.
    ''' </summary>
    Private Sub IssueDetails(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader)
        Dim ra As New RenderArea
        Dim para As New RenderParagraph
        Dim tbl As New RenderTable
        'Issue Details
        Dim tVal As String = ""
        If Not IsDBNull(rdr("DownTime")) Then tVal = BellaVel.modGeneralFunctions.TimeToString(rdr("DownTime"))
        SectionHeader(doc, "Issue Details")
        rndrInfoRow(tbl, 1, " ", " ")
        PntInfoRow(tbl, 2, "Issue Details", "IssueDetails", rdr)
        rndrInfoRow(tbl, 3, " ", " ")
        ra.Children.Add(para)
        ra.Children.Add(tbl)
        doc.Body.Children.Add(ra)
    End Sub

    ''' <summary>
    ''' Adds "Assignment - Resolved" with manager, assignee and resolution date. DateResolved goes
    ''' through PntInfoRow's date branch, so it prints in GeneralDate form.
    ''' </summary>
    Private Sub IssueAssignment(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader)
        Dim ra As New RenderArea
        Dim tbl As New RenderTable
        Dim para As New RenderParagraph

        SectionHeader(doc, "Assignment - Resolved")
        rndrInfoRow(tbl, 1, " ", " ")

        PntInfoRow(tbl, 2, "Manager", "Manager", rdr)
        PntInfoRow(tbl, 3, "Assigned To", "AssignedTo", rdr)
        PntInfoRow(tbl, 4, "Date Resolved", "DateResolved", rdr)

        rndrInfoRow(tbl, 5, " ", " ")

        ra.Children.Add(para)
        ra.Children.Add(tbl)
        doc.Body.Children.Add(ra)
    End Sub

    ''' <summary>
    ''' Adds "Completion Details" with the CompletionNotes text in one row between spacers; it is
    ''' the last section of the issue report.
    ''' </summary>
    Private Sub IssueCompletion(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader)
        Dim ra As New RenderArea
        Dim para As New RenderParagraph
        Dim tbl As New RenderTable
        Dim tVal As String = ""
        If Not IsDBNull(rdr("DownTime")) Then tVal = BellaVel.modGeneralFunctions.TimeToString(rdr("DownTime"))

        SectionHeader(doc, "Completion Details")
        rndrInfoRow(tbl, 1, " ", " ")
        PntInfoRow(tbl, 2, "Completion Details", "CompletionNotes", rdr)
        rndrInfoRow(tbl, 3, " ", " ")
        ra.Children.Add(para)
        ra.Children.Add(tbl)
        doc.Body.Children.Add(ra)
    End Sub

#End Region

#Region " WorkSheets"

    'Needs to be a single sheet.  No continuation
#Region " Work Assignment"
    ''' <summary>
    ''' Writes two label/value pairs on one row of a six-column grid: a label at column 0 with its
    ''' value over 1-2, and a second label at 3 with its value over 4-5. Values are formatted
    ''' exactly as in PntInfoRow. ShadeColor tints only the two label cells and must equal "Gray",
    ''' "Lavendar" or "Yellow" letter for letter; any other value leaves the labels white. Labels
    ''' are 10pt and values 12pt.
    ''' </summary>
    Private Sub PntFORMRow2(ByVal ctble As RenderTable, ByVal rdr As OleDbDataReader, ByVal cRow As Integer, ByVal rTitle As String, ByVal colName As String, ByVal rTitle2 As String, ByVal colName2 As String, Optional ByVal UseBorder As Boolean = False, Optional ByVal ShadeColor As String = "White")
        Dim gColor As Color = Color.White
        If ShadeColor = "Gray" Then gColor = Color.LightGray
        If ShadeColor = "Lavendar" Then gColor = Color.Lavender
        If ShadeColor = "Yellow" Then gColor = Color.LightYellow
        Dim tVal As String = " "
        Dim tVal2 As String = " "

        If Not IsDBNull(rdr(colName)) Then
            If IsNumeric(rdr(colName)) Then
                tVal = rdr(colName).ToString
            Else
                If IsDate(rdr(colName)) Then
                    tVal = FormatDateTime(rdr(colName), DateFormat.GeneralDate)
                Else
                    tVal = rdr(colName)
                End If
            End If
        End If

        If Not IsDBNull(rdr(colName2)) Then
            If IsNumeric(rdr(colName2)) Then
                tVal2 = rdr(colName2).ToString
            Else
                If IsDate(rdr(colName2)) Then
                    tVal2 = FormatDateTime(rdr(colName2), DateFormat.GeneralDate)
                Else
                    tVal2 = rdr(colName2)
                End If
            End If
        End If

        ctble.Cells(cRow, 0).Text = rTitle
        ctble.Cells(cRow, 0).Style.FontSize = 10
        ctble.Cells(cRow, 0).Style.FontBold = False
        ctble.Cells(cRow, 0).Style.BackColor = gColor
        ctble.Cells(cRow, 1).Text = tVal
        ctble.Cells(cRow, 1).SpanCols = 2
        ctble.Cells(cRow, 1).Style.FontSize = 12
        ctble.Cells(cRow, 1).Style.FontBold = False

        ctble.Cells(cRow, 3).Text = rTitle2
        ctble.Cells(cRow, 3).Style.FontSize = 10
        ctble.Cells(cRow, 3).Style.FontBold = False
        ctble.Cells(cRow, 3).Style.BackColor = gColor
        ctble.Cells(cRow, 4).Text = tVal2
        ctble.Cells(cRow, 4).SpanCols = 2
        ctble.Cells(cRow, 4).Style.FontSize = 12
        ctble.Cells(cRow, 4).Style.FontBold = False
        ' With UseBorder, each of cells 0-5 gets a 1pt black box, including the cells covered by
        ' the value spans.
        If UseBorder Then
            Dim cc As Short = 0
            For cc = 0 To 5
                ctble.Cells(cRow, cc).Style.Borders.All = New LineDef("1pt", Color.Black)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Eight-column form of PntFORMRow2, used by the work assignment sheet: a label at 0 with its
    ''' value over 1-3, and a second label at 4 with its value over 5-7. Labels are 8pt and values
    ''' 10pt. Shading and value formatting follow the same rules as PntFORMRow2.
    ''' </summary>
    Private Sub PntFORMRow(ByVal ctble As RenderTable, ByVal rdr As OleDbDataReader, ByVal cRow As Integer, ByVal rTitle As String, ByVal colName As String, ByVal rTitle2 As String, ByVal colName2 As String, Optional ByVal UseBorder As Boolean = False, Optional ByVal ShadeColor As String = "White")
        Dim gColor As Color = Color.White
        If ShadeColor = "Gray" Then gColor = Color.LightGray
        If ShadeColor = "Lavendar" Then gColor = Color.Lavender
        If ShadeColor = "Yellow" Then gColor = Color.LightYellow
        Dim tVal As String = " "
        Dim tVal2 As String = " "

        If Not IsDBNull(rdr(colName)) Then
            If IsNumeric(rdr(colName)) Then
                tVal = rdr(colName).ToString
            Else
                If IsDate(rdr(colName)) Then
                    tVal = FormatDateTime(rdr(colName), DateFormat.GeneralDate)
                Else
                    tVal = rdr(colName)
                End If
            End If
        End If

        If Not IsDBNull(rdr(colName2)) Then
            If IsNumeric(rdr(colName2)) Then
                tVal2 = rdr(colName2).ToString
            Else
                If IsDate(rdr(colName2)) Then
                    tVal2 = FormatDateTime(rdr(colName2), DateFormat.GeneralDate)
                Else
                    tVal2 = rdr(colName2)
                End If
            End If
        End If

        ctble.Cells(cRow, 0).Text = rTitle
        ctble.Cells(cRow, 0).Style.FontSize = 8
        ctble.Cells(cRow, 0).Style.FontBold = False
        ctble.Cells(cRow, 0).Style.BackColor = gColor
        ctble.Cells(cRow, 1).Text = tVal
        ctble.Cells(cRow, 1).SpanCols = 3
        ctble.Cells(cRow, 1).Style.FontSize = 10
        ctble.Cells(cRow, 1).Style.FontBold = False

        ctble.Cells(cRow, 4).Text = rTitle2
        ctble.Cells(cRow, 4).Style.FontSize = 8
        ctble.Cells(cRow, 4).Style.FontBold = False
        ctble.Cells(cRow, 4).Style.BackColor = gColor
        ctble.Cells(cRow, 5).Text = tVal2
        ctble.Cells(cRow, 5).SpanCols = 3
        ctble.Cells(cRow, 5).Style.FontSize = 10
        ctble.Cells(cRow, 5).Style.FontBold = False
        ' Borders cover all eight columns 0-7, so bordered rows stacked in one table form a closed
        ' grid.
        If UseBorder Then
            Dim cc As Short = 0
            For cc = 0 To 7
                ctble.Cells(cRow, cc).Style.Borders.All = New LineDef("1pt", Color.Black)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Builds a one-issue work assignment sheet for IssueID = IssueUid through
    ''' IssuesData.IssuesDataReader. It previews the sheet, or saves it when SaveToFile is
    ''' non-blank. The sheet holds the title banner, the reference/type row, then the reporting,
    ''' assignment, contact and detail blocks. An exception while getting the reader, or an empty
    ''' result, ends the method with no output and no message.
    ''' </summary>
    Public Sub PrintWorkAssigment(ByVal IssueUid As Integer, Optional ByVal SaveToFile As String = "")
        Dim strSQL As String = "SELECT * FROM Issues WHERE IssueID = " & IssueUid.ToString
        Dim rdr As OleDbDataReader
        Try
            rdr = IssuesData.IssuesDataReader(strSQL)
            If Not rdr.HasRows Then
                rdr.Close()
                Return
            End If
        Catch ex As Exception
            Return
        End Try
        'Get the issue name to put in the document title
        rdr.Read()
        ' A null Reference becomes "Unknown Reference", and that text then appears in the footer
        ' built by AssignmentSetup.
        Dim rptTitle As String = "Unknown Reference"
        If Not IsDBNull(rdr("Reference")) Then
            rptTitle = rdr("Reference")
        End If
        ' Orientation 0 requests a portrait page.
        Dim doc As C1PrintDocument = AssignmentSetup(rptTitle, 0)
        Dim ra As New RenderArea

        'ACTUAL REPORT HEADER
        Dim tbl As New RenderTable
        ' The banner is a one-row table flagged as a page header, spanning six columns like
        ' SectionHeader but larger and boxed.
        tbl.Rows.Insert(0, 1)
        tbl.RowGroups(0, 1).PageHeader = True
        tbl.Cells(0, 0).SpanCols = 6
        tbl.Cells(0, 0).Text = "OPEN ISSUE - WORK ASSIGNMENT"
        tbl.Cells(0, 0).Style.FontSize = 14
        tbl.Cells(0, 0).Style.FontBold = True
        tbl.Cells(0, 0).Style.TextAlignHorz = C1.C1Preview.AlignHorzEnum.Center
        tbl.Cells(0, 0).Style.BackColor = Color.Lavender
        tbl.Cells(0, 0).Style.Borders.All = New C1.C1Preview.LineDef("1pt", Color.Black)
        ra.Children.Add(tbl)
        doc.Body.Children.Add(ra)

        ' Each helper from here on appends to the body in call order and reads the same current
        ' row; none of them moves the reader.
        AssignmentIDRow(doc, rdr)

        'reporting info
        AssignmentReportingInfo(doc, rdr)
        'Assignment - resolved
        AssignmentAssignment(doc, rdr)
        AssignmentContactInfo(doc, rdr)
        AssignmentDetails(doc, rdr)

        'begin printing stuff
        Dim docPreview As New DALTATOPreview.daltatoPreview
        If Trim(SaveToFile) = "" Then
            docPreview.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview)
        Else
            docPreview.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pSaveTo, SaveToFile)
        End If
        docPreview = Nothing
    End Sub

    ''' <summary>
    ''' Creates a document whose footer is a small table rather than text. "Issue Reference #: "
    ''' plus IssueNum goes at the left in column 0, and the page-number tags go at the right in
    ''' column 2. POrientation 0 gives portrait and any other value landscape. No page header is
    ''' set, unlike rptBasicSettings.
    ''' </summary>
    Private Function AssignmentSetup(ByVal IssueNum As String, ByVal POrientation As Int16) As C1PrintDocument
        Dim doc As New C1PrintDocument
        doc.Clear()

        Dim tbl As New RenderTable
        Dim tPage As String = "Page [PageNo] of [PageCount]"
        RndrCell(tbl, 0, 0, "Issue Reference #: " & IssueNum, 10, False, "Left", "None")
        RndrCell(tbl, 0, 2, tPage, 10, False, "Right", "None")

        If POrientation = 0 Then
            doc.PageLayout.PageSettings.Landscape = False
        Else
            doc.PageLayout.PageSettings.Landscape = True
        End If

        doc.PageLayout.PageFooter = tbl
        ' These footer styles apply to the footer table as a whole; each cell keeps the alignment
        ' RndrCell gave it.
        doc.PageLayout.PageFooter.Style.TextAlignHorz = AlignHorzEnum.Right
        doc.PageLayout.PageFooter.Style.Spacing.Top = "0.5cm"
        doc.PageLayout.PageFooter.Style.Borders.Top = LineDef.Default
        Return doc
    End Function

    ''' <summary>
    ''' Adds the identification block: a blank row 0, then row 1 with Reference in red bold over
    ''' columns 1-2 and the report type over 4-5, then a blank row 2.
    ''' </summary>
    Private Sub AssignmentIDRow(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader)
        Dim ra As New RenderArea
        Dim tbl As New RenderTable
        Dim para As New RenderParagraph
        RndrCell(tbl, 0, 0, " ", 10, False, "Left", "None")
        RndrCell(tbl, 1, 0, "Reference:", 10, False, "Left", "None")
        If Not IsDBNull(rdr("Reference")) Then
            ' The red bold style and span below are applied to cell (1,1) even when Reference is
            ' null and this call is skipped.
            RndrCell(tbl, 1, 1, rdr("Reference"), 12, False, "Left", True)
        End If
        tbl.Cells(1, 1).Style.TextColor = Color.Red
        tbl.Cells(1, 1).Style.FontBold = True
        tbl.Cells(1, 1).SpanCols = 2

        ' IssueType 1 shows "Production Reporting". IssueType 0, null or any other value keeps
        ' "Maintenance Reporting".
        Dim TypeVal As String = "Maintenance Reporting"
        If Not IsDBNull(rdr("IssueType")) Then
            If rdr("IssueType") = 1 Then
                TypeVal = "Production Reporting"
            End If
        End If
        RndrCell(tbl, 1, 3, "Type:", 10, False, "Left", "None")
        RndrCell(tbl, 1, 4, TypeVal, 12, False, "Left", True)
        tbl.Cells(1, 4).SpanCols = 2

        RndrCell(tbl, 2, 0, " ", 10, False, "Left", "None")
        ra.Children.Add(tbl)
        doc.Body.Children.Add(ra)
    End Sub

    ''' <summary>
    ''' Adds a blue 12pt bold caption, then a bordered three-row grid with lavender labels: reporter
    ''' and date, line and asset, issue and status. Row 3 is a blank spacer.
    ''' </summary>
    Private Sub AssignmentReportingInfo(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader)
        Dim ra As New RenderArea
        Dim tbl As New RenderTable
        RenderText(doc, "Reporting Information", "Blue", 12, True)
        PntFORMRow(tbl, rdr, 0, "Reported By", "ReportedBy", "Issue Date", "IssueDate", True, "Lavendar")
        PntFORMRow(tbl, rdr, 1, "Line-Location", "Line", "Asset", "AssetName", True, "Lavendar")
        PntFORMRow(tbl, rdr, 2, "Issue-Problem", "Issue", "Status", "Status", True, "Lavendar")
        RndrCell(tbl, 3, 0, " ", 10, False, "Left", "None")
        ra.Children.Add(tbl)
        doc.Body.Children.Add(ra)
    End Sub

    ''' <summary>
    ''' Assignee and manager share one bordered row under their own caption, followed by a spacer
    ''' row.
    ''' </summary>
    Private Sub AssignmentAssignment(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader)
        Dim ra As New RenderArea
        Dim tbl As New RenderTable
        RenderText(doc, "Assignment Information", "Blue", 12, True)
        PntFORMRow(tbl, rdr, 0, "Assigned To", "AssignedTo", "Manager", "Manager", True, "Lavendar")
        RndrCell(tbl, 1, 0, " ", 10, False, "Left", "None")
        ra.Children.Add(tbl)
        doc.Body.Children.Add(ra)
    End Sub

    ''' <summary>
    ''' Contact name and phone share one bordered row under their caption, followed by a spacer row.
    ''' </summary>
    Private Sub AssignmentContactInfo(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader)
        Dim ra As New RenderArea
        Dim tbl As New RenderTable

        RenderText(doc, "Contact Information", "Blue", 12, True)
        PntFORMRow(tbl, rdr, 0, "Contact Name", "ContactName", "Contact Phone", "ContactPhone", True, "Lavendar")
        RndrCell(tbl, 1, 0, " ", 10, False, "Left", "None")

        ra.Children.Add(tbl)
        doc.Body.Children.Add(ra)
    End Sub

    ''' <summary>
    ''' The caption and text are added only when IssueDetails is not null, so a sheet without
    ''' details ends after the contact block.
    ''' </summary>
    Private Sub AssignmentDetails(ByVal doc As C1PrintDocument, ByVal rdr As OleDbDataReader)
        If Not IsDBNull(rdr("IssueDetails")) Then
            RenderText(doc, "Issue Details", "Blue", 12, True)
            RenderText(doc, rdr("IssueDetails") + vbCrLf)
        End If
    End Sub

    ''' <summary>
    ''' Appends a paragraph holding rText, in its own area, to the end of the body. tColor accepts
    ''' "Blue" or "Red", and any other value gives black. The font is built from the family name
    ''' "Ariel" at fSize points, bold when fBold is True. Callers put CRLFs before or after the text
    ''' to space it from neighbouring blocks.
    ''' </summary>
    Private Sub RenderText(ByVal doc As C1PrintDocument, ByVal rText As String, Optional ByVal tColor As String = "Black", Optional ByVal fSize As Int16 = 12, Optional ByVal fBold As Boolean = False)
        Dim ttColor As Color = Color.Black
        If tColor = "Blue" Then ttColor = Color.Blue
        If tColor = "Red" Then ttColor = Color.Red
        Dim ra As New RenderArea
        Dim para As New RenderParagraph
        Dim fnt As New Font("Ariel", fSize, FontStyle.Regular)
        If fBold Then fnt = New Font("Ariel", fSize, FontStyle.Bold)
        para.Content.AddText(rText, fnt, ttColor)
        ra.Children.Add(para)
        doc.Body.Children.Add(ra)
    End Sub

#End Region
#End Region

#Region " Issues Report"
    ''' <summary>
    ''' Runs strSQL on its own connection and appends a bordered seven-column issue table (reported,
    ''' identification, details, status), or "No Records Found." when there are no rows. It returns
    ''' the sum of DownTime over rows where DownTime is numeric. That sum is 0 when nothing
    ''' qualifies, and also when the open fails, because Exit Function then returns the default
    ''' Integer. Text is coloured by Status: "Needs Attention" blue, "&gt;&gt;URGENT ISSUE&lt;&lt;"
    ''' red, anything else black.
    ''' </summary>
    Private Function PortraitIssues(ByVal doc As C1PrintDocument, ByVal strSQL As String) As Integer
        Dim cnn As New OleDbConnection(connIssues)
        Try
            cnn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try
        Dim rdr As OleDbDataReader
        Dim cmd As New OleDbCommand(strSQL, cnn)
        rdr = cmd.ExecuteReader
        Dim rTime As Integer = 0
        PortraitIssues = rTime
        ' When the program's command line equals this exact argument string, the SQL is shown in a
        ' message box before rendering.
        If Command() = "JQPublic" Then MsgBox(strSQL, MsgBoxStyle.OkOnly, "Portriat Issues (Dev)")

        Dim ra As New RenderArea
        Dim tbl As New RenderTable
        Dim cc As Int16 = 0
        If rdr.HasRows Then

            ' Header row 0 is a page-header row group, so the column titles repeat on every page
            ' the table spans. Columns 1 and 3 span 2 and 3 columns, which fills the seven columns
            ' 0-6.
            tbl.Rows.Insert(0, 1)
            tbl.RowGroups(0, 1).PageHeader = True

            RndrCell(tbl, 0, 0, "REPORTED", 10, True, "Center", "All")
            RndrCell(tbl, 0, 1, "IDENTIFICATION", 10, True, "Center", "All")
            tbl.Cells(0, 1).SpanCols = 2
            RndrCell(tbl, 0, 3, "ISSUE DETAILS", 10, True, "Center", "All")
            tbl.Cells(0, 3).SpanCols = 3
            RndrCell(tbl, 0, 6, "STATUS", 10, True, "Center", "All")
            For cc = 0 To 6
                tbl.Cells(0, cc).Style.BackColor = Color.Lavender
            Next

            ' iCount doubles as the table row index, so data rows start at row 1, under the
            ' header.
            Dim iCount As Integer = 0
            Do While rdr.Read
                iCount += 1
                'Set the defaults for each record
                Dim tCell0 As String = "" 'Report info
                Dim tCell1 As String = "" 'Identification
                Dim tCell2 As String = "" 'Issue details
                Dim tCell3 As String = "" 'Status
                Dim fColor As Color = Color.Black

                ' Each cell's text is a stack of CRLF-separated fields, each added only when not
                ' null. For example, a row with a date, reporter and crew but no TxTime gives
                ' three lines.
                If Not IsDBNull(rdr("IssueDate")) Then tCell0 = FormatDateTime(rdr("IssueDate"), DateFormat.ShortDate)
                If Not IsDBNull(rdr("TxTime")) Then tCell0 += Chr(13) + Chr(10) + rdr("TxTime")
                If Not IsDBNull(rdr("ReportedBy")) Then tCell0 += Chr(13) + Chr(10) + rdr("ReportedBy")
                If Not IsDBNull(rdr("Crew")) Then tCell0 += Chr(13) + Chr(10) + rdr("Crew")

                ' "------" stands in for a null Reference, and the following fields are still
                ' stacked under it.
                tCell1 = "------"
                If Not IsDBNull(rdr("Reference")) Then tCell1 = rdr("Reference")
                If Not IsDBNull(rdr("Line")) Then tCell1 += Chr(13) + Chr(10) + rdr("Line")
                If Not IsDBNull(rdr("AssetName")) Then tCell1 += Chr(13) + Chr(10) + rdr("AssetName")
                If Not IsDBNull(rdr("Issue")) Then tCell1 += Chr(13) + Chr(10) + rdr("Issue")

                If Not IsDBNull(rdr("IssueDetails")) Then tCell2 = rdr("IssueDetails")
                ' Status and IsCompleted are read straight from the row. The urgent marker is
                ' shown without its angle brackets.
                tCell3 = rdr("Status")
                If rdr("Status") = ">>URGENT ISSUE<<" Then tCell3 = "URGENT ISSUE"
                ' IsCompleted True adds "(Closed)" under the status; any other value adds "(Open
                ' Issue)".
                If rdr("IsCompleted") = True Then
                    tCell3 += Chr(13) + Chr(10) + "(Closed)"
                Else
                    tCell3 += Chr(13) + Chr(10) + "(Open Issue)"
                End If
                ' Only numeric DownTime values are shown and added to rTime. For example, rows
                ' with DownTime 30, null and 45 return 75, in whatever unit the column stores.
                If Not IsDBNull(rdr("DownTime")) Then
                    If IsNumeric(rdr("DownTime")) Then
                        tCell3 += Chr(13) & Chr(10) & BellaVel.modGeneralFunctions.TimeToString(rdr("DownTime"))
                        rTime += rdr("DownTime")
                    End If
                End If

                RndrCell(tbl, iCount, 0, tCell0, 8, False, "Center", "All")
                RndrCell(tbl, iCount, 1, tCell1, 8, False, "Center", "All")
                tbl.Cells(iCount, 1).SpanCols = 2
                RndrCell(tbl, iCount, 3, tCell2, 8, False, "Center", "All")
                tbl.Cells(iCount, 3).SpanCols = 3
                RndrCell(tbl, iCount, 6, tCell3, 8, False, "Center", "All")

                ' The text colour is set on all seven cells of the row, including the ones under
                ' spans.
                If rdr("Status") = "Needs Attention" Then fColor = Color.Blue
                If rdr("Status") = ">>URGENT ISSUE<<" Then fColor = Color.Red
                For cc = 0 To 6
                    tbl.Cells(iCount, cc).Style.TextColor = fColor
                Next cc
            Loop
            ra.Children.Add(tbl)
            doc.Body.Children.Add(ra)
        Else
            RenderText(doc, "No Records Found." & Chr(13) & Chr(10), "Black", 10, False)
        End If
        ' The reader and connection are closed on both the empty and the non-empty path before the
        ' total is returned.
        rdr.Close()
        cnn.Close()
        Return rTime
    End Function

    ''' <summary>
    ''' Issue listing for a title and SQL supplied by the caller, shown only in preview. The
    ''' down-time total that PortraitIssues returns is not printed here.
    ''' </summary>
    Public Sub RptIssuesMainWizard(ByVal rptTitle As String, ByVal rptSql As String)
        Dim doc As C1PrintDocument = rptBasicSettings(rptTitle)
        PortraitIssues(doc, rptSql)
        'begin printing stuff
        Dim docPreview As New DALTATOPreview.daltatoPreview
        docPreview.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview)
        docPreview = Nothing
    End Sub
#End Region

#Region " Master Summary Report"
    ''' <summary>
    ''' Lists work orders from strSQL through IssuesData.WODataReader as lines of "TaskID -
    ''' Subject". A blue heading is inserted whenever the long-date text of StartDate changes. Since
    ''' the master summary query sorts by StartDate, rows from the same day stay under one heading.
    ''' Rows with a null Subject print nothing, and a null TaskID only drops the prefix.
    ''' </summary>
    Private Sub MstrScheduledMaintenance(ByVal doc As C1PrintDocument, ByVal strSQL As String)
        Dim rdr As OleDbDataReader
        Dim iCount As Int16 = 0
        rdr = IssuesData.WODataReader(strSQL)
        If rdr.HasRows Then
            ' Every generated heading starts with "Scheduled Maintenance for: ", so it can never
            ' equal this sentinel, and the first row always opens a heading.
            Dim oldMonth As String = "XxFirst" 'anything that can not match the first record
            Dim newMonth As String = "XxNext"
            Dim strLine As String = ""
            Dim strItem As String = ""
            Do While rdr.Read
                'reset the vars
                strLine = ""
                newMonth = "Scheduled Maintenance for: " & FormatDateTime(rdr("StartDate"), DateFormat.LongDate)
                If newMonth <> oldMonth Then
                    RenderText(doc, Chr(13) & Chr(10) & newMonth & Chr(13) & Chr(10), "Blue", 12, True)
                End If
                ' strLine is cleared at the top of each row, so a null TaskID does not reuse the
                ' previous row's prefix.
                If Not IsDBNull(rdr("TaskID")) Then strLine = rdr("TaskID") + " - "
                If Not IsDBNull(rdr("Subject")) Then
                    strItem = strLine + rdr("Subject") + vbCrLf
                    RenderText(doc, strItem, "Black", 10, False)
                End If
                oldMonth = newMonth

            Loop
        End If
        rdr.Close()
    End Sub

    ''' <summary>
    ''' Uses the same grouping pattern for production counts: a blue heading for each distinct
    ''' CntDate day, then "Line - value" lines. CountValue is formatted with two decimals, so 1234.5
    ''' shows as 1,234.50 under the usual separators. Rows with a null CountValue are skipped.
    ''' </summary>
    Private Sub MstrProductionNos(ByVal doc As C1PrintDocument, ByVal strSQL As String)
        Dim rdr As OleDbDataReader
        Dim iCount As Int16 = 0
        rdr = IssuesData.IssuesDataReader(strSQL)
        If rdr.HasRows Then
            Dim oldMonth As String = "XxFirst" 'anything that can not match the first record
            Dim newMonth As String = "XxNext"
            Dim strLine As String = ""
            Dim strItem As String = ""
            Do While rdr.Read
                'reset the vars
                strLine = ""
                newMonth = "Production Counts for: " & FormatDateTime(rdr("CntDate"), DateFormat.LongDate)
                If newMonth <> oldMonth Then
                    RenderText(doc, newMonth & Chr(13) & Chr(10), "Blue", 12, True)
                End If
                If Not IsDBNull(rdr("Line")) Then strLine = rdr("Line") + " - "
                If Not IsDBNull(rdr("CountValue")) Then
                    strItem = strLine & FormatNumber(rdr("CountValue"), 2) & Chr(13) & Chr(10)
                    RenderText(doc, strItem, "Black", 10, False)
                End If
                oldMonth = newMonth

            Loop
        End If
        rdr.Close()
    End Sub

    ''' <summary>
    ''' Shows the summary options dialog and, on OK, builds one document from the checked sections
    ''' in a fixed order. The order is scheduled work orders, maintenance issues (IssueType 0),
    ''' general issues (IssueType 1), resolved issues, parts usage, then production counts. All
    ''' queries use the same start and end dates, and the form is disposed whichever button closed
    ''' it.
    ''' </summary>
    Public Sub MasterSummaryRpt()
        If frmMstrSummary.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim sDate As Date = frmMstrSummary.dateStart.EditValue
            Dim eDate As Date = frmMstrSummary.dateEnd.EditValue
            Dim tSort As String = "ORDER BY "
            Dim SQLRpt As String = ""
            Select Case frmMstrSummary.cboSorts.SelectedIndex
                Case 0
                    tSort += "IssueDate"
                Case 1
                    tSort += "AssetName"
                Case 2
                    tSort += "Line"
                Case 3
                    tSort += "Classification"
                Case 4
                    tSort += "Issue"
                Case Else
                    tSort += "Reference"
            End Select
            ' The title has two lines: the report name, then the short-format date range.
            Dim rptTitle As String = "Master Summary Report" & Chr(13) & Chr(10) & FormatDateTime(sDate, DateFormat.ShortDate)
            rptTitle += " - " & FormatDateTime(eDate, DateFormat.ShortDate)

            Dim doc As C1PrintDocument = rptBasicSettings(rptTitle)
            'Schedule Maintenance
            If frmMstrSummary.ckScheduledWO.Checked Then
                ' Date literals are written as #MM/dd/yyyy HH:mm:ss# with the invariant culture,
                ' so month-first order holds under any regional setting. Both bounds are
                ' inclusive, and the time parts of sDate and eDate take part in the comparison.
                SQLRpt = "SELECT * FROM WorkOrders WHERE StartDate >= #" & sDate.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# AND StartDate <= #" & eDate.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# ORDER BY StartDate, TaskID"
                MstrScheduledMaintenance(doc, SQLRpt)
            End If

            'Maintenance Issues
            If frmMstrSummary.ckMaintIssues.Checked Then
                SQLRpt = "SELECT * FROM Issues WHERE IssueType = 0 AND IssueDate >= #" & sDate.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# AND IssueDate <= #" & eDate.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# ORDER BY IssueDate, Reference"
                RenderText(doc, Chr(13) & Chr(10) & "Maintenance Issues", "Blue", 12, True)
                ' The down-time total line is added only when the section's total is above zero.
                Dim tTime As Integer = PortraitIssues(doc, SQLRpt)
                If tTime > 0 Then
                    RenderText(doc, "Total Down Time: " & BellaVel.modGeneralFunctions.TimeToString(tTime), "Black", 10, False)
                End If
            End If

            'Production Issues
            If frmMstrSummary.ckProdIssues.Checked Then
                SQLRpt = "SELECT * FROM Issues WHERE IssueType = 1 AND IssueDate >= #" & sDate.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# AND IssueDate <= #" & eDate.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# ORDER BY IssueDate, Reference"
                RenderText(doc, Chr(13) & Chr(10) & "General Issues", "Blue", 12, True)
                Dim tTime As Integer = PortraitIssues(doc, SQLRpt)
                If tTime > 0 Then
                    RenderText(doc, "Total Down Time: " & BellaVel.modGeneralFunctions.TimeToString(tTime), "Black", 10, False)
                End If
            End If

            'Resolved Issues
            If frmMstrSummary.ckResolvedIssues.Checked Then
                ' Resolved issues are filtered on DateResolved rather than IssueDate and include
                ' both issue types; their down-time total is not printed.
                SQLRpt = "SELECT * FROM Issues WHERE IsCompleted = True AND DateResolved >= #" & sDate.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# AND DateResolved <= #" & eDate.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# ORDER BY IssueDate, Reference"
                RenderText(doc, Chr(13) & Chr(10) & "Resolved Issues", "Blue", 12, True)
                PortraitIssues(doc, SQLRpt)
            End If

            'Parts Used
            If frmMstrSummary.ckPartsUsed.Checked Then
                ' The parts section joins IssueParts to Issues on IssueID and filters on the issue
                ' date. The string is built in three pieces, and the closing # of the end date
                ' begins the third piece.
                SQLRpt = "SELECT IssueParts.*, Issues.* FROM IssueParts INNER JOIN Issues ON IssueParts.IssueID = "
                SQLRpt += "Issues.IssueID WHERE Issues.IssueDate >= #" & sDate.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# AND Issues.IssueDate <= #" & eDate.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture)
                SQLRpt += "# ORDER BY Issues.IssueDate, Issues.Reference"
                RenderText(doc, Chr(13) & Chr(10) & "Inventory Usage", "Blue", 12, True)
                IssueParts(doc, SQLRpt, False)
            End If

            'Production Counts
            If frmMstrSummary.ckProductCounts.Checked Then
                ' Production counts come last and filter on the Counts table's own CntDate.
                SQLRpt = "SELECT * FROM Counts WHERE CntDate >= #" & sDate.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# AND CntDate <= #" & eDate.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# ORDER BY CntDate, Line"
                MstrProductionNos(doc, SQLRpt)
            End If

            'begin printing stuff
            Dim docPreview As New DALTATOPreview.daltatoPreview
            docPreview.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview)
            docPreview = Nothing

        End If
        frmMstrSummary.Dispose()
    End Sub
#End Region

#Region " IssueParts Report"
    ''' <summary>
    ''' Appends a parts-usage table built from strSQL through IssuesData.IssuesDataReader. Header
    ''' row 0 holds Qty, Date, Issue ID and a Description cell spanning four columns, and one row
    ''' follows per record. Null fields show "???". With no records, only the header row is added.
    ''' </summary>
    Private Sub IssueParts(ByVal doc As C1PrintDocument, ByVal strSQL As String, Optional ByVal TwoLines As Boolean = True)
        Dim rdr As OleDbDataReader
        rdr = IssuesData.IssuesDataReader(strSQL)
        Dim ra As New RenderArea
        Dim tbl As New RenderTable
        Dim cc As Int16 = 0
        RndrCell(tbl, 0, 0, "Qty", 10, True, "Center", "All")
        RndrCell(tbl, 0, 1, "Date", 10, True, "Center", "All")
        RndrCell(tbl, 0, 2, "Issue ID", 10, True, "Center", "All")
        RndrCell(tbl, 0, 3, "Description", 10, True, "Center", "All")
        tbl.Cells(0, 3).SpanCols = 4
        'set the color
        For cc = 0 To 3
            tbl.Cells(0, cc).Style.BackColor = Color.Lavender
        Next

        Dim qtyUsed As String = "???"
        Dim IssueDate As String = "???"
        Dim Issue As String = "???"
        Dim Description As String = "???"
        Dim useGray As Boolean = True

        If rdr.HasRows Then
            Dim iCount As Integer = 0
            Do While rdr.Read
                ' useGray flips before each row and is passed as the bold flag. Starting from
                ' True, rows 1, 3, 5 are therefore normal and rows 2, 4, 6 bold.
                If useGray Then
                    useGray = False
                Else
                    useGray = True
                End If
                iCount += 1
                qtyUsed = "???"
                IssueDate = "???"
                Issue = "???"
                Description = "???"
                ' QtyUsed is shown with no decimals, so 2.6 displays as 3.
                If Not IsDBNull(rdr("QtyUsed")) Then qtyUsed = FormatNumber(rdr("QtyUsed"), 0)
                If Not IsDBNull(rdr("IssueDate")) Then IssueDate = FormatDateTime(rdr("IssueDate"), DateFormat.ShortDate)
                If Not IsDBNull(rdr("Reference")) Then Issue = rdr("Reference")
                If Not IsDBNull(rdr("Description")) Then Description = rdr("Description")

                RndrCell(tbl, iCount, 0, qtyUsed, 10, useGray, "Center", "All")
                RndrCell(tbl, iCount, 1, IssueDate, 10, useGray, "Center", "All")
                RndrCell(tbl, iCount, 2, Issue, 10, useGray, "Center", "All")
                RndrCell(tbl, iCount, 3, Description, 10, useGray, "Left", "All")
                tbl.Cells(iCount, 3).SpanCols = 4
            Loop
        End If

        ra.Children.Add(tbl)
        doc.Body.Children.Add(ra)
        rdr.Close()
    End Sub
#End Region

#Region " DownTime Report"
    ''' <summary>
    ''' Issue listing with total down time for the current IssuesType, shown in preview. The dates,
    ''' sort choice and all-dates flag come from frmIssueWizSort. The query is settled in three
    ''' steps: the built date-range query; then SQLRpt in its place when non-empty; then an undated
    ''' query when the all-dates box is checked. The last step therefore overrides SQLRpt.
    ''' </summary>
    Public Sub RptDownTime(ByVal rptTitle As String, Optional ByVal SQLRpt As String = "")
        Dim sDate As Date = frmIssueWizSort.dateStart.EditValue
        Dim eDate As Date = frmIssueWizSort.dateEnd.EditValue
        Dim tSort As String = "IssueDate"
        ' The sort index maps to an ORDER BY list: 0 date, 1 asset, 2 line, 3 classification, 4
        ' issue. Any other index, including -1 with nothing selected, sorts by reference then
        ' date. Each list ends with tie-breakers, so rows inside a group stay in date and
        ' reference order.
        Select Case frmIssueWizSort.cboSorts.SelectedIndex
            Case 0
                tSort = "IssueDate, Reference"
            Case 1
                tSort = "AssetName, IssueDate, Reference"
            Case 2
                tSort = "Line, IssueDate, Reference"
            Case 3
                tSort = "Classification, IssueDate, Reference"
            Case 4
                tSort = "Issue, IssueDate, Reference"
            Case Else
                tSort = "Reference, IssueDate"
        End Select

        Dim strSQL As String = "SELECT * FROM Issues WHERE IssueType = " & IssuesType.ToString & " AND IssueDate >= #" & sDate.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# AND IssueDate <= #" & eDate.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# ORDER BY " & tSort
        If SQLRpt <> "" Then strSQL = SQLRpt

        If frmIssueWizSort.ckUseAllDates.Checked Then strSQL = "SELECT * FROM Issues WHERE IssueType = " & IssuesType.ToString & " ORDER BY " & tSort

        'Set the basic report settings
        Dim doc As C1PrintDocument = rptBasicSettings(rptTitle)
        'body
        Dim downtime As Integer = PortraitIssues(doc, strSQL)
        ' The total line appears only when some numeric down time was found.
        If downtime > 0 Then
            RenderText(doc, "Total Down Time: " & BellaVel.modGeneralFunctions.TimeToString(downtime), "Black", 10, False)
        End If

        'begin printing stuff
        Dim docPreview As New DALTATOPreview.daltatoPreview
        docPreview.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview)
        docPreview = Nothing
    End Sub
#End Region

#Region " Issue Status Report"
    ''' <summary>
    ''' Appends issue cards from strSQL, optionally grouped. An index of 0 in
    ''' frmRptIssueStatus.cboGroupBy means no grouping; 1 groups by Line, 2 by Manager, 3 by Asset
    ''' and 4 by AssignedTo, with nulls under "Unknown". Each record takes six table rows:
    ''' date/reporter/status, line/asset/issue, manager/assignee/resolved, reference with details,
    ''' comments, and a blank spacer. Groups form only from consecutive equal values, so the SQL has
    ''' to sort by the grouping column to get one heading per group.
    ''' </summary>
    Private Sub IssueStatus(ByVal doc As C1PrintDocument, ByVal strSQL As String)
        Dim rdr As OleDbDataReader
        rdr = IssuesData.IssuesDataReader(strSQL)
        Dim iCount As Integer = 0
        ' ItemCount is the last row used. It starts at -1 and is reset to -1 on each group change,
        ' so the first card of a table fills rows 0-5 and the second fills rows 6-11.
        Dim ItemCount As Integer = -1
        Dim ra As New RenderArea
        Dim tbl As New RenderTable
        Dim cc As Int16 = 0
        Dim gByType As Int16 = frmRptIssueStatus.cboGroupBy.SelectedIndex
        ' With no grouping, newGroup stays "XxOther", which differs from the "XxFirst" sentinel
        ' only at the first row, so every record lands in one table.
        Dim oldGroup As String = "XxFirst"
        Dim newGroup As String = "XxOther"
        Dim dFirstOnly As Boolean = True
        If rdr.HasRows Then
            Dim grpArea As RenderArea

            Do While rdr.Read
                grpArea = New RenderArea
                If gByType > 0 Then
                    newGroup = "Unknown"
                    Select Case gByType - 1
                        Case 0 'Line
                            If Not IsDBNull(rdr("Line")) Then newGroup = rdr("Line")
                        Case 1 'Manager
                            If Not IsDBNull(rdr("Manager")) Then newGroup = rdr("Manager")
                        Case 2 'Asset
                            If Not IsDBNull(rdr("AssetName")) Then newGroup = rdr("AssetName")
                        Case 3 'Assigned
                            If Not IsDBNull(rdr("AssignedTo")) Then newGroup = rdr("AssignedTo")
                    End Select
                End If
                ' On a group change after the first row, the filled table goes into its own area
                ' and a new table is started before the heading is appended. Each heading
                ' therefore sits directly above its own cards.
                If newGroup <> oldGroup Then
                    If Not dFirstOnly Then
                        grpArea.Children.Add(tbl)
                        doc.Body.Children.Add(grpArea)
                        tbl = New RenderTable
                    End If
                    If gByType > 0 Then
                        RenderText(doc, newGroup, "Blue", 12, True)
                    End If
                    ItemCount = -1
                End If

                ItemCount += 1
                Dim cc1 As String = ""
                Dim cc2 As String = ""
                Dim cc3 As String = ""
                If Not IsDBNull(rdr("IssueDate")) Then cc1 = FormatDateTime(rdr("IssueDate"), DateFormat.ShortDate)
                RndrCell(tbl, ItemCount, 0, "Date", 8, False, "Left", "All")
                tbl.Cells(ItemCount, 0).Style.BackColor = Color.Lavender
                RndrCell(tbl, ItemCount, 1, cc1, 8, False, "Left", "All")
                tbl.Cells(ItemCount, 1).SpanCols = 2
                If Not IsDBNull(rdr("ReportedBy")) Then cc2 = rdr("ReportedBy")
                RndrCell(tbl, ItemCount, 3, "Reported By", 8, False, "Left", "All")
                tbl.Cells(ItemCount, 3).Style.BackColor = Color.Lavender
                RndrCell(tbl, ItemCount, 4, cc2, 8, False, "Left", "All")
                tbl.Cells(ItemCount, 4).SpanCols = 2
                If Not IsDBNull(rdr("Status")) Then cc3 = rdr("Status")
                RndrCell(tbl, ItemCount, 6, "Status", 8, False, "Left", "All")
                tbl.Cells(ItemCount, 6).Style.BackColor = Color.Lavender
                RndrCell(tbl, ItemCount, 7, cc3, 8, False, "Left", "All")
                tbl.Cells(ItemCount, 7).SpanCols = 2

                cc1 = ""
                cc2 = ""
                cc3 = ""
                ItemCount += 1
                If Not IsDBNull(rdr("Line")) Then cc1 = rdr("Line")
                RndrCell(tbl, ItemCount, 0, "Line", 8, False, "Left", "All")
                tbl.Cells(ItemCount, 0).Style.BackColor = Color.Lavender
                RndrCell(tbl, ItemCount, 1, cc1, 8, False, "Left", "All")
                tbl.Cells(ItemCount, 1).SpanCols = 2
                If Not IsDBNull(rdr("AssetName")) Then cc2 = rdr("AssetName")
                RndrCell(tbl, ItemCount, 3, "Asset", 8, False, "Left", "All")
                tbl.Cells(ItemCount, 3).Style.BackColor = Color.Lavender
                RndrCell(tbl, ItemCount, 4, cc2, 8, False, "Left", "All")
                tbl.Cells(ItemCount, 4).SpanCols = 2
                If Not IsDBNull(rdr("Issue")) Then cc3 = rdr("Issue")
                RndrCell(tbl, ItemCount, 6, "Issue", 8, False, "Left", "All")
                tbl.Cells(ItemCount, 6).Style.BackColor = Color.Lavender
                RndrCell(tbl, ItemCount, 7, cc3, 8, False, "Left", "All")
                tbl.Cells(ItemCount, 7).SpanCols = 2

                cc1 = ""
                cc2 = ""
                cc3 = ""
                ItemCount += 1
                If Not IsDBNull(rdr("Manager")) Then cc1 = rdr("Manager")
                RndrCell(tbl, ItemCount, 0, "Manager", 8, False, "Left", "All")
                tbl.Cells(ItemCount, 0).Style.BackColor = Color.Lavender
                RndrCell(tbl, ItemCount, 1, cc1, 8, False, "Left", "All")
                tbl.Cells(ItemCount, 1).SpanCols = 2
                If Not IsDBNull(rdr("AssignedTo")) Then cc2 = rdr("AssignedTo")
                RndrCell(tbl, ItemCount, 3, "Assigned To", 8, False, "Left", "All")
                tbl.Cells(ItemCount, 3).Style.BackColor = Color.Lavender
                RndrCell(tbl, ItemCount, 4, cc2, 8, False, "Left", "All")
                tbl.Cells(ItemCount, 4).SpanCols = 2
                If Not IsDBNull(rdr("DateResolved")) Then cc3 = FormatDateTime(rdr("DateResolved"), DateFormat.ShortDate)
                RndrCell(tbl, ItemCount, 6, "Resolved", 8, False, "Left", "All")
                tbl.Cells(ItemCount, 6).Style.BackColor = Color.Lavender
                RndrCell(tbl, ItemCount, 7, cc3, 8, False, "Left", "All")
                tbl.Cells(ItemCount, 7).SpanCols = 2

                cc1 = ""
                cc2 = ""
                ItemCount += 1
                If Not IsDBNull(rdr("Reference")) Then cc1 = rdr("Reference")
                ' The reference takes the shaded label cell, and the details span eight columns
                ' starting at column 1.
                If Not IsDBNull(rdr("IssueDetails")) Then cc2 = rdr("IssueDetails")
                RndrCell(tbl, ItemCount, 0, cc1, 8, False, "Left", "All")
                tbl.Cells(ItemCount, 0).Style.BackColor = Color.Lavender
                RndrCell(tbl, ItemCount, 1, cc2, 8, False, "Left", "All")
                tbl.Cells(ItemCount, 1).SpanCols = 8

                cc2 = ""
                ItemCount += 1
                If Not IsDBNull(rdr("CompletionNotes")) Then cc2 = rdr("CompletionNotes")
                RndrCell(tbl, ItemCount, 0, "Comments", 8, False, "Left", "All")
                tbl.Cells(ItemCount, 0).Style.BackColor = Color.Lavender
                RndrCell(tbl, ItemCount, 1, cc2, 8, False, "Left", "All")
                tbl.Cells(ItemCount, 1).SpanCols = 8

                ItemCount += 1
                RndrCell(tbl, ItemCount, 0, " ", 10, False, "Left", "None")

                dFirstOnly = False
                oldGroup = newGroup
            Loop
            ' The last or only table is added after the loop, through ra, because the flush above
            ' happens only on a group change.
            ra.Children.Add(tbl)
            doc.Body.Children.Add(ra)
        End If

    End Sub

    ''' <summary>
    ''' Issue status report for the SQL stored in frmRptIssueStatus.Tag, shown in preview on a
    ''' portrait page.
    ''' </summary>
    Public Sub RptIssuesStatus(ByVal rptTitle As String)
        Dim doc As C1PrintDocument = rptBasicSettings(rptTitle) 'was landscaped
        'body
        IssueStatus(doc, frmRptIssueStatus.Tag)

        'begin printing stuff
        Dim docPreview As New DALTATOPreview.daltatoPreview
        docPreview.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview)
        docPreview = Nothing
    End Sub
#End Region

#Region " Part Usage Report"
    ''' <summary>
    ''' Parts usage between sDate and eDate, using the same join and inclusive invariant-culture
    ''' date literals as the master summary's parts section, previewed under its own title.
    ''' </summary>
    Public Sub RptPartUsage(ByVal rptTitle As String, ByVal sDate As Date, ByVal eDate As Date)
        Dim doc As C1PrintDocument = rptBasicSettings(rptTitle, False)

        Dim SQLRpt As String = "SELECT IssueParts.*, Issues.* FROM IssueParts INNER JOIN Issues ON IssueParts.IssueID = "
        SQLRpt += "Issues.IssueID WHERE Issues.IssueDate >= #" & sDate.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# AND Issues.IssueDate <= #" & eDate.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture)
        SQLRpt += "# ORDER BY Issues.IssueDate, Issues.Reference"
        RenderText(doc, Chr(13) & Chr(10) & "Inventory Usage", "Blue", 12, True)
        IssueParts(doc, SQLRpt, False)
        'begin printing stuff
        Dim docPreview As New DALTATOPreview.daltatoPreview
        docPreview.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview)
        docPreview = Nothing
    End Sub
#End Region

#Region " TopIssues Report"

    ''' <summary>
    ''' Counts issues or assets from rptSQL, picks the ten largest counts, charts them as bars, and
    ''' previews a report. The report holds the chart image, the filter settings from
    ''' frmIssueWizSort, and the ten names with their counts. The chart form is shown modally after
    ''' the PNG is exported, so the report appears only once the user closes that form. An open or
    ''' execute failure shows the error together with the SQL.
    ''' </summary>
    Public Sub RptTopTen(ByVal rptSQL As String)
        Dim frmChart As New BellaVel.frmChart()
        If Command() = "JQPublic" Then MsgBox(rptSQL, MsgBoxStyle.OkOnly, "Development")
        ' The connection string comes from IssuesData.IssuesConnect rather than connIssues.
        Dim cnIssues As String = IssuesData.IssuesConnect()
        Dim cnn As New OleDbConnection(cnIssues)
        Dim rdr As OleDbDataReader
        Try
            cnn.Open()
            Dim cmd As New OleDbCommand(rptSQL, cnn)
            rdr = cmd.ExecuteReader
        Catch ex As Exception
            MessageBox.Show(ex.Message & Chr(13) & Chr(10) & Chr(13) & Chr(10) & rptSQL, "Open Data Reader (RptTopTen)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
        ' A null reader or an empty result ends the method before the chart form is shown.
        If rdr Is Nothing Then
            Exit Sub
        Else
            If Not rdr.HasRows Then
                Exit Sub
            End If
        End If

        Dim sortType As Int16 = 0 '0 = Issue, 1 = Asset

        ' Counting switches to AssetName only when rptSQL contains the exact text "ORDER BY
        ' AssetName"; otherwise it counts by Issue.
        If InStr(rptSQL, "ORDER BY AssetName") > 0 Then
            sortType = 1
        End If
        ' Slots 1-2000 hold names and counts. Slot 0 is left out of the clearing loop and serves
        ' as the fallback pick during selection.
        Dim mName(2000) As String
        Dim mCnt(2000) As Int32
        Dim lIndex As Int32 = 0
        Dim iCount As Integer = 0
        'clear the array
        For lIndex = 1 To 2000
            mName(lIndex) = ""
            mCnt(lIndex) = 0
        Next
        Dim mCountIndex As Integer = 0
        ' Each row is compared only with the most recently opened slot: an equal name increments
        ' that slot, and a different one opens the next slot with count 1. Counting therefore
        ' depends on the ORDER BY keeping equal names adjacent. Names A, A, B give A=2 and B=1,
        ' while A, B, A give three slots. Null or blank names are skipped.
        Do While rdr.Read
            For lIndex = 1 To 2000
                If sortType = 0 Then
                    If Not IsDBNull(rdr("Issue")) Then
                        If Trim(rdr("Issue")) <> "" Then
                            If mName(mCountIndex) = rdr("Issue") Then
                                mCnt(mCountIndex) += 1
                                Exit For
                            End If
                            If mName(mCountIndex) <> rdr("Issue") Or mCountIndex = 0 Then
                                mCountIndex += 1
                                mName(mCountIndex) = rdr("Issue")
                                mCnt(mCountIndex) = 1
                                Exit For
                            End If
                        End If
                    End If
                Else
                    If Not IsDBNull(rdr("AssetName")) Then
                        If Trim(rdr("AssetName")) <> "" Then
                            If mName(mCountIndex) = rdr("AssetName") Then
                                mCnt(mCountIndex) += 1
                                Exit For
                            End If
                            If mName(mCountIndex) <> rdr("AssetName") Or mCountIndex = 0 Then
                                mCountIndex += 1
                                mName(mCountIndex) = rdr("AssetName")
                                mCnt(mCountIndex) = 1
                                Exit For
                            End If
                        End If
                    End If
                End If
            Next
        Loop

        ' Shows the first ten slots in a message box when launched with the special command-line
        ' argument.
        If Command() = "JQPublic" Then
            Dim ccc As String = ""
            For lIndex = 1 To 10
                ccc += mName(lIndex) & " - " & mCnt(lIndex).ToString & Chr(13) & Chr(10)
            Next
            MsgBox(ccc)
        End If

        'Send the top 10 issues to a string array like the TopTen
        Dim nLargest As Integer = 0
        Dim nIndex As Integer = 0
        Dim sLabels(10) As Object
        Dim sData(10) As Object
        'fill the vars
        For lIndex = 1 To 10
            nLargest = 0
            nIndex = 0
            For iCount = 1 To 2000
                If mCnt(iCount) > nLargest And mCnt(iCount) > 0 Then
                    nLargest = mCnt(iCount)
                    nIndex = iCount
                End If
            Next
            sLabels(lIndex) = mName(nIndex)
            sData(lIndex) = mCnt(nIndex)
            mCnt(nIndex) = 0
        Next
        'create the chart to be used
        Dim cSeries1 As Series = New Series
        ' tDefault is fixed at 0, so the series is built as a bar chart.
        Dim tDefault As Int16 = 0
        If tDefault = 1 Then
            cSeries1 = New Series("Top Issues", DevExpress.XtraCharts.ViewType.Pie3D)
        Else
            cSeries1 = New Series("Top Issues", DevExpress.XtraCharts.ViewType.Bar)
        End If

        Dim pNme As String = "Nature Colors"
        Dim pName As String = "Nature Colors"
        pName = "Northern Lights"
        ' Only picks with a positive count become chart points, added in descending count order.
        For lIndex = 1 To 10
            If sData(lIndex) > 0 Then
                cSeries1.Points.Add(New SeriesPoint(sLabels(lIndex), New Object() {sData(lIndex)}))
            End If
        Next
        'Create a chart image and get the image location to put it in the report
        Dim imgLoc As String = IO.Path.Combine(TempPath(), "Default.png")
        Dim cChart As ChartControl
        Try
            cChart = frmChart.Chart1
            cChart.AppearanceName = "Nature Colors"
            cChart.PaletteName = pName
            cChart.PaletteBaseColorNumber = 5
            cChart.Series.Clear()
            cChart.Series.Add(cSeries1)
            cChart.ExportToImage(imgLoc, System.Drawing.Imaging.ImageFormat.Png)
            cChart = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Report Chart", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' ShowDialog blocks until the chart window is closed, and the form is disposed afterwards.
        frmChart.ShowDialog()
        frmChart.Dispose()

        'Set the report title based on the type of chart
        Dim rptTitle As String = "Top Maintenance Issues"
        ' The title depends on the shared IssuesType value.
        If IssuesType = IGeneral Then rptTitle = "Top General Issues"

        Dim doc As C1PrintDocument = rptBasicSettings(rptTitle)

        'C1Image Properties for report
        Dim myImg As Image = Nothing
        Dim ra As New RenderArea
        Dim imgAlign As New ImageAlign
        imgAlign.KeepAspectRatio = True
        imgAlign.StretchHorz = True
        imgAlign.StretchVert = True
        Dim riImage As New RenderImage(myImg, imgAlign)
        ra.Children.Add(riImage)

        Dim tbl As New RenderTable
        Try
            ' The exported PNG is loaded into cell (0,0) of a table. If the load fails, the error
            ' is shown and the report continues without the chart.
            myImg = Image.FromFile(imgLoc)
            tbl.Cells(0, 0).Image = myImg
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Report Chart", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ra.Children.Add(tbl)
        doc.Body.Children.Add(ra)
        RenderText(doc, Chr(13) & Chr(10) & "Report Settings", "Blue", 12, False)
        ra = New RenderArea
        tbl = New RenderTable
        ' The settings table echoes the asset, classification and line filters as typed on
        ' frmIssueWizSort, starting at column 1.
        RndrCell(tbl, 0, 1, "Assets", 10, False, "Left", "None")
        tbl.Cells(0, 1).SpanCols = 2
        RndrCell(tbl, 0, 3, frmIssueWizSort.txtAsset.Text, 10, False, "Left", "None")

        RndrCell(tbl, 1, 1, "Classification", 10, False, "Left", "None")
        tbl.Cells(1, 1).SpanCols = 2
        RndrCell(tbl, 1, 3, frmIssueWizSort.txtClasses.Text, 10, False, "Left", "None")

        RndrCell(tbl, 2, 1, "Line", 10, False, "Left", "None")
        tbl.Cells(2, 1).SpanCols = 2
        RndrCell(tbl, 2, 3, frmIssueWizSort.txtLine.Text, 10, False, "Left", "None")

        ' The date range is shown unless the all-dates box is checked.
        Dim tDates As String = "All Dates Included"
        If frmIssueWizSort.ckUseAllDates.Checked = False Then
            tDates = FormatDateTime(frmIssueWizSort.dateStart.EditValue, DateFormat.ShortDate) & " - " & FormatDateTime(frmIssueWizSort.dateEnd.EditValue, DateFormat.ShortDate)
        End If

        RndrCell(tbl, 3, 1, "Date Range", 10, False, "Left", "None")
        tbl.Cells(3, 1).SpanCols = 2
        RndrCell(tbl, 3, 3, tDates, 10, False, "Left", "None")
        ra.Children.Add(tbl)
        doc.Body.Children.Add(ra)
        RenderText(doc, Chr(13) & Chr(10) & "Top Issues", "Blue", 12, False)
        ra = New RenderArea
        tbl = New RenderTable
        ' Names start at table row 1. Blank labels from slot-0 picks are skipped, and counts are
        ' shown with one decimal, so 7 appears as 7.0.
        For lIndex = 1 To 10
            If Trim(sLabels(lIndex)) <> "" Then
                RndrCell(tbl, lIndex, 1, sLabels(lIndex), 10, False, "Left", "None")
                tbl.Cells(lIndex, 1).SpanCols = 2
                RndrCell(tbl, lIndex, 3, FormatNumber(sData(lIndex), 1), 10, False, "Left", "None")
            End If
        Next
        ra.Children.Add(tbl)
        doc.Body.Children.Add(ra)
        'begin printing stuff
        Dim docPreview As New DALTATOPreview.daltatoPreview
        docPreview.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview)
        docPreview = Nothing
        ' The image is disposed after the preview call returns.
        myImg.Dispose()
    End Sub
#End Region

#Region " Production Report"
    ''' <summary>
    ''' Returns the number of days in tDate's month, counted from its first day to the first day of
    ''' the next month. Any day in April gives 30, and a day in a 29-day February gives 29. The
    ''' initial 30 is always replaced by the DateDiff result.
    ''' </summary>
    Private Function DaysInMonth(ByVal tDate As Date) As Int16
        DaysInMonth = 30
        Dim eDate As Date
        Dim nMonth As Integer = Month(tDate)
        Dim sDate As Date
        Dim nYear As Integer = Year(tDate)
        sDate = DateSerial(nYear, nMonth, 1)
        eDate = DateAdd(DateInterval.Month, 1, sDate)
        DaysInMonth = DateDiff(DateInterval.Day, sDate, eDate)
    End Function

    ''' <summary>
    ''' Production report for one line chosen on frmDateLine. It shows one bar per Counts row,
    ''' labelled by short date, between the start and end dates, followed by the issues for the same
    ''' line and range. With nDays up to 20 the window runs from the start date to the start plus
    ''' nDays. A larger value switches to the whole calendar month of the start date.
    ''' </summary>
    Public Sub RptProduction(ByVal nDays As Int16) '7 days, ten days, whatever
        Dim frmChart As New BellaVel.frmChart()
        ' Formatting to MM/dd/yyyy and assigning the result back to a Date drops the time part of
        ' the picked value.
        Dim sDate As Date = Format(frmDateLine.dateStart.EditValue, "MM/dd/yyyy")
        ' Both ends are inclusive at midnight, so nDays 7 from the 3rd covers counts from the 3rd
        ' through 00:00 on the 10th.
        Dim eDate As Date = DateAdd(DateInterval.Day, nDays, sDate)
        Dim nLine As String = frmDateLine.cboLines.SelectedItem
        If nDays > 20 Then
            'Not a 10 Dager so use the days in month
            Dim nMonth As Integer = Month(sDate)
            Dim nYear As Integer = Year(sDate)
            sDate = DateSerial(nYear, nMonth, 1)
            ' Month mode runs from the 1st to the last day, e.g. to the 31st in a 31-day month;
            ' the end bound is midnight of that day.
            eDate = DateSerial(nYear, nMonth, DaysInMonth(sDate))
        End If
        sDate = Format(sDate, "MM/dd/yyyy")
        eDate = Format(eDate, "MM/dd/yyyy")

        Dim rptTitle As String = "Production Report" & Chr(13) & Chr(10)
        rptTitle += FormatDateTime(sDate, DateFormat.ShortDate) & " - " & FormatDateTime(eDate, DateFormat.ShortDate)
        Dim strSQL As String = "SELECT * FROM Counts WHERE CntDate >= #" & sDate.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# "
        strSQL += "AND CntDate <= #" & eDate.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# "
        ' Single quotes in the line name are doubled, so the name stays one SQL string literal.
        strSQL += "AND Line = '" & Replace(nLine, "'", "''") & "' "
        strSQL += "ORDER BY CntDate"
        'Chart Sql+
        Dim cSql As String = "SELECT * FROM Issues WHERE IssueDate >= #" & sDate.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# AND IssueDate <= #" & eDate.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# AND Line = '" & Replace(nLine, "'", "''") & "' ORDER BY IssueDate, IssueID"
        Dim cSeries1 As Series = New Series
        Dim tDefault As Int16 = 0
        If tDefault = 1 Then
            cSeries1 = New Series("Counts", DevExpress.XtraCharts.ViewType.Pie3D)
        Else
            cSeries1 = New Series("Counts", DevExpress.XtraCharts.ViewType.Bar)
        End If
        Dim pNme As String = "Nature Colors"
        Dim pName As String = "Nature Colors"
        pName = "Northern Lights"

        Dim cnn As New OleDbConnection(connIssues)
        Try
            cnn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
        Dim rdr As OleDbDataReader
        Dim cmd As New OleDbCommand(strSQL, cnn)
        rdr = cmd.ExecuteReader
        Dim timeUsed As Double
        Dim DateUsed As String
        If rdr.HasRows Then

            ' Each Counts row adds one point, with CountValue as its value and the short date as
            ' its label.
            Do While rdr.Read
                timeUsed = rdr("CountValue")
                DateUsed = FormatDateTime(rdr("CntDate"), DateFormat.ShortDate)
                cSeries1.Points.Add(New SeriesPoint(DateUsed, New Double() {timeUsed}))
            Loop
        End If
        rdr.Close()
        cnn.Close()

        Dim imgLoc As String = IO.Path.Combine(TempPath(), "Default.png")
        Dim cChart As ChartControl
        Try
            cChart = frmChart.Chart1
            cChart.AppearanceName = "Nature Colors"
            cChart.PaletteName = pName
            cChart.PaletteBaseColorNumber = 5
            cChart.Series.Clear()
            cChart.Series.Add(cSeries1)
            cChart.ExportToImage(imgLoc, System.Drawing.Imaging.ImageFormat.Png)
            cChart = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Report Chart", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Uses the same modal display and image embedding as RptTopTen.
        frmChart.ShowDialog()
        frmChart.Dispose()

        Dim doc As C1PrintDocument = rptBasicSettings(rptTitle)

        'C1Image Properties for report
        Dim myImg As Image = Nothing
        Dim ra As New RenderArea
        Dim imgAlign As New ImageAlign
        imgAlign.KeepAspectRatio = True
        imgAlign.StretchHorz = True
        imgAlign.StretchVert = True
        Dim riImage As New RenderImage(myImg, imgAlign)
        ra.Children.Add(riImage)

        Dim tbl As New RenderTable
        Try
            myImg = Image.FromFile(imgLoc)
            tbl.Cells(0, 0).Image = myImg
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Report Chart", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ra.Children.Add(tbl)
        doc.Body.Children.Add(ra)
        RenderText(doc, Chr(13) & Chr(10) & "Reported Issues" & Chr(13) & Chr(10), "Blue", 12, False)
        ' The issues for the line follow the chart; their down-time total is not printed.
        PortraitIssues(doc, cSql)

        'begin printing stuff
        Dim docPreview As New DALTATOPreview.daltatoPreview
        docPreview.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview)
        docPreview = Nothing
        myImg.Dispose()
    End Sub
#End Region

#Region " Assignments Report"
    ''' <summary>
    ''' Walks the open issues of the current IssuesType in the date range whose Status is "Needs
    ''' Attention" or "&gt;&gt;URGENT ISSUE&lt;&lt;". It produces a work assignment sheet for each
    ''' one through PrintWorkAssigment. After each sheet the user is asked whether to continue, and
    ''' any answer other than Yes closes the reader and stops. When no issues match, an information
    ''' message is shown instead.
    ''' </summary>
    Public Sub PrintAssignments(ByVal sDate As Date, ByVal eDate As Date)

        Dim sSQL As String = "SELECT * FROM Issues WHERE IssueType = " & IssuesType.ToString & " "
        sSQL += "AND IssueDate >= #" & sDate.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# AND IssueDate <= #" & eDate.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# "
        sSQL += "AND (Status = 'Needs Attention' OR Status = '>>URGENT ISSUE<<') AND IsCompleted = False "
        sSQL += "ORDER BY IssueDate, Reference"

        Dim rdr As OleDbDataReader = IssuesData.IssuesDataReader(sSQL)
        If rdr.HasRows Then
            Do While rdr.Read
                'print report
                PrintWorkAssigment(rdr("IssueID"))

                If rdr.HasRows Then
                    If MessageBox.Show("Do you want to continue with the next issue?", "Print Assignments", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
                        rdr.Close()
                        Exit Sub
                    End If
                End If

            Loop
        Else
            MessageBox.Show("There were no open issues in the given date range", "Work Assignments", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        rdr.Close()
    End Sub
#End Region

#Region " Predictive Maintenance"

    ''' <summary>
    ''' Predictive parts report that lists, for each part, the interval between successive uses. The
    ''' join returns every IssueParts row with its issue's date under the alias IDate, sorted by
    ''' PartCnt, then asset, date and line. Each pair of consecutive rows with the same PartCnt
    ''' yields one table row with the previous and current dates and the days and months between
    ''' them. The first row of each PartCnt only seeds the comparison. The document is landscape.
    ''' </summary>
    Public Sub PredictiveParts()
        Dim SQL As String = "Select IssueParts.*, Issues.IssueID, Issues.IssueDate as IDate, Issues.IssueID as IssueUID, Issues.AssetName, "
        SQL += "Issues.Line, Issues.DownTime, Issues.IssueDate FROM IssueParts INNER JOIN Issues ON IssueParts.IssueID = Issues.IssueID "
        SQL += "ORDER BY IssueParts.PartCnt, Issues.AssetName, Issues.IssueDate, Issues.Line"
        Dim rdr As OleDbDataReader
        Try
            rdr = IssuesData.IssuesDataReader(SQL)
            If Not rdr.HasRows Then
                MessageBox.Show("There was not enough information available to create the report.", "Predictive Maintenance", MessageBoxButtons.OK, MessageBoxIcon.Information)
                rdr.Close()
                Return
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Predictive Maintenance", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try

        Dim ra As New RenderArea
        Dim tCount As Int32 = 0
        Dim tbl As New RenderTable
        Dim doc As C1PrintDocument = rptBasicSettings("Predictive Maintenance", True)

        ' partCnt starts at -1, so the seed dates below are never printed as long as no PartCnt
        ' equals -1.
        Dim partCnt As Integer = -1
        Dim issueDate As Date = "11/9/1959"
        Dim partCnt2 As Integer = -1
        Dim issueDate2 As Date = "6/25/1954"
        Dim dDaysBetween As Int16 = 0
        Dim dMonsBetween As Int16 = 0
        Dim tDescrip As String = ""
        Dim tDescrip2 As String = ""
        Dim tName As String = ""
        Dim tName2 As String = ""
        ' The caption row goes through PredictiveRow at row 0, so it shares the data rows' spans
        ' and borders.
        PredictiveRow(doc, tbl, 0, "Asset Name", "Inventory Item", "Replace Date", "Replace Date", "Days Between", "Months Between")
        If rdr.HasRows Then
            Do While rdr.Read
                ' tCount is the table row index and advances for every record, including records
                ' that only seed the comparison.
                tCount += 1
                partCnt2 = rdr("PartCnt")
                issueDate2 = rdr("IDate")
                tName = rdr("AssetName")
                If Not IsDBNull(rdr("Description")) Then
                    tDescrip = rdr("Description")
                End If
                ' For example, PartCnt 4 on three issues in sequence gives two rows: first to
                ' second, and second to third. DateDiff by Month counts month boundaries crossed,
                ' so the last day of one month to the first of the next gives 1 month and 1 day.
                If partCnt2 = partCnt Then
                    dDaysBetween = DateDiff(DateInterval.Day, issueDate, issueDate2)
                    dMonsBetween = DateDiff(DateInterval.Month, issueDate, issueDate2)
                    ' Days and months are whole numbers but are shown with one decimal, so 45
                    ' appears as 45.0.
                    PredictiveRow(doc, tbl, tCount, tName, tDescrip, FormatDateTime(issueDate, DateFormat.ShortDate), FormatDateTime(issueDate2, DateFormat.ShortDate), FormatNumber(dDaysBetween, 1), FormatNumber(dMonsBetween, 1))
                End If
                issueDate = issueDate2
                partCnt = partCnt2
                tDescrip2 = tDescrip
                tName2 = tName
            Loop
        End If
        ra.Children.Add(tbl)
        doc.Body.Children.Add(ra)
        rdr.Close()
        Dim docPreview As New DALTATOPreview.daltatoPreview
        docPreview.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview)
        docPreview = Nothing
    End Sub

    ''' <summary>
    ''' Writes one row of the twelve-column predictive table: asset over 0-3, part over 4-7, the two
    ''' dates at 8 and 9, days at 10 and months at 11. Each cell is centred, bordered and 10pt.
    ''' </summary>
    Private Sub PredictiveRow(ByVal Doc As C1PrintDocument, ByVal tbl As RenderTable, ByVal tRow As Integer, ByVal AssetName As String, ByVal PartName As String, ByVal Date1 As String, ByVal Date2 As String, ByVal Days As String, ByVal Mons As String)
        RndrCell(tbl, tRow, 0, AssetName, 10, False, "Center", "All")
        tbl.Cells(tRow, 0).SpanCols = 4
        RndrCell(tbl, tRow, 4, PartName, 10, False, "Center", "All")
        tbl.Cells(tRow, 4).SpanCols = 4
        RndrCell(tbl, tRow, 8, Date1, 10, False, "Center", "All")
        RndrCell(tbl, tRow, 9, Date2, 10, False, "Center", "All")
        RndrCell(tbl, tRow, 10, Days, 10, False, "Center", "All")
        RndrCell(tbl, tRow, 11, Mons, 10, False, "Center", "All")
    End Sub
#End Region

End Module
