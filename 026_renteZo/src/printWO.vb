Imports C1.C1Preview
Imports DevExpress.BarCodes
''' <summary>
''' Builds work order forms, the details report and the estimated cost report as C1PrintDocument
''' bodies, then hands each document to daltatoPreview. PrintWO sets IsPM, IsDone and PrintLocation as
''' instance state, and the section builders read them while the document is being built. One
''' instance should therefore build only one document at a time.
''' </summary>
Public Class printWO


    ''' <summary>
    ''' Set by PrintWO from WOType before any section is built. The header, asset and property
    ''' builders read it.
    ''' </summary>
    Dim IsPM As Boolean
    ''' <summary>
    ''' True when the status is Completed or IsStatus was passed. It decides whether the write-in
    ''' areas or the completion sections are printed.
    ''' </summary>
    Dim IsDone As Boolean
    'Default color
    Public PrintColor As Integer = &HFFE6E6FA  'Lavender color, used on all printing
    ''' <summary>
    ''' PrintWO overwrites this from pntLocation in the active option set on every form, so a value
    ''' set from outside does not last.
    ''' </summary>
    Public PrintLocation As Boolean = False

    'This allows calls to this class to specify which elements should be printed on the WO
    Private Const pntLogo As Short = 1          'Company Logo
    ''' <summary>
    ''' These element numbers are looked up with GetElementValue in setPMOpts or setWOOpts, and each
    ''' one gates a single section.
    ''' </summary>
    Private Const pntComments As Short = 2      'Comments
    Private Const pntSafety As Short = 3        'Safety Instructions
    Private Const pntTasks As Short = 4         'Standard Tasks
    Private Const pntProperty As Short = 5      'Property Info
    ''' <summary>
    ''' Gates the blank "record all parts used" boxes. pntPartsNeed gates the stored materials list.
    ''' </summary>
    Private Const pntParts As Short = 6         'Parts Needed
    ''' <summary>
    ''' Gates the blank sign-off boxes.
    ''' </summary>
    Private Const pntDoneInfo As Short = 7      'Value on WO Done Records
    Private Const pntPartsNeed As Short = 8     'Parts Needed
    Private Const pntSteps As Short = 9         ' Steps
    Private Const pntLocation As Short = 12         ' Location
    Private Const pntMeter As Short = 14         'Meter on Equipment record
    'Enumeration method used to output work order to screen, printer, or file
    Public Enum pntAction
        pPreview            'Displays print preview dialog
        pPrintDialog        'Displays print dialog where user selects printer
        pNoDialog           'Sends printout directly to default printer
        pExport             'Converts WO to PDF file
        pSaveTo             'Displays Save As dialog to save WO as PDF file
    End Enum

    ''' <summary>
    ''' Processes the report type and sends the selected work order to the report generating process
    ''' </summary>
    ''' <param name="strMainConn">Main database connect string</param>
    ''' <param name="strWOConnect">Work Order database connect string</param>
    ''' <param name="WO_ID">Record ID of WO to print</param>
    ''' <param name="pAction">Defines the method for outputting the created report</param>
    ''' <param name="SaveFileTo">If SaveTo, this is the complete path and file name</param>
    ''' <param name="IsStatus">Creates a Work Order Status report</param>
    ''' <remarks>If a Status report is being created, the completion sections are included in the report</remarks>
    Public Sub PrintWorkOrder(ByVal strMainConn As String, ByVal strWOConnect As String,
                              ByVal WO_ID As Integer, Optional ByVal pAction As pntAction = pntAction.pPreview, _
                              Optional ByVal SaveFileTo As String = "", Optional ByVal IsStatus As Boolean = False)
        ' Negative IDs return at once; zero is still looked up.
        If WO_ID < 0 Then Exit Sub
        'This sets the work order task ID for the preview form to get when printing
        SaveSetting("MC", "Temp", "MainConnect", strMainConn)
        SaveSetting("MC", "Temp", "WOConnect", strWOConnect)
        My.Settings.Reload()    'the settings take the connections just stored

        Dim strSQL As String = "SELECT * FROM WorkOrders WHERE UniqueID = " & WO_ID.ToString
        'this will get the various task types to include with the record
        GetTaskTypes()
        Dim rdr As OleDb.OleDbDataReader
        Try
            ' If the reader fails to open or returns no rows, the sub returns without a message
            ' and without showing anything.
            rdr = rptOpenReportReader(strSQL, False)   'opens the record based on the SQL string passed to it
            If rdr.HasRows = False Then
                rdr.Close()
                Exit Sub    'if the reader does not have a valid record, then exit
            End If
        Catch exp As Exception  'catch an error in reading the record
            Exit Sub
        End Try

        Dim doc As New C1PrintDocument

        doc.Clear()

        '=== Set the Print Color
        Try
            ' The reader starts before the first row, so Read is needed before any field is
            ' accessed. HasRows was already checked, so this row exists.
            rdr.Read()  'to read the record, it has to be forced into reading the first record
            ' PrintColor has to be set before PrintWO runs, because SectionHeader, WorkOrderAssets
            ' and WOAssetProperty shade their title rows with it.
            PrintColor = TaskColor(rdr("WOType"))
            'creates and prints the header section of the work order report
            PrintWO(doc, rdr, IsStatus)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Print Work Order", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        rdr.Close()

        '=== Define the preview object
        Try
            Dim Preview As New DALTATOPreview.daltatoPreview

            '=== Call the preview routine with the doc and various options selected
            Dim ok As Boolean = Preview.ShowDocument(doc, pAction, SaveFileTo)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Print Work Order")
        End Try

        'Delete the TASK ID variable setting
        Try
            DeleteSetting("MC", "Temp", "MainConnect")
            DeleteSetting("MC", "Temp", "WOConnect")
        Catch ex As Exception
            'nothing needed here. 
        End Try

    End Sub


    '**************************************************************************
    ''Date added: 12/01/2014
    'Purpose: Prints the contents of the selected work order
    '---
    'Parameters:
    ''    doc: instance of the report document object
    ''    rdr: opened data set
    ''    IsStatus: include the completion sections
    '***************************************************************************
    Private Sub PrintWO(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader, Optional ByVal IsStatus As Boolean = False)
        ' With On Error Resume Next, a failing statement is skipped and the next one runs. One bad
        ' field or section leaves only that part out and the rest of the form still prints. Errors
        ' raised here, including those from the section builders, never reach the Catch in
        ' PrintWorkOrder.
        On Error Resume Next
        Dim strFooter As String
        Dim strControl As String = ""

        'Make sure the number of lines printed are set
        '  these refer to the work order based on Model, Engineering and Simple Mode
        Dim SignLines As Short = 3     'Set of how many lines to draw when printing
        Dim PartLines As Short = 3
        Dim StepsLines As Short = 5
        ' Types below 5 take the PM line counts and PM control text, the same types for which
        ' IsPM below is True.
        If rdr("WOType") < 5 Then
            SignLines = setPMSignLines
            PartLines = setPMPartLines
            StepsLines = setPMStepsLines
            strControl = setPMControl
        Else
            SignLines = setWOSignLines
            PartLines = setWOPartLines
            StepsLines = setWOStepsLines
            strControl = setWOControl
        End If
        'This is the task name that would prints in the footer section of the document
        Dim strTask As String = rdr("TaskID")
        doc.Clear()
        '
        If rdr("WOType") > 4 Then   'which type of work order has a completed record.  PM's do not have a completed record
            IsPM = False
        Else
            IsPM = True
        End If
        '==== check to see if the status of the work order is 4 = completed, if so create the report for that Work ORder
        If WOStatus(rdr("Status")) = "Completed" Then
            IsDone = True
        Else
            IsDone = False
        End If
        ' IsStatus forces the completion layout even when the status is not "Completed". With
        ' IsDone set, the write-in parts, steps and sign-off areas are left out and the completion
        ' sections are added at the end.
        If IsStatus Then
            IsDone = True
        End If

        Dim ctbleFooter As New RenderTable

        '=== Set the Default Footer Footer
        strFooter = "Page [PageNo] of [PageCount]"

        ' One footer row holds three cells: task ID on the left, control text in the centre, page
        ' counter on the right.
        RndrCell(ctbleFooter, 0, 0, strTask, 10)
        RndrCell(ctbleFooter, 0, 1, strControl, 10, , "Center")
        RndrCell(ctbleFooter, 0, 2, strFooter, 10, , "Right")

        doc.PageLayout.PageFooter = ctbleFooter
        doc.PageLayout.PageFooter.Style.TextAlignHorz = AlignHorzEnum.Right
        doc.PageLayout.PageFooter.Style.Spacing.Top = "0.5cm"
        doc.PageLayout.PageFooter.Style.Borders.Top = LineDef.Default
        ' These margins are set only for the work order form; the details and estimate reports
        ' keep the document defaults.
        doc.PageLayout.PageSettings.LeftMargin = "1in"
        doc.PageLayout.PageSettings.RightMargin = "1in"
        doc.PageLayout.PageSettings.TopMargin = "1in"
        doc.PageLayout.PageSettings.BottomMargin = "1in"

        'Add the different element of the WO
        WorkOrderHeader(doc, rdr)
        If IsPM = True Then
            ' PrintLocation must be set before WorkOrderScheduling, which reads it to decide
            ' whether the location and priority row is printed.
            PrintLocation = GetElementValue(setPMOpts, pntLocation)
        Else
            PrintLocation = GetElementValue(setWOOpts, pntLocation)
        End If
        WorkOrderScheduling(doc, rdr)
        ' A null AssetID skips both the primary asset and every child asset listed in WOAssets.
        If Not IsDBNull(rdr("AssetID")) Then
            WorkOrderAssets(doc, True, rdr("AssetID"))  'boolean value to check if first asset.  this determines what category is used
            'call function to print child assets 
            PrintPMAssets(doc, rdr("UniqueID"), rdr("AssetID"))
        End If
        If IsPM = True Then
            '========== If PM Task print the unique PM information
            If GetElementValue(setPMOpts, pntSafety) = True Then SafetyInstructions(doc, rdr)
            ' For PMs, pntComments gates the Comments1 text and pntTasks gates the WOInstructions
            ' list. For WOs, pntTasks gates the Comments1 text instead.
            If GetElementValue(setPMOpts, pntComments) = True Then StandardInstructions(doc, rdr)  'if a PM Task
            If GetElementValue(setPMOpts, pntTasks) = True Then PMInstructions(doc, rdr("UniqueID"))
            ' pntPartsNeed gates the stored materials list. pntParts, below, gates the blank
            ' write-in area for parts used.
            If GetElementValue(setPMOpts, pntPartsNeed) = True Then WorkOrderMaterials(doc, rdr("UniqueID"), False)

            '========== Check to see if you are printing a blank report or a completed report
            '==== If blank repoer, then print the area the user can write in
            If GetElementValue(setPMOpts, pntParts) = True And Not IsDone Then RecordParts(doc, PartLines)
            If GetElementValue(setPMOpts, pntSteps) = True And Not IsDone Then RecordSteps(doc, StepsLines)

            ' pntDoneInfo gates only the blank sign-off boxes, never the filled completion
            ' sections.
            If GetElementValue(setPMOpts, pntDoneInfo) = True And Not IsDone Then WOSignOffs(doc, SignLines)
        Else
            If GetElementValue(setWOOpts, pntSafety) = True Then SafetyInstructions(doc, rdr)
            If GetElementValue(setWOOpts, pntTasks) = True Then StandardInstructions(doc, rdr)
            If GetElementValue(setWOOpts, pntPartsNeed) = True Then WorkOrderMaterials(doc, rdr("UniqueID"), False)
            If GetElementValue(setWOOpts, pntParts) = True And Not IsDone Then RecordParts(doc, PartLines)
            If GetElementValue(setWOOpts, pntSteps) = True And Not IsDone Then RecordSteps(doc, StepsLines)
            If GetElementValue(setWOOpts, pntDoneInfo) = True And Not IsDone Then WOSignOffs(doc, SignLines)

        End If

        ' The completion sections are added last so they close the form.
        If IsDone = True Then
            CompletionandDelays(doc, rdr)
            WorkOrderCompletion(doc, rdr)
        End If
    End Sub

    '******************************************************************
    ''Date: 9/10/2016
    'Purpose: create a simple RenderCell for entry in a RenderTable
    '---
    'Parameters:
    ''    ctable: RenderTable to add cell to
    ''    cRow: Numeric value for the row the cell will be on
    ''    cCol: Numeric value for the column the cell will be on
    ''    cText: text to include in the cell
    ''    cSize: Font size of the cell text
    ''    cBold: True or False
    ''    cAlign: Default left, values(Left, Right, Center, Justify)
    ''    cBorder: default none, Values (none, top, bottom, all)
    '******************************************************************
    Private Sub RndrCell(ByVal ctble As RenderTable, ByVal cRow As Integer, ByVal cCol As Integer, _
                         Optional ByVal cText As String = "", Optional ByVal cSize As Integer = 10, _
                         Optional ByVal cBold As Boolean = False, Optional ByVal cAlign As String = "Left", _
                         Optional ByVal cBorder As String = "None")
        Dim tblecell As TableCell
        tblecell = ctble.Cells(cRow, cCol)
        ' Blank or whitespace text leaves whatever text the cell already holds.
        If Not Trim(cText) = "" Then tblecell.Text = cText
        tblecell.Style.FontSize = cSize
        tblecell.Style.FontBold = cBold

        ' Matching is case-sensitive. An unlisted alignment or border value leaves that style
        ' unchanged.
        Select Case cAlign
            Case "Left"
                tblecell.Style.TextAlignHorz = AlignHorzEnum.Left
            Case "Right"
                tblecell.Style.TextAlignHorz = AlignHorzEnum.Right
            Case "Center"
                tblecell.Style.TextAlignHorz = AlignHorzEnum.Center
            Case "Justify"
                tblecell.Style.TextAlignHorz = AlignHorzEnum.Justify
        End Select
        '=== Set the border
        Select Case cBorder
            Case "Top"
                tblecell.Style.Borders.Top = New LineDef("1pt", Color.Black)
            Case "Bottom"
                tblecell.Style.Borders.Bottom = New LineDef("1pt", Color.Black)
            Case "All"
                tblecell.Style.Borders.All = New LineDef("1pt", Color.Black)
            Case "Left"
                tblecell.Style.Borders.Left = New LineDef("1pt", Color.Black)
            Case "Right"
                tblecell.Style.Borders.Right = New LineDef("1pt", Color.Black)

        End Select

    End Sub

    '*******************************************************************************************
    ''Date added: 12/01/2014
    'Purpose: Generates Work Order Header based on the element set defined in SetWOElements
    '   this element is set by the user through the options tab of the Work Order manager
    Private Sub WorkOrderHeader(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)
        Dim areaHdr As New RenderArea
        Dim Stretch As New ImageAlign
        Stretch.KeepAspectRatio = False
        Stretch.StretchHorz = True
        Stretch.StretchVert = True

        Dim prgph As RenderParagraph
        Dim table As New RenderTable
        'Is Image to be Printed

        If IsPM = True And GetElementValue(setPMOpts, pntLogo) = True Or _
            IsPM = False And GetElementValue(setWOOpts, pntLogo) = True Then
            Try
                ' CompanyLogo returns Nothing when MainSettings has no rows, and the cell is then
                ' left without an image.
                table.Cells(0, 0).Image = CompanyLogo()
                ' The logo spans rows 0-2, so the company block and the barcode row sit beside it.
                table.Cells(0, 0).SpanRows = 3
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Work Order Header Image", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        End If
        ' Company name and address, with the phone and fax line omitted.
        table.Cells(0, 1).Text = CompanyInformation(False, False, True)
        table.Cells(0, 1).Style.FontSize = 12
        ' The company block covers columns 1-3 across rows 0-2.
        table.Cells(0, 1).SpanCols = 3
        table.Cells(0, 1).SpanRows = 3
        table.Cells(0, 1).Style.TextAlignVert = AlignVertEnum.Center
        table.Cells(0, 1).Style.TextColor = Color.Black
        'Setting up the Work Order number and adding it to the header
        table.Cells(0, 5).Style.TextAlignHorz = AlignHorzEnum.Left
        table.Cells(0, 5).Text = "Work Order" & vbCrLf + rdr("TaskID")
        table.Cells(0, 5).Style.FontSize = 16
        table.Cells(0, 5).Style.TextColor = Color.Red
        table.Cells(0, 5).Style.TextAlignVert = AlignVertEnum.Top
        table.Cells(0, 5).Style.TextAlignHorz = AlignHorzEnum.Right
        ' The work order number covers columns 5-6 on rows 0-1, and the barcode sits under it at
        ' row 2, column 6.
        table.Cells(0, 5).SpanCols = 2
        table.Cells(0, 5).SpanRows = 2
        table.Cells(2, 6).Style.TextAlignVert = AlignVertEnum.Top
        table.Cells(2, 6).Style.TextAlignHorz = AlignHorzEnum.Right
        ' CStr is needed because TaskID comes back as Object and WOBarCode takes a String.
        table.Cells(2, 6).Image = WOBarCode(CStr(rdr("TaskID")))
        areaHdr.Children.Add(table)

        prgph = New RenderParagraph
        Dim fntBold As New Font(prgph.Style.Font, FontStyle.Bold)
        Dim fntNormal As New Font(prgph.Style.Font, FontStyle.Regular)

        prgph.Content.AddText("Subject: ", fntNormal, Color.Black)
        Dim Subject As String = rdr("Subject") & vbCrLf
        prgph.Content.AddText(Subject, fntBold, Color.Black)

        Dim TaskName As String = TaskType(rdr("WOType"))
        prgph.Content.AddText("Work Order Type: ", fntNormal, Color.Black)
        prgph.Content.AddText(TaskName, fntBold, Color.Black)
        prgph.Content.AddText(vbCrLf)

        Dim Status As String = WOStatus(rdr("Status"))

        prgph.Content.AddText("Current Status: ", fntNormal)
        prgph.Content.AddText(Status, fntBold)
        areaHdr.Children.Add(prgph)

        doc.Body.Children.Add(areaHdr)
    End Sub

    '*******************************************************************************************
    ''Date added: 12/01/2014
    'Purpose: Generates a Work Order Header with fixed company information
    Private Sub WorkOrderHeader2(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)
        Dim areaHdr As New RenderArea
        Dim Stretch As New ImageAlign
        Stretch.KeepAspectRatio = False
        Stretch.StretchHorz = True
        Stretch.StretchVert = True

        Dim prgph As RenderParagraph
        Dim table As New RenderTable
        'Is Image to be Printed
        If IsPM = True And GetElementValue(setPMOpts, pntLogo) = True Or _
            IsPM = False And GetElementValue(setWOOpts, pntLogo) = True Then
            Try
                Dim pic As Image = Image.FromFile("c:\_Icons_Win7\UserLogo.png")
                table.Cells(0, 0).Image = pic
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Work Order Header Image", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        End If
        'Setup COmpany Name and add it to the header
        table.Cells(0, 1).Text = "ABC Maintenance Company" & vbCrLf & "12345 Main Street" & vbCrLf & "West Side, CA 90206"
        table.Cells(0, 1).Style.FontSize = 12
        table.Cells(0, 1).SpanCols = 3
        table.Cells(0, 1).Style.TextAlignVert = AlignVertEnum.Center
        table.Cells(0, 1).Style.TextColor = Color.Black
        'Setting up the Work Order number and adding it to the header
        table.Cells(0, 5).Style.TextAlignHorz = AlignHorzEnum.Left
        table.Cells(0, 5).Text = "Work Order" & vbCrLf + rdr("TaskID")
        table.Cells(0, 5).Style.FontSize = 16
        table.Cells(0, 5).Style.TextColor = Color.Red
        table.Cells(0, 5).Style.TextAlignVert = AlignVertEnum.Top
        table.Cells(0, 5).Style.TextAlignHorz = AlignHorzEnum.Right
        table.Cells(0, 5).SpanCols = 2
        areaHdr.Children.Add(table)

        prgph = New RenderParagraph
        Dim fntBold As New Font(prgph.Style.Font, FontStyle.Bold)
        Dim fntNormal As New Font(prgph.Style.Font, FontStyle.Regular)

        prgph.Content.AddText("Subject: ", fntNormal, Color.Black)
        Dim Subject As String = rdr("Subject") & vbCrLf
        prgph.Content.AddText(Subject, fntBold, Color.Black)

        Dim TaskName As String = TaskType(rdr("WOType"))
        prgph.Content.AddText("Work Order Type: ", fntNormal, Color.Black)
        prgph.Content.AddText(TaskName, fntBold, Color.Black)
        prgph.Content.AddText(vbCrLf)
        Dim Status As String = WOStatus(rdr("Status"))

        prgph.Content.AddText("Current Status: ", fntNormal)
        prgph.Content.AddText(Status, fntBold)
        areaHdr.Children.Add(prgph)

        doc.Body.Children.Add(areaHdr)
    End Sub

    '*******************************************************************************************
    ''Date added: 12/01/2014
    'Purpose: Generates Work Order Scheduling 
    Private Sub WorkOrderScheduling(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)
        Dim areaSchdl As New RenderArea
        Dim table As New RenderTable

        'Set up Scheduling Section
        Dim Priority As String
        Dim RequestBy As String
        Dim DateReq As String
        Dim Classification As String
        Dim Location As String

        Dim schedStart As String
        If Not IsDBNull(rdr("StartDate")) Then
            schedStart = FormatDateTime(rdr("StartDate"), DateFormat.ShortDate)
        Else
            schedStart = " "
        End If
        ' If only StartTime is set, the cell shows the time after the placeholder space and the
        ' joining space.
        If Not IsDBNull(rdr("StartTime")) Then
            schedStart += " " + rdr("StartTime")
        End If
        Dim schedEnd As String
        If Not IsDBNull(rdr("EndDate")) Then
            schedEnd = FormatDateTime(rdr("EndDate"), DateFormat.ShortDate)
        Else
            schedEnd = " "
        End If
        If Not IsDBNull(rdr("EndTime")) Then
            schedEnd += " " + rdr("EndTime")
        End If

        RequestBy = " "
        If Not IsDBNull(rdr("Requester")) Then
            RequestBy = rdr("Requester")
        End If
        DateReq = " "

        If Not IsDBNull(rdr("DateCreated")) Then
            DateReq = rdr("DateCreated")
        End If

        Classification = " "
        If Not IsDBNull(rdr("Classification")) Then
            Classification = rdr("Classification")
        End If

        Location = " "
        If Not IsDBNull(rdr("Location")) Then
            Location = rdr("Location")
        End If

        Priority = " "
        If Not IsDBNull(rdr("Priority")) Then
            Dim WOPriority As Object = rdr("Priority")
            ' 0 prints as Urgent, 1 as High and 3 as Low; 2 and any other value print as Normal. A
            ' null Priority leaves the cell blank.
            If WOPriority = 0 Then
                Priority = "Urgent"
            ElseIf WOPriority = 1 Then
                Priority = "High"
            ElseIf WOPriority = 3 Then
                Priority = "Low"
            Else : Priority = "Normal"
            End If
        End If

        '==== Insert a new row in the table.  set the header to True (repeat the header row at the top of each page)
        table.Rows.Insert(0, 1)
        ' PageHeader repeats row 0 at the top of each page when the table breaks across pages.
        table.RowGroups(0, 1).PageHeader = True
        table.Cells(0, 0).SpanCols = 6
        table.Cells(0, 0).Text = "SCHEDULING AND DETAILS"
        table.Cells(0, 0).Style.FontBold = True
        table.Cells(0, 0).Style.TextAlignHorz = AlignHorzEnum.Center
        ' TaskColor returns an ARGB integer, so FromArgb gives the same shade that PrintColor
        ' holds for this type.
        table.Cells(0, 0).Style.BackColor = Color.FromArgb(TaskColor(rdr("WOType")))
        '==== Row 1
        table.Cells(1, 0).Text = "Scheduled Start:"
        table.Cells(1, 0).Style.FontSize = 8
        table.Cells(1, 1).SpanCols = 2
        table.Cells(1, 1).Text = schedStart
        table.Cells(1, 1).Style.FontSize = 10
        table.Cells(1, 3).Text = "Requested By:"
        table.Cells(1, 3).Style.FontSize = 8
        table.Cells(1, 4).SpanCols = 2
        table.Cells(1, 4).Text = RequestBy
        table.Cells(1, 4).Style.FontSize = 10

        '==== Row 2
        table.Cells(2, 0).Text = "Scheduled End:"
        table.Cells(2, 0).Style.FontSize = 8
        table.Cells(2, 1).SpanCols = 2
        table.Cells(2, 1).Text = schedEnd
        table.Cells(2, 1).Style.FontSize = 10
        table.Cells(2, 3).Text = "Date Requested:"
        table.Cells(2, 3).Style.FontSize = 8
        table.Cells(2, 4).SpanCols = 2
        table.Cells(2, 4).Text = DateReq
        table.Cells(2, 4).Style.FontSize = 10

        '==== Row 3
        table.Cells(3, 0).Text = "Classification:"
        table.Cells(3, 0).Style.FontSize = 8
        table.Cells(3, 1).SpanCols = 2
        table.Cells(3, 1).Text = Classification
        table.Cells(3, 1).Style.FontSize = 10

        Dim dt As String = ""

        '==== Find out if downtime is blank
        If Not IsDBNull(rdr("EstDownTime")) Then dt = TimeToString(rdr("EstDownTime"))
        table.Cells(3, 3).Text = "Est Down Time:"
        table.Cells(3, 3).Style.FontSize = 8
        table.Cells(3, 4).SpanCols = 2
        table.Cells(3, 4).Text = dt
        table.Cells(3, 4).Style.FontSize = 10
        ' Because the location row is optional, later rows are placed by rwN. Work Assignments
        ' lands on row 4 without the location row and on row 5 with it, and the user fields go one
        ' row below that.
        Dim rwN As Integer = 4

        If PrintLocation = True Then
            table.Cells(rwN, 0).Text = "Work Location:"
            table.Cells(rwN, 0).Style.FontSize = 8
            table.Cells(rwN, 1).SpanCols = 2
            table.Cells(rwN, 1).Text = Location
            table.Cells(rwN, 1).Style.FontSize = 10
            table.Cells(rwN, 3).Text = "Work Priority:"
            table.Cells(rwN, 3).Style.FontSize = 8
            table.Cells(rwN, 4).SpanCols = 2
            table.Cells(rwN, 4).Text = Priority
            table.Cells(rwN, 4).Style.FontSize = 10
            rwN += 1
        End If

        table.Cells(rwN, 0).Text = "Work Assignments:"
        table.Cells(rwN, 0).Style.FontSize = 8
        table.Cells(rwN, 1).SpanCols = 5
        table.Cells(rwN, 1).Text = WorkAssignments(rdr)
        table.Cells(rwN, 1).Style.FontSize = 10

        '==== If Using User Fields, then print values
        If setUseUser = True Then
            rwN += 1
            If Not IsDBNull(rdr("UserCap1")) Then
                table.Cells(rwN, 0).Text = rdr("UserCap1") + ":"
            Else
                table.Cells(rwN, 0).Text = "User Field 1:"
            End If
            table.Cells(rwN, 0).Style.FontSize = 8
            table.Cells(rwN, 1).SpanCols = 2
            If Not IsDBNull(rdr("UserVal1")) Then
                table.Cells(rwN, 1).Text = rdr("UserVal1")
            End If
            table.Cells(rwN, 1).Style.FontSize = 10
            If Not IsDBNull(rdr("UserCap2")) Then
                table.Cells(rwN, 3).Text = rdr("UserCap2") + ":"
            Else
                table.Cells(rwN, 3).Text = "User Field 2:"
            End If

            table.Cells(rwN, 3).Style.FontSize = 8
            table.Cells(rwN, 4).SpanCols = 2
            If Not IsDBNull(rdr("UserVal2")) Then
                table.Cells(rwN, 4).Text = rdr("UserVal2")
            End If
            table.Cells(rwN, 4).Style.FontSize = 10
        End If

        areaSchdl.Children.Add(table)
        doc.Body.Children.Add(areaSchdl)
    End Sub

    '************************************************************************************
    ''Date: 12/19/2014
    'Purpose: to return a string of the employees assigned to the work order
    Private Function WorkAssignments(ByVal rdr As OleDb.OleDbDataReader) As String
        ' The first append trims away the starting space, so the result is " " only when all three
        ' assignments are null. Two names give "A - B". If Assign1 is null and Assign2 is set, the
        ' text starts with " - ".
        WorkAssignments = " "
        If Not IsDBNull(rdr("Assign1")) Then WorkAssignments = Trim(WorkAssignments) & EmployeeName(rdr("Assign1"))
        If Not IsDBNull(rdr("Assign2")) Then WorkAssignments = Trim(WorkAssignments) & " - " & EmployeeName(rdr("Assign2"))
        If Not IsDBNull(rdr("Assign3")) Then WorkAssignments = Trim(WorkAssignments) & " - " & EmployeeName(rdr("Assign3"))

    End Function

    '******************************************************************************
    ''Date: 04/08/15
    ''Purpose: find any child assets to a parent PM and print record
    ' this only comes in with PM's not Work Orders
    Private Sub PrintPMAssets(ByVal doc As C1PrintDocument, ByVal TaskID As Integer, ByVal PrimID As Integer)
        ' Zero and negative IDs return at once.
        If TaskID < 1 Then Exit Sub 'if there is no Work ID.
        '==== Define the sql search string
        Dim strSQL As String = "SELECT * FROM WOAssets WHERE WorkID = " & TaskID.ToString _
            & " ORDER BY AssetName"
        '==== Open the record data set
        Dim areaAsset As New RenderArea
        Dim rTxt As New RenderRichText
        Dim ErrMsg As String = ""
        Dim rdr As OleDb.OleDbDataReader

        'open the record reader to the WO Assset database
        Try
            ' The query orders by AssetName, so child assets print alphabetically.
            rdr = WODataReader(strSQL)
            If rdr.HasRows = False Then
                rdr.Close()
                Exit Sub    'if no record then go to exit
            End If

        Catch exp As Exception  'error opening reader
            Exit Sub
        End Try

        'create each row for each child asset
        Try

            While rdr.Read 'if there is a record then read and process it
                'only print child assets if they aren't the primary asset
                If rdr("AssetID") <> PrimID Then WorkOrderAssets(doc, False, rdr("AssetID"))
            End While
            doc.Body.Children.Add(areaAsset)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Print PM Assets", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        rdr.Close()


    End Sub


    '*******************************************************************************************
    ''Date added: 12/01/2014
    '   been modified several times.  last changes April 2016
    'Purpose: Define the asset associated with the Work Order
    '   this updates both the Work Order and PM
    Private Sub WorkOrderAssets(ByVal doc As C1PrintDocument, ByVal IsPrimary As Boolean, ByVal Assetid As Integer)
        ' Negative IDs return at once, and an ID with no Equipment row prints nothing.
        If Assetid < 0 Then Exit Sub
        '=== Set up equipment section.  this process gets all the needed fields from the equipment table.  the fields not needed are not assigned in this section
        Dim areaAsset As New RenderArea
        Dim strSQL As String = "SELECT * FROM Equipment WHERE EquipID = " & Assetid.ToString

        'read in the various records and load into string fields .  this allows the presence of null values to be taken care of
        Dim rdr As OleDb.OleDbDataReader
        Try
            rdr = rptOpenMainReader(strSQL)
            If rdr.HasRows = False Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception

            Exit Sub
        End Try
        ' Nulls become empty strings here, so the table cells below never receive DBNull.
        Dim Equip As String = ""
        Dim ReferenceID As String = ""
        Dim SerialNo As String = ""
        Dim Location As String = ""
        Dim Building As String = ""
        Dim Room As String = ""
        Dim propID As Integer = -1     'store the ID of the property used by equipment
        Dim Manufact As String = ""
        Dim Model As String = ""

        Try
            rdr.Read()
            'This is the ID number of the Property/Facility where located
            If Not IsDBNull(rdr("PropertyID")) And IsPrimary = True Then propID = rdr("PropertyID")
            If Not IsDBNull(rdr("Description")) Then Equip = rdr("Description")
            If Not IsDBNull(rdr("Reference")) Then ReferenceID = rdr("Reference")
            If Not IsDBNull(rdr("SerialNo")) Then SerialNo = rdr("SerialNo")
            If Not IsDBNull(rdr("Location")) Then Location = rdr("Location")
            If Not IsDBNull(rdr("Building")) Then Building = rdr("Building")
            If Not IsDBNull(rdr("Room")) Then Room = rdr("Room")
            If Not IsDBNull(rdr("Manufacturer")) Then Manufact = rdr("Manufacturer")
            If Not IsDBNull(rdr("ModelNo")) Then Model = rdr("ModelNo")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Print Equipment", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        rdr.Close()        'and close the reader

        '===================================================================
        '===== Define and Generate Asset Table Section
        Dim table As New RenderTable
        '==== Set up table with two columns and add to area.

        table.Rows.Insert(0, 1)
        table.RowGroups(0, 1).PageHeader = True
        table.Cells(0, 0).SpanCols = 6
        If IsPrimary = True Then
            table.Cells(0, 0).Text = "PRIMARY ASSET: " & UCase(Equip)
        Else
            table.Cells(0, 0).Text = "ASSET: " & UCase(Equip)
        End If

        table.Cells(0, 0).Style.FontBold = True
        table.Cells(0, 0).Style.TextAlignHorz = AlignHorzEnum.Center
        table.Cells(0, 0).Style.BackColor = Color.FromArgb(PrintColor)

        '==== Row 1
        table.Cells(1, 0).Text = "Equipment:"
        table.Cells(1, 0).Style.FontSize = 8
        table.Cells(1, 1).SpanCols = 2
        table.Cells(1, 1).Text = Equip
        table.Cells(1, 1).Style.FontSize = 10
        table.Cells(1, 3).Text = "Location:"
        table.Cells(1, 3).Style.FontSize = 8
        table.Cells(1, 4).SpanCols = 2
        table.Cells(1, 4).Text = Location
        table.Cells(1, 4).Style.FontSize = 10

        '==== Row 2
        table.Cells(2, 0).Text = "Reference ID:"
        table.Cells(2, 0).Style.FontSize = 8
        table.Cells(2, 1).SpanCols = 2
        table.Cells(2, 1).Text = ReferenceID
        table.Cells(2, 1).Style.FontSize = 10
        table.Cells(2, 3).Text = "Building:"
        table.Cells(2, 3).Style.FontSize = 8
        table.Cells(2, 4).SpanCols = 2
        table.Cells(2, 4).Text = Building
        table.Cells(2, 4).Style.FontSize = 10

        '==== Row 3
        table.Cells(3, 0).Text = "Serial No:"
        table.Cells(3, 0).Style.FontSize = 8
        table.Cells(3, 1).SpanCols = 2
        table.Cells(3, 1).Text = SerialNo
        table.Cells(3, 1).Style.FontSize = 10

        table.Cells(3, 3).Text = "Room:"
        table.Cells(3, 3).Style.FontSize = 8
        table.Cells(3, 4).SpanCols = 2
        table.Cells(3, 4).Text = Room
        table.Cells(3, 4).Style.FontSize = 10

        '==== Row 4
        table.Cells(4, 0).Text = "Manufacturer:"
        table.Cells(4, 0).Style.FontSize = 8
        table.Cells(4, 1).SpanCols = 2
        table.Cells(4, 1).Text = Manufact
        table.Cells(4, 1).Style.FontSize = 10
        table.Cells(4, 3).Text = "Model No:"
        table.Cells(4, 3).Style.FontSize = 8
        table.Cells(4, 4).SpanCols = 2
        table.Cells(4, 4).Text = Model
        table.Cells(4, 4).Style.FontSize = 10
        areaAsset.Children.Add(table)

        doc.Body.Children.Add(areaAsset)

        '==== Is there a Property Associated with the
        If propID > -1 And IsPrimary = True Then
            If IsPM = True And GetElementValue(setPMOpts, pntProperty) = True Or _
                IsPM = False And GetElementValue(setWOOpts, pntProperty) = True Then
                WOAssetProperty(doc, propID)
            End If
        End If
    End Sub

    'This routine takes in the unique ID of the property and adds a section for the Property reference in the work order
    '   this is only a Child asset
    Private Sub WOAssetProperty(ByVal doc As C1PrintDocument, ByVal PropID As Integer)
        If PropID < 0 Then Exit Sub
        Dim strSQL As String = "SELECT * FROM Properties WHERE UniqueID = " & PropID.ToString
        Dim Prop As String = "", Adr1 As String = "", Adr2 As String = ""
        Dim City As String = "", State As String = "", Postal As String = "", cntct As String = ""
        Dim cntctTitle As String = "", cntctPhn As String = "", Directions As String = ""
        Dim rdr As OleDb.OleDbDataReader
        Try
            rdr = rptOpenMainReader(strSQL)
            If rdr.HasRows = False Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        Try
            If rdr.HasRows = False Then
                rdr.Close()
                Exit Sub
            End If
            rdr.Read()
            If Not IsDBNull(rdr("Description")) Then Prop = rdr("Description")
            If Not IsDBNull(rdr("Address1")) Then Adr1 = rdr("Address1")
            If Not IsDBNull(rdr("Address2")) Then Adr2 = rdr("Address2")
            If Not IsDBNull(rdr("City")) Then City = rdr("City")
            If Not IsDBNull(rdr("State")) Then State = rdr("State")
            If Not IsDBNull(rdr("PostalCode")) Then Postal = rdr("PostalCode")
            If Not IsDBNull(rdr("ContactName")) Then cntct = rdr("ContactName")
            If Not IsDBNull(rdr("ContactTitle")) Then cntctTitle = rdr("ContactTitle")
            If Not IsDBNull(rdr("ContactPhone")) Then cntctPhn = rdr("ContactPhone")
            If Not IsDBNull(rdr("Directions")) Then Directions = rdr("Directions")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Print Equipment", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        rdr.Close()        'and close the reader

        '===================================================================
        '===== Define and Generate Asset Table Section
        Dim areaAsset As New RenderArea
        Dim table As New RenderTable
        '==== Set up table with two columns and add to area.

        table.Rows.Insert(0, 1)
        table.RowGroups(0, 1).PageHeader = True
        table.Cells(0, 0).SpanCols = 6

        ' The title is fixed because this section is reached only from the primary asset.
        table.Cells(0, 0).Text = "PRIMARY ASSET: PROPERTY OR FACILITY"


        table.Cells(0, 0).Style.FontBold = True
        table.Cells(0, 0).Style.TextAlignHorz = AlignHorzEnum.Center
        table.Cells(0, 0).Style.BackColor = Color.FromArgb(PrintColor)

        '==== Row 1
        table.Cells(1, 0).Text = "Property Name:"
        table.Cells(1, 0).Style.FontSize = 8
        table.Cells(1, 1).SpanCols = 2
        table.Cells(1, 1).Text = Prop
        table.Cells(1, 1).Style.FontSize = 10
        table.Cells(1, 3).Text = "Contact:"
        table.Cells(1, 3).Style.FontSize = 8
        table.Cells(1, 4).SpanCols = 2
        table.Cells(1, 4).Text = cntct
        table.Cells(1, 4).Style.FontSize = 10

        '==== Row 2
        table.Cells(2, 0).Text = "Address 1:"
        table.Cells(2, 0).Style.FontSize = 8
        table.Cells(2, 1).SpanCols = 2
        table.Cells(2, 1).Text = Adr1
        table.Cells(2, 1).Style.FontSize = 10
        table.Cells(2, 3).Text = "Contact Title:"
        table.Cells(2, 3).Style.FontSize = 8
        table.Cells(2, 4).SpanCols = 2
        table.Cells(2, 4).Text = cntctTitle
        table.Cells(2, 4).Style.FontSize = 10

        '==== Row 3
        table.Cells(3, 0).Text = "Address 2:"
        table.Cells(3, 0).Style.FontSize = 8
        table.Cells(3, 1).SpanCols = 2
        table.Cells(3, 1).Text = Adr2
        table.Cells(3, 1).Style.FontSize = 10

        table.Cells(3, 3).Text = "Telephone No:"
        table.Cells(3, 3).Style.FontSize = 8
        table.Cells(3, 4).SpanCols = 2
        table.Cells(3, 4).Text = cntctPhn
        table.Cells(3, 4).Style.FontSize = 10

        '==== Row 4
        table.Cells(4, 0).Text = "City:"
        table.Cells(4, 0).Style.FontSize = 8
        table.Cells(4, 1).SpanCols = 2
        table.Cells(4, 1).Text = City
        table.Cells(4, 1).Style.FontSize = 10
        table.Cells(4, 3).Text = "Region-Postal Code:"
        table.Cells(4, 3).Style.FontSize = 8
        table.Cells(4, 4).SpanCols = 2
        ' When State and Postal are both empty, the cell still prints ", ".
        table.Cells(4, 4).Text = State & ", " & Postal
        table.Cells(4, 4).Style.FontSize = 10
        ' Directions take a full-width row across all six columns, under the address rows.
        table.Cells(5, 0).Text = Directions
        table.Cells(5, 0).Style.FontSize = 8
        table.Cells(5, 0).SpanCols = 6

        areaAsset.Children.Add(table)

        doc.Body.Children.Add(areaAsset)
    End Sub

    '**********************************************************************************
    ''Date: 4/5/2016
    ''Purpose: Adds a section header to document.  used to make more sense in the work order report
    ' just a little isolated to limit the amount of code needed when adding new sections
    ' to a work order
    Private Sub SectionHeader(ByVal doc As C1PrintDocument, ByVal strHeader As String)

        ' Adds a one-row title bar spanning six columns, shaded with PrintColor. The six columns
        ' match the grid used by the section tables that follow it.
        Dim areaAsset As New RenderArea

        Dim table As New RenderTable

        table.Rows.Insert(0, 1)
        table.RowGroups(0, 1).PageHeader = True
        table.Cells(0, 0).SpanCols = 6
        table.Cells(0, 0).Text = strHeader
        table.Cells(0, 0).Style.FontBold = True
        table.Cells(0, 0).Style.TextAlignHorz = AlignHorzEnum.Center
        table.Cells(0, 0).Style.BackColor = Color.FromArgb(PrintColor)

        areaAsset.Children.Add(table)
        doc.Body.Children.Add(areaAsset)


    End Sub

    '*******************************************************************************************
    ''Date added: 12/01/2014
    'Purpose: Generates Safety Instruction section
    Private Sub SafetyInstructions(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)
        Dim AreaComents As New RenderArea
        ' Without a SafetyID, neither the header nor any text is added.
        If IsDBNull(rdr("SafetyID")) Then Exit Sub
        SectionHeader(doc, "SAFETY INSTRUCTIONS")

        Dim tSafety As RenderText
        ' GetInstructions turns the SafetyID into the text that is printed.
        Dim Safety As String = GetInstructions(rdr("SafetyID"))
        tSafety = New RenderText(Safety)
        AreaComents.Children.Add(tSafety)

        doc.Body.Children.Add(AreaComents)

    End Sub

    '***************************************************************************************
    ''date: 3/25/2016
    ''Purpose: Get Work Order instructions From the Database
    Private Sub PMInstructions(ByVal doc As C1PrintDocument, ByVal TaskID As Integer)
        If TaskID < 0 Then Exit Sub
        '==== Define the sql search string
        Dim strSQL As String = "SELECT * FROM WOInstructions WHERE WorkID = " & TaskID.ToString _
            & " ORDER BY Sequence, Title"
        '==== Open the record data set
        Dim AreaComents As New RenderArea
        Dim tSafety As New RenderText

        Dim Safety As String = ""
        Dim rdr As OleDb.OleDbDataReader

        'open the record reader to the WO Assset database
        Try
            rdr = rptOpenReportReader(strSQL, True)
            If rdr.HasRows = False Then
                rdr.Close()
                Exit Sub    'if no record then go to exit
            End If

        Catch ex As Exception  'error opening reader
            Exit Sub
        End Try
        '===== if the reader has a record then print out the section if it hasn't been skipped
        SectionHeader(doc, "WORK INSTRUCTIONS")
        Try
            ' Rows arrive ordered by Sequence, then Title, and each one becomes its own text
            ' block.
            While rdr.Read 'if there is a record then read and process it
                Safety = GetInstructions(rdr("InstructID"))
                'add rich text to render area
                tSafety = New RenderText(Safety)
                AreaComents.Children.Add(tSafety)
            End While
            doc.Body.Children.Add(AreaComents)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Print PM Instructions", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        rdr.Close()
    End Sub

    '*******************************************************************************************
    ''Date added: 12/01/2014
    'Purpose: Generates Comments Details
    Private Sub StandardInstructions(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)

        ' A null Comments1 prints nothing, not even the header.
        If IsDBNull(rdr("Comments1")) Then Exit Sub
        Dim AreaComents As New RenderArea

        If IsPM = True Then
            ' For PMs, the title comes from setComments only when custom titles are on and
            ' setComments is not blank; otherwise it is "COMMENTS". WOs always use "WORK TO BE
            ' PERFORMED".
            If setUseCustom = True And Trim(setComments) <> "" Then
                SectionHeader(doc, setComments)
            Else
                SectionHeader(doc, "COMMENTS")
            End If

        Else
            SectionHeader(doc, "WORK TO BE PERFORMED")
        End If
        Dim RchTxt As New RenderRichText
        Dim Comments1 As String = "  " & vbCrLf
        Dim tComments1 As RenderText

        If Not IsDBNull(rdr("Comments1")) Then Comments1 = rdr("Comments1") + vbCrLf
        Comments1 += " "
        tComments1 = New RenderText(Comments1)

        AreaComents.Children.Add(tComments1)

        doc.Body.Children.Add(AreaComents)
    End Sub

    '*****************************************************************************
    ''Date: 05/08/2018
    ''Purpose: this updates all the place where passed delays were entered into the Work Order
    ''Revisions:
    '*****************************************************************************
    Private Sub CompletionandDelays(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)
        'set up if there is no information about it
        If IsDBNull(rdr("Delays")) Then Exit Sub

        ' This is reached only when Delays is not null, so the header never appears without text
        ' under it.
        SectionHeader(doc, "COMPLETION NOTES AND DELAYS")

        Dim tdelays As RenderText
        Dim RenderDelays As New RenderText
        Dim AreaDelays As New RenderArea
        Dim Delays As String = rdr("Delays")

        tdelays = New RenderText(Delays)

        AreaDelays.Children.Add(tdelays)

        doc.Body.Children.Add(AreaDelays)

    End Sub
    '****************************************************************************
    ''Date Added: 9/12/2016
    ''Purpose: Get Materials needed/used for the work order.  merged from different programs
    Private Sub WorkOrderMaterials(ByVal doc As C1PrintDocument, ByVal TaskID As Integer, _
              Optional ByVal HideBorder As Boolean = False)
        If TaskID < 0 Then Exit Sub
        Dim strPartsSQL As String = "SELECT * FROM WOParts WHERE WorkID = " & TaskID.ToString
        Dim areaParts As New RenderArea
        Dim table As New RenderTable
        'Print Parts Needed
        Dim Hrdr As OleDb.OleDbDataReader
        Try
            Hrdr = rptOpenReportReader(strPartsSQL, True)
            'trying to open the reader to the database
            If Hrdr.HasRows = False Then
                Hrdr.Close()    'if there are no parts records, exit this routine
                Exit Sub
            End If
        Catch ex As Exception   'trapping error if there was a problem
            Exit Sub            'exit if error in opening record
        End Try
        ' The header follows the row check, so a work order with no WOParts rows gets no MATERIALS
        ' title.
        SectionHeader(doc, "MATERIALS")

        Dim sQty As String, sQtyUsed As String
        Dim strDesc As String, PartCost As Double, LineCost As Double
        'insert a row into the table to serve as thead row
        table.Rows.Insert(0, 1)
        table.RowGroups(0, 1).PageHeader = True
        'now add values to the thead row
        table.Cells(0, 0).Text = "Qty Need"
        table.Cells(0, 0).Style.FontSize = 8
        table.Cells(0, 0).Style.TextAlignHorz = AlignHorzEnum.Center
        table.Cells(0, 0).Style.BackColor = Color.LightGray
        table.Cells(0, 1).Text = "Qty Used"
        table.Cells(0, 1).Style.FontSize = 8
        table.Cells(0, 1).Style.TextAlignHorz = AlignHorzEnum.Center
        table.Cells(0, 1).Style.BackColor = Color.LightGray
        table.Cells(0, 2).Text = "Part Description"
        table.Cells(0, 2).Style.FontSize = 8
        table.Cells(0, 2).Style.TextAlignHorz = AlignHorzEnum.Center
        table.Cells(0, 2).Style.BackColor = Color.LightGray
        table.Cells(0, 2).SpanCols = 2
        table.Cells(0, 4).Text = "Unit Price"
        table.Cells(0, 4).Style.FontSize = 8
        table.Cells(0, 4).Style.TextAlignHorz = AlignHorzEnum.Center
        table.Cells(0, 4).Style.BackColor = Color.LightGray
        table.Cells(0, 5).Text = "Total"
        table.Cells(0, 5).Style.FontSize = 8
        table.Cells(0, 5).Style.TextAlignHorz = AlignHorzEnum.Center
        table.Cells(0, 5).Style.BackColor = Color.LightGray

        ' Row 0 is the header row, so data rows start at 1.
        Dim LineNumber As Integer = 0   'number used to track the line print line is on

        'now read in values for each row in the data record
        Try
            While Hrdr.Read  'reads the record even if blank
                LineNumber += 1
                '=== Set the default value to 0
                sQty = ""
                PartCost = 0
                LineCost = 0
                '=== If Qty Needed is not null, then get the value which is a string
                If IsDBNull(Hrdr("QtyNeed")) = False Then sQty = Hrdr("QtyNeed").ToString
                '=== If value is empty, then skip this
                sQtyUsed = ""
                'If there is a quantity used, then return it.
                If IsDBNull(Hrdr("QtyUsed")) = False Then
                    ' A zero or negative QtyUsed leaves the Qty Used cell blank and the line total
                    ' at 0.
                    If Hrdr("QtyUsed") > 0 Then sQtyUsed = Hrdr("QtyUsed").ToString
                End If

                '=== Look up the description details
                strDesc = ""
                If IsDBNull(Hrdr("Description")) = False Then strDesc = Hrdr("Description")

                ' A null PartID leaves the unit price at 0, which prints as currency zero.
                If IsDBNull(Hrdr("PartID")) = False Then PartCost = PartUnitPrice(Hrdr("PartID"))
                ' The line total is QtyUsed times the unit price, and only when both are positive;
                ' QtyNeed never enters it. Example: 3 used at 12.50 gives 37.50.
                If Val(sQtyUsed) > 0 And Val(PartCost) > 0 Then LineCost = Val(sQtyUsed) * Val(PartCost)

                '===== Add cells to the table with relevant information
                table.Cells(LineNumber, 0).Text = sQty
                table.Cells(LineNumber, 0).Style.FontSize = 8
                table.Cells(LineNumber, 0).Style.TextAlignHorz = AlignHorzEnum.Center
                If Val(sQtyUsed) > 0 Then table.Cells(LineNumber, 1).Text = sQtyUsed
                table.Cells(LineNumber, 1).Style.FontSize = 8
                table.Cells(LineNumber, 1).Style.TextAlignHorz = AlignHorzEnum.Center
                table.Cells(LineNumber, 2).Text = strDesc
                table.Cells(LineNumber, 2).Style.FontSize = 8
                table.Cells(LineNumber, 2).Style.TextAlignHorz = AlignHorzEnum.Center
                table.Cells(LineNumber, 2).SpanCols = 2
                table.Cells(LineNumber, 4).Text = FormatCurrency(PartCost)
                table.Cells(LineNumber, 4).Style.FontSize = 8
                table.Cells(LineNumber, 4).Style.TextAlignHorz = AlignHorzEnum.Center
                table.Cells(LineNumber, 5).Text = FormatCurrency(LineCost)
                table.Cells(LineNumber, 5).Style.FontSize = 8
                table.Cells(LineNumber, 5).Style.TextAlignHorz = AlignHorzEnum.Center
                'Hides border around boxes
                If Not HideBorder Then table.Style.GridLines.All = LineDef.Default
            End While
            areaParts.Children.Add(table)
            doc.Body.Children.Add(areaParts)
        Catch Ex As Exception
            MessageBox.Show(Ex.Message, "Print PM Parts", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Hrdr.Close()

    End Sub

    '******************************************************************************
    ''Date: 10/12/16
    ''Purpose: add a blank line for users to manually add parts used
    Private Sub RecordParts(ByVal doc As C1PrintDocument, Optional ByVal NoLines As Short = 3)
        Dim LineNumber As Integer = 0
        Dim ctr As Short = 0
        Dim areaParts As New RenderArea
        'Used as columns to record parts used
        'Section Header
        Dim table As New RenderTable
        SectionHeader(doc, "RECORD ALL PARTS USED")

        ' Each entry uses three table rows holding two boxes of three columns each, so NoLines 3
        ' fills rows 0-8. A value of zero or less still adds the header and an empty table.
        For ctr = 1 To NoLines

            table.Cells(LineNumber, 0).Text = " " & vbCrLf
            table.Cells(LineNumber, 0).SpanCols = 3
            table.Cells(LineNumber, 0).SpanRows = 3
            table.Cells(LineNumber, 0).Text = " "
            table.Cells(LineNumber, 0).Style.FontSize = 14
            table.Cells(LineNumber, 3).Text = " " & vbCrLf
            table.Cells(LineNumber, 3).SpanCols = 3
            table.Cells(LineNumber, 3).SpanRows = 3
            LineNumber += 3

        Next
        'Shows border around boxes
        table.Style.GridLines.All = LineDef.Default
        areaParts.Children.Add(table)

        doc.Body.Children.Add(areaParts)
    End Sub

    '******************************************************************************
    ''Date: 10/12/16
    ''Purpose: add a blank line for WO steps
    Private Sub RecordSteps(ByVal doc As C1PrintDocument, Optional ByVal NoLines As Short = 5)
        Dim LineNumber = 0
        Dim ctr As Short = 0
        Dim areaParts As New RenderArea
        'Used as rows to record steps taken
        'Section Header
        Dim table As New RenderTable
        SectionHeader(doc, "RECORD STEPS TAKEN TO COMPLETE WORK ORDER")

        ' Each step box spans all six columns and three rows, so the default of 5 fills rows 0-14.
        For ctr = 1 To NoLines

            table.Cells(LineNumber, 0).Text = " " & vbCrLf
            table.Cells(LineNumber, 0).SpanCols = 6
            table.Cells(LineNumber, 0).SpanRows = 3
            table.Cells(LineNumber, 0).Text = " "
            table.Cells(LineNumber, 0).Style.FontSize = 14
            LineNumber += 3

        Next
        'Shows border around boxes
        table.Style.GridLines.All = LineDef.Default
        areaParts.Children.Add(table)

        doc.Body.Children.Add(areaParts)
    End Sub

    '******************************************************************************
    ''Date: 10/12/16
    ''Purpose: add the sign off line for the WO
    Private Sub WOSignOffs(ByVal doc As C1PrintDocument, Optional ByVal NoLines As Short = 3)
        Dim LineNumber As Integer = 0
        Dim ctr As Integer = 0
        Dim areaSign As New RenderArea
        'Section Header
        Dim table As New RenderTable
        SectionHeader(doc, "COMPLETION SIGN-OFFS")
        ' Each sign-off uses three rows. The label spans all three, the name box covers columns
        ' 1-3 on the first row, and Date sits in columns 4-5.
        For ctr = 1 To NoLines

            table.Cells(LineNumber, 0).Text = "Completed By:"
            table.Cells(LineNumber, 0).Style.FontSize = 8
            table.Cells(LineNumber, 0).SpanRows = 3
            table.Cells(LineNumber, 1).SpanCols = 3
            table.Cells(LineNumber, 1).Text = " "
            table.Cells(LineNumber, 1).Style.FontSize = 14
            table.Cells(LineNumber, 4).Text = "Date:"
            table.Cells(LineNumber, 4).Style.FontSize = 8
            table.Cells(LineNumber, 5).Text = " "


            LineNumber += 3
        Next
        'Shows border around boxes
        table.Style.GridLines.All = LineDef.Default
        areaSign.Children.Add(table)
        doc.Body.Children.Add(areaSign)
    End Sub

    '*****************************************************************************
    ''Date: 12/13/16
    ''Purpose: To generate the Cost Summary for the work order
    Private Sub WorkOrderCosts(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)
        Dim areaCosts As New RenderArea

        Dim table As New RenderTable
        SectionHeader(doc, "WORK ORDER COST SUMMARY")

        '==== Insert a new row in the table.  set the header to True (repeat the header row at the top of each page)
        table.Rows.Insert(0, 1)
        table.RowGroups(0, 1).PageHeader = True

        table.Cells(0, 0).Text = "Materials"
        table.Cells(0, 1).Text = "Labor"
        table.Cells(0, 2).Text = "Contractors"
        table.Cells(0, 3).Text = "Taxes"
        table.Cells(0, 4).Text = "Others"
        table.Cells(0, 5).Text = "Total"
        For ctr = 0 To 5
            table.Cells(0, ctr).Style.FontSize = 8
            table.Cells(0, ctr).Style.TextAlignHorz = AlignHorzEnum.Center
            table.Cells(0, ctr).Style.BackColor = Color.LightGray
        Next


        ' These are the stored cost fields, and a null leaves its cell blank. Total shows
        ' CostTotal as stored, not a sum of this row.
        If Not IsDBNull(rdr("CostParts")) Then table.Cells(1, 0).Text = FormatNumber(rdr("CostParts"), 2)

        If Not IsDBNull(rdr("CostLabor")) Then table.Cells(1, 1).Text = FormatNumber(rdr("CostLabor"), 2)

        If Not IsDBNull(rdr("CostContractor")) Then table.Cells(1, 2).Text = FormatNumber(rdr("CostContractor"), 2)

        If Not IsDBNull(rdr("CostTaxes")) Then table.Cells(1, 3).Text = FormatNumber(rdr("CostTaxes"), 2)

        If Not IsDBNull(rdr("CostOther")) Then table.Cells(1, 4).Text = FormatNumber(rdr("CostOther"), 2)

        If Not IsDBNull(rdr("CostTotal")) Then table.Cells(1, 5).Text = FormatNumber(rdr("CostTotal"), 2)

        For ctr = 0 To 5
            table.Cells(1, ctr).Style.FontSize = 8
            table.Cells(1, ctr).Style.TextAlignHorz = AlignHorzEnum.Center
        Next

        areaCosts.Children.Add(table)
        doc.Body.Children.Add(areaCosts)

    End Sub

    '***********************************************************************************
    '********************************************************************************************************
    '===============This section is for printing a Work Order using the detailed check box section

    Private Sub WODetailsHeader(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader, _
                                ByVal pntDetails As Boolean)
        '===================== Start to Build the Header File
        Dim areaHdr As New RenderArea
        Dim Stretch As New ImageAlign
        Stretch.KeepAspectRatio = False
        Stretch.StretchHorz = True
        Stretch.StretchVert = True

        Dim prgph As RenderParagraph
        Dim table As RenderTable

        Dim HdrTitle As String = "WORK ORDER - DETAILS"
        ' False selects the estimated-costs title. Neither report built on this header prints a
        ' logo or barcode.
        If Not pntDetails Then HdrTitle = "WORK ORDER - ESTIMATED COSTS"

        table = New RenderTable
        table.Cells(0, 0).Text = HdrTitle
        table.Cells(0, 0).Style.FontSize = 16
        table.Cells(0, 0).SpanCols = 5
        table.Cells(0, 0).Style.TextAlignVert = AlignVertEnum.Center
        table.Cells(0, 0).Style.TextColor = Color.Blue
        table.Cells(0, 0).Style.TextAlignHorz = AlignHorzEnum.Left

        table.Cells(0, 5).Text = "Work Order" & vbCrLf + rdr("TaskID")
        table.Cells(0, 5).Style.FontSize = 16
        table.Cells(0, 5).Style.TextColor = Color.Red
        table.Cells(0, 5).Style.TextAlignVert = AlignVertEnum.Top
        table.Cells(0, 5).Style.TextAlignHorz = AlignHorzEnum.Right
        table.Cells(0, 5).SpanCols = 2
        areaHdr.Children.Add(table)

        prgph = New RenderParagraph
        Dim fntBold As New Font(prgph.Style.Font, FontStyle.Bold)
        Dim fntNormal As New Font(prgph.Style.Font, FontStyle.Regular)

        prgph.Content.AddText("Subject: ", fntNormal, Color.Black)
        Dim Subject As String = rdr("Subject") & vbCrLf
        prgph.Content.AddText(Subject, fntBold, Color.Black)

        Dim TaskName As String = TaskType(rdr("WOType"))
        prgph.Content.AddText("Work Order Type: ", fntNormal, Color.Black)
        prgph.Content.AddText(TaskName, fntBold, Color.Black)
        prgph.Content.AddText(vbCrLf)
        Dim Status As String = WOStatus(rdr("Status"))

        prgph.Content.AddText("Current Status: ", fntNormal)
        prgph.Content.AddText(Status, fntBold)
        areaHdr.Children.Add(prgph)

        doc.Body.Children.Add(areaHdr)

    End Sub

    '***********************************************************************************
    ''note: this is outside of the normal workorder reports
    'Purpose: Prints the contents of the selected work order details
    '
    '---
    'Parameters:
    ''    TaskID: Record ID of the work order
    ''    strMainConn: Main database connect string
    ''    strWOConnect: Work Order database connect string
    '************************************************************************************
    Public Sub rptWODetails(ByVal TaskID As Integer, ByVal strMainConn As String, ByVal strWOConnect As String)
        ' The connection strings are stored the same way as in PrintWorkOrder, before the ID
        ' check, and are not removed in this sub.
        SaveSetting("MC", "Temp", "MainConnect", strMainConn)
        SaveSetting("MC", "Temp", "WOConnect", strWOConnect)
        My.Settings.Reload()    'the settings take the connections just stored
        If TaskID < 0 Then Exit Sub
        Dim sSQL As String = "SELECT * FROM WorkOrders WHERE UniqueID = " & TaskID.ToString
        Dim rdr As OleDb.OleDbDataReader
        Try
            rdr = rptOpenReportReader(sSQL, False)
            If rdr.HasRows = False Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception

            Exit Sub
        End Try

        Dim doc As New C1PrintDocument
        doc.Clear()

        ' StartDoc and EndDoc bracket the body, and Reflow recomputes the layout so [PageCount]
        ' matches the final page count.
        doc.StartDoc()

        '==== Set the Footer
        doc.PageLayout.PageFooter = New RenderText("Page [PageNo] of [PageCount]")
        doc.PageLayout.PageFooter.Style.TextAlignHorz = AlignHorzEnum.Right
        doc.PageLayout.PageFooter.Style.Spacing.Top = "0.5cm"
        doc.PageLayout.PageFooter.Style.Borders.Top = LineDef.Default

        Try
            rdr.Read()
            WODetailsHeader(doc, rdr, True)
            WorkOrderScheduling(doc, rdr)
            ' The completion section is always included here, whatever the status of the work
            ' order.
            WorkOrderCompletion(doc, rdr)
            WorkOrderLabor(doc, TaskID, True)                   'add labor list
            WorkOrderMaterials(doc, TaskID, True)        'Add the parts needed and used to the report
            WorkOrderCosts(doc, rdr)    'add the cost summary
            CompletionandDelays(doc, rdr)
            ' TaskID is passed as text because PrintAudit builds its SQL by concatenation.
            PrintAudit(TaskID.ToString, doc)
            doc.EndDoc()
            doc.Reflow()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Print Work Order Details", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        rdr.Close()
        '=== Now display the doc
        Dim Preview As New DALTATOPreview.daltatoPreview
        ' This report always opens in preview and ignores the pntAction choices.
        Preview.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
        Preview = Nothing
    End Sub

    '************************************************************************************
    ''Date: 3/23/18 changed code to use the OleReader rtn instead of call to DB unit
    ''Purpose: add labor used or needed to the WO report. Merge of a couple of different reports
    'Parameters: doc,TaskID, user option to hide boxes
    Private Sub WorkOrderLabor(ByVal doc As C1PrintDocument, ByVal TaskID As Integer, _
                 Optional ByVal HideBorder As Boolean = False)

        If TaskID < 0 Then Exit Sub
        Dim sSQL As String = "SELECT * FROM WOLabor WHERE WorkID = " & TaskID.ToString
        Dim areaLbr As New RenderArea
        Dim table As New RenderTable
        Dim rdr As OleDb.OleDbDataReader
        Try
            rdr = rptOpenReportReader(sSQL, True)
            'trying to open the reader to the dataset
            If rdr.HasRows = False Then
                rdr.Close()    'if there are no labor records then we are done.
                Exit Sub
            End If
        Catch ex As Exception   'trapping error if there was a problem
            Exit Sub            'exit if error in opening record
        End Try
        SectionHeader(doc, "LABOR")
        '============== Set up row for headers on the table
        Dim EmpName As String
        Dim Hours As String, HoursUsed As String
        'insert a row into the table to serve as thead row
        table.Rows.Insert(0, 1)
        table.RowGroups(0, 1).PageHeader = True
        'now add values to the thead row
        table.Cells(0, 0).Text = "Estimated"
        table.Cells(0, 0).Style.FontSize = 8
        table.Cells(0, 0).Style.TextAlignHorz = AlignHorzEnum.Center
        table.Cells(0, 0).Style.BackColor = Color.LightGray
        table.Cells(0, 1).Text = "Worked"
        table.Cells(0, 1).Style.FontSize = 8
        table.Cells(0, 1).Style.TextAlignHorz = AlignHorzEnum.Center
        table.Cells(0, 1).Style.BackColor = Color.LightGray

        table.Cells(0, 2).Text = "Mechanic"
        table.Cells(0, 2).Style.FontSize = 8
        table.Cells(0, 2).Style.TextAlignHorz = AlignHorzEnum.Center
        table.Cells(0, 2).Style.BackColor = Color.LightGray
        table.Cells(0, 2).SpanCols = 2
        table.Cells(0, 4).Text = "Total"
        table.Cells(0, 4).Style.FontSize = 8
        table.Cells(0, 4).Style.TextAlignHorz = AlignHorzEnum.Center
        table.Cells(0, 4).Style.BackColor = Color.LightGray
        '============

        Dim LineNumber As Integer = 0   'record number

        'now read in values for each row in the data record
        Try
            If rdr.HasRows Then
                While rdr.Read   'reads the items.  if there are no records then the read command is skipped
                    LineNumber += 1
                    Hours = ""
                    'check to see that there is a number that can be converted to string
                    If IsDBNull(rdr("HoursNeed")) = False Then
                        Hours = TimeToString(rdr("HoursNeed"))
                    End If
                    HoursUsed = ""
                    If IsDBNull(rdr("HoursWorked")) = False Then
                        'get the number of minutes worked
                        HoursUsed = TimeToString(rdr("HoursWorked"))
                    End If
                    EmpName = ""
                    If IsDBNull(rdr("Mechanic")) = False Then
                        'get the employee's name of the mechanic that worked the time.
                        EmpName = rdr("Mechanic")
                    End If
                    'add results to the table
                    table.Cells(LineNumber, 0).Text = Hours
                    table.Cells(LineNumber, 0).Style.FontSize = 8
                    table.Cells(LineNumber, 0).Style.TextAlignHorz = AlignHorzEnum.Center
                    table.Cells(LineNumber, 1).Text = HoursUsed
                    table.Cells(LineNumber, 1).Style.FontSize = 8
                    table.Cells(LineNumber, 1).Style.TextAlignHorz = AlignHorzEnum.Center
                    table.Cells(LineNumber, 2).Text = EmpName
                    table.Cells(LineNumber, 2).Style.FontSize = 8
                    table.Cells(LineNumber, 2).Style.TextAlignHorz = AlignHorzEnum.Center
                    table.Cells(LineNumber, 2).SpanCols = 2
                    If IsDBNull(rdr("WOLabor")) = False Then
                        ' WOLabor is the row number of this labor entry, so each line opens its
                        ' own connection to price it. A null WOLabor prints "-".
                        table.Cells(LineNumber, 4).Text = FormatCurrency(WOMechanicLabor(rdr("WOLabor"), True), 2)
                    Else
                        table.Cells(LineNumber, 4).Text = "-"
                    End If
                    table.Cells(LineNumber, 4).Style.FontSize = 8
                    table.Cells(LineNumber, 4).Style.TextAlignHorz = AlignHorzEnum.Center
                    'Hides border around boxes
                    If Not HideBorder Then table.Style.GridLines.All = LineDef.Default
                End While
            End If
            '======
            areaLbr.Children.Add(table)
            doc.Body.Children.Add(areaLbr)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Print PM Labor", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        rdr.Close()
    End Sub

    ''' <summary>
    ''' Returns the labor cost of the single WOLabor row numbered RecNo. IsActual selects
    ''' HoursWorked; otherwise HoursNeed is used. It opens its own connection from My.Settings
    ''' rather than using the strings stored by the public entry points. It returns 0 when the
    ''' connection fails, when no row is found, when LaborID is null, when the rate is not positive,
    ''' or when the selected minutes are null or zero.
    ''' </summary>
    Private Function WOMechanicLabor(ByVal RecNo As Integer, Optional ByVal IsActual As Boolean = True) As Double
        WOMechanicLabor = 0
        Dim mSQL As String = "SELECT * FROM WOLabor WHERE WOLabor = " & RecNo.ToString

        'connect to db
        Dim connString As String = My.Settings.MCWorkConnectionString
        Dim rdrConn As New Data.OleDb.OleDbConnection(connString)
        Try
            rdrConn.Open()
        Catch Ex As Exception
            Dim ErrMsg As String = Ex.Message & vbCrLf & vbCrLf & connString
            MessageBox.Show(ErrMsg, "Open Report Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Exit Function
        End Try
        Dim mCmd As New OleDb.OleDbCommand(mSQL, rdrConn)
        Dim rdrWO As OleDb.OleDbDataReader

        Dim LaborCost As Double
        rdrWO = mCmd.ExecuteReader()
        If rdrWO.HasRows Then
            rdrWO.Read()
            If Not IsDBNull(rdrWO("LaborID")) Then
                LaborCost = EmployPayRate(rdrWO("LaborID"))
                If LaborCost > 0 Then
                    ' The pay rate is taken as per hour, while HoursWorked and HoursNeed are
                    ' minutes, so the rate is divided by 60 first. Example: 30.00 per hour becomes
                    ' 0.50 per minute, and 90 minutes worked gives 45.00.
                    LaborCost = LaborCost / 60  'convert $per hour to $per min
                    If IsActual = True Then
                        If Not IsDBNull(rdrWO("HoursWorked")) Then   'find out the number of hours actually worked
                            If rdrWO("HoursWorked") <> 0 Then WOMechanicLabor = rdrWO("HoursWorked") * LaborCost
                        End If
                    Else
                        If Not IsDBNull(rdrWO("HoursNeed")) Then   'find out the number of hours needed.
                            If rdrWO("HoursNeed") <> 0 Then WOMechanicLabor = rdrWO("HoursNeed") * LaborCost
                        End If
                    End If
                End If
            End If
        End If
        rdrWO.Close()
        rdrConn.Close()
    End Function

    Private Sub WorkOrderCompletion(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader)
        Dim ActualLabor As Double

        Dim areaStat As New RenderArea
        Dim table As New RenderTable

        '==== Insert a new row in the table.  set the header to True (repeat the header row at the top of each page)
        table.Rows.Insert(0, 1)
        table.RowGroups(0, 1).PageHeader = True
        table.Cells(0, 0).SpanCols = 6
        table.Cells(0, 0).Text = "COMPLETION INFORMATION"
        table.Cells(0, 0).Style.FontBold = True
        table.Cells(0, 0).Style.TextAlignHorz = AlignHorzEnum.Center
        ' The title uses fixed Lavender rather than PrintColor, so this bar does not follow the
        ' work order type.
        table.Cells(0, 0).Style.BackColor = Color.Lavender

        '==== Row 1, insert the date of completion and the manager approving the completion
        Dim ctr As Short = 1
        ' ctr is the table row. Each row holds a label in column 0, a value over columns 1-2, a
        ' label in column 3 and a value over columns 4-5.
        RndrCell(table, ctr, 0, "Date Completed:", 8)
        If Not IsDBNull(rdr("CompletionDate")) Then
            RndrCell(table, ctr, 1, FormatDateTime(rdr("CompletionDate"), DateFormat.ShortDate), 8)
        Else
            RndrCell(table, ctr, 1, "", 8)
        End If

        table.Cells(ctr, 1).SpanCols = 2
        RndrCell(table, ctr, 3, "Manager:", 8)
        If Not IsDBNull(rdr("ManagerID")) Then
            RndrCell(table, ctr, 4, EmployeeName(rdr("ManagerID")), 8)
        Else
            RndrCell(table, ctr, 4, "", 8)
        End If

        table.Cells(ctr, 4).SpanCols = 2


        '==== Row 2, insert the completed by and I

        ctr = 2
        RndrCell(table, ctr, 0, "Completed By:", 8)
        If Not IsDBNull(rdr("CompletedBy")) Then
            RndrCell(table, ctr, 1, rdr("CompletedBy"), 8)
        Else
            RndrCell(table, ctr, 1, "", 8)
        End If

        table.Cells(ctr, 1).SpanCols = 2
        RndrCell(table, ctr, 3, "Primary Asset:", 8)

        If Not IsDBNull(rdr("AssetName")) Then
            RndrCell(table, ctr, 4, rdr("AssetName"), 8)
        Else
            RndrCell(table, ctr, 4, "", 8)
        End If
        table.Cells(ctr, 4).SpanCols = 2


        '==== Row 3, insert the completed by and I

        ctr = 3
        RndrCell(table, ctr, 0, "Inspected By:", 8)
        If Not IsDBNull(rdr("InspectedBy")) Then
            RndrCell(table, ctr, 1, rdr("InspectedBy"), 8)
        Else
            RndrCell(table, ctr, 1, "", 8)
        End If

        table.Cells(ctr, 1).SpanCols = 2
        RndrCell(table, ctr, 3, "Equipment Meter:", 8)

        If Not IsDBNull(rdr("MeterValue")) Then
            RndrCell(table, ctr, 4, FormatNumber(rdr("MeterValue")), 8)
        Else
            RndrCell(table, ctr, 4, "", 8)
        End If
        table.Cells(ctr, 4).SpanCols = 2

        '==== Row 4, Insert total downtime (actual) and actual labor hours associated with this work order
        ctr = 4

        RndrCell(table, ctr, 0, "Total Down Time:", 8)
        If Not IsDBNull(rdr("ActualDownTime")) Then
            RndrCell(table, ctr, 1, TimeToString(rdr("ActualDownTime")), 8)
        Else
            RndrCell(table, ctr, 1, "", 8)
        End If
        table.Cells(ctr, 1).SpanCols = 2

        RndrCell(table, ctr, 3, "Man Hours Used:", 8)
        'change this to go through the labor record, but make sure you are not counting the hours
        ' for costs.  If tracked separatly then there is no feedback loop into manhours used
        ActualLabor = RptActualManHours(rdr("UniqueID"))
        ' A total of zero shows blank, the same as when there are no labor rows.
        If Not ActualLabor = 0 Then
            RndrCell(table, ctr, 4, TimeToString(ActualLabor), 8)
        Else
            RndrCell(table, ctr, 4, "", 8)
        End If

        table.Cells(ctr, 4).SpanCols = 2

        areaStat.Children.Add(table)
        doc.Body.Children.Add(areaStat)
    End Sub

    ''' <summary>
    ''' Used to quickly add up the manhours used for a work order completion
    ''' </summary>
    ''' <param name="WorkID">Work Order ID number</param>
    ''' <returns>Decimal value or 0 if error</returns>
    ''' <remarks></remarks>
    Private Function RptActualManHours(ByVal WorkID As Integer) As Double
        RptActualManHours = 0.0
        If WorkID < 0 Then Exit Function
        Dim ManHours As Double = 0.0
        Dim rdr As OleDb.OleDbDataReader
        Dim sSQL As String = "SELECT * FROM WOLabor WHERE WorkID = " & WorkID.ToString
        rdr = WODataReader(sSQL)
        If rdr.HasRows Then
            Do While rdr.Read()
                If Not IsDBNull(rdr("HoursWorked")) Then
                    ' HoursWorked is summed in minutes. TimeToString takes an Integer, so a
                    ' fractional total is rounded to whole minutes when shown.
                    ManHours += rdr("HoursWorked")
                End If
            Loop
        End If
        rdr.Close()
        RptActualManHours = ManHours
    End Function
    '******************************************************************************
    '
    '******************************************************************************
    '============ Estimated Report Used for the detailed report.
    '************************************************************************************
    ''Date: 4/4/18
    ''     This is a modified version of the general labor report for the estimated version
    ''Purpose: add labor needed for the WO report, expected for WO
    'Parameters: doc,TaskID, user option to hide boxes
    ''Returns: Total estimated labor cost
    Private Function WorkOrderEstimatedLabor(ByVal doc As C1PrintDocument, ByVal TaskID As Integer, _
    Optional ByVal HideBorder As Boolean = False) As Double
        WorkOrderEstimatedLabor = 0
        Dim ntime As Double = 0

        If TaskID < 0 Then Exit Function
        Dim sSQL As String = "SELECT * FROM WOLabor WHERE WorkID = " & TaskID.ToString
        Dim areaLbr As New RenderArea
        Dim table As New RenderTable
        Dim rdr As OleDb.OleDbDataReader
        Try
            rdr = rptOpenReportReader(sSQL, True)
            'trying to open the reader to the dataset
            If rdr.HasRows = False Then
                rdr.Close()    'if there are no labor records then we are done.
                Exit Function
            End If
        Catch ex As Exception   'trapping error if there was a problem
            Exit Function            'exit if error in opening record
        End Try
        SectionHeader(doc, "ESTIMATED LABOR")

        Dim EmpName As String
        Dim Hours As String, HoursCost As Double
        Dim TotalCosts As Double = 0.0

        'insert a row into the table to serve as thead row
        table.Rows.Insert(0, 1)
        table.RowGroups(0, 1).PageHeader = True
        'now add values to the thead row
        table.Cells(0, 0).Text = "Hours Need"
        table.Cells(0, 0).Style.FontSize = 8
        table.Cells(0, 0).Style.TextAlignHorz = AlignHorzEnum.Center
        table.Cells(0, 0).Style.BackColor = Color.LightGray
        table.Cells(0, 1).Text = "Estimated"
        table.Cells(0, 1).Style.FontSize = 8
        table.Cells(0, 1).Style.TextAlignHorz = AlignHorzEnum.Center
        table.Cells(0, 1).Style.BackColor = Color.LightGray
        table.Cells(0, 2).Text = "Mechanic"
        table.Cells(0, 2).Style.FontSize = 8
        table.Cells(0, 2).Style.TextAlignHorz = AlignHorzEnum.Center
        table.Cells(0, 2).Style.BackColor = Color.LightGray
        table.Cells(0, 2).SpanCols = 5
        '============

        Dim LineNumber As Integer = 0   'record number

        'now read in values for each row in the data record
        Try
            If rdr.HasRows Then
                While rdr.Read       'reads the items.  if there are no records then the read command is skipped
                    HoursCost = 0
                    Hours = ""
                    EmpName = ""
                    ntime = 0
                    ' EmpName and ntime are reset on each row, so a lookup that sets nothing gives
                    ' a cost of 0 instead of reusing the previous row's rate.
                    EmployeeNamePay(rdr("LaborID"), EmpName, ntime)
                    LineNumber += 1
                    If Not IsDBNull(rdr("HoursNeed")) Then   'find out the number of hours needed.
                        Hours = FormatNumber(rdr("HoursNeed"), 1)
                        ' The cost is HoursNeed, in minutes, times the hourly ntime divided by 60.
                        ' Example: 150 with ntime 40 gives 100.00. Rows with a null HoursNeed add 0.
                        If ntime > 0 Then HoursCost = (rdr("HoursNeed") * ntime / 60)
                    End If
                    TotalCosts += HoursCost                 'add the total cost of hours needed.


                    ' When Mechanic is set, it replaces the name returned by the lookup.
                    If Not IsDBNull(rdr("Mechanic")) Then EmpName = rdr("Mechanic")

                    table.Cells(LineNumber, 0).Text = Hours
                    table.Cells(LineNumber, 0).Style.FontSize = 8
                    table.Cells(LineNumber, 0).Style.TextAlignHorz = AlignHorzEnum.Center
                    table.Cells(LineNumber, 1).Text = FormatNumber(HoursCost, 2)
                    table.Cells(LineNumber, 1).Style.FontSize = 8
                    table.Cells(LineNumber, 1).Style.TextAlignHorz = AlignHorzEnum.Center
                    table.Cells(LineNumber, 2).Text = EmpName
                    table.Cells(LineNumber, 2).Style.FontSize = 8
                    table.Cells(LineNumber, 2).Style.TextAlignHorz = AlignHorzEnum.Center
                    table.Cells(LineNumber, 2).SpanCols = 5
                End While
            End If
            ' The total is assigned only after the loop completes, so an error returns 0 and the
            ' cost summary then shows 0.00 for labor.
            WorkOrderEstimatedLabor = TotalCosts
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Print PM Labor", MessageBoxButtons.OK, MessageBoxIcon.Error)
            GoTo RdrExit
        End Try

RdrExit:
        rdr.Close()
        Exit Function
    End Function

    '*******************************************************************************

    '********************************************************************************************************
    'Purpose: generates a work order estimated costs
    'Parameters: passes in the ID of the work order being printed.
    '***********************************************************************************
    Public Sub rptWOEstimatedCosts(ByVal TaskID As Integer)
        If TaskID < 0 Then Exit Sub
        Dim sSQL As String = "SELECT * FROM WorkOrders WHERE UniqueID = " & TaskID.ToString
        Dim rdr As OleDb.OleDbDataReader
        Try
            rdr = rptOpenReportReader(sSQL, False)
            If rdr.HasRows = False Then
                rdr.Close()
                Exit Sub
            End If
        Catch ex As Exception

            Exit Sub
        End Try

        Dim doc As New C1PrintDocument
        doc.Clear()
        Dim LTime As Double = 0    'generate the estimated labor cost
        ' PricePart starts at 0 because WorkOrderEstimatedMaterials adds to it rather than
        ' assigning it.
        Dim PricePart As Double = 0    'generate the estimated material cost
        doc.StartDoc()

        '==== Set the Footer
        doc.PageLayout.PageFooter = New RenderText("Page [PageNo] of [PageCount]")
        doc.PageLayout.PageFooter.Style.TextAlignHorz = AlignHorzEnum.Right
        doc.PageLayout.PageFooter.Style.Spacing.Top = "0.5cm"
        doc.PageLayout.PageFooter.Style.Borders.Top = LineDef.Default

        Try
            rdr.Read()
            WODetailsHeader(doc, rdr, False)
            WorkOrderScheduling(doc, rdr)

            ' Labor and materials run before the cost summary because the summary prints the
            ' totals they return.
            LTime = WorkOrderEstimatedLabor(doc, TaskID, False)              'add labor list
            WorkOrderEstimatedMaterials(doc, TaskID, PricePart, False)        'Add the parts needed to the report
            WorkOrderEstimatedCosts(doc, rdr, LTime, PricePart)         'add the cost summary
            doc.EndDoc()
            doc.Reflow()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Print Work Order Details", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        rdr.Close()
        '=== Now display the doc
        Dim Preview As New DALTATOPreview.daltatoPreview
        Preview.ShowDocument(doc, DALTATOPreview.daltatoPreview.pntAction.pPreview, "")
        Preview = Nothing
    End Sub

    '************************************************************************************
    ''Date: 4/4/18
    ''     This is a modified version of the general materials report for the estimated version
    ''Purpose: add materials needed for the WO report, expected for WO
    'Parameters: doc,TaskID, user option to hide boxes
    ''Returns: total price for parts estimated.  passed by ref
    Private Sub WorkOrderEstimatedMaterials(ByVal doc As C1PrintDocument, ByVal TaskID As Integer, _
        ByRef TotalParts As Double, Optional ByVal HideBorder As Boolean = False)

        If TaskID < 0 Then Exit Sub
        Dim sSQL As String = "SELECT * FROM WOParts WHERE WorkID = " & TaskID.ToString
        Dim areaLbr As New RenderArea
        Dim table As New RenderTable
        'Print Parts Needed
        Dim rdr As OleDb.OleDbDataReader
        Try
            rdr = rptOpenReportReader(sSQL, True)
            'trying to open the reader to the dataset
            If rdr.HasRows = False Then
                rdr.Close()    'if there are no parts records then we are done.
                Exit Sub
            End If
        Catch ex As Exception   'trapping error if there was a problem
            Exit Sub            'exit if error in opening record
        End Try
        SectionHeader(doc, "ESTIMATED MATERIALS")

        Dim QtyNeed As String
        Dim sPartDescription As String
        Dim LineNumber As Integer = 0
        Dim UnitPrice As Double = 0
        Dim LinePrice As Double = 0

        'insert a row into the table to serve as thead row
        table.Rows.Insert(0, 1)
        table.RowGroups(0, 1).PageHeader = True
        'now add values to the thead row
        table.Cells(0, 0).Text = "Qty Need"
        table.Cells(0, 0).Style.FontSize = 8
        table.Cells(0, 0).Style.TextAlignHorz = AlignHorzEnum.Center
        table.Cells(0, 0).Style.BackColor = Color.LightGray
        table.Cells(0, 1).Text = "Estimated"
        table.Cells(0, 1).Style.FontSize = 8
        table.Cells(0, 1).Style.TextAlignHorz = AlignHorzEnum.Center
        table.Cells(0, 1).Style.BackColor = Color.LightGray
        table.Cells(0, 2).Text = "Part Description"
        table.Cells(0, 2).Style.FontSize = 8
        table.Cells(0, 2).Style.TextAlignHorz = AlignHorzEnum.Center
        table.Cells(0, 2).Style.BackColor = Color.LightGray
        table.Cells(0, 2).SpanCols = 5
        '============

        'now read in values for each row in the data record
        Try
            While rdr.Read   'reads the items.  if there are no parts then the read command is skipped
                LineNumber += 1

                '=========== Reset all values
                QtyNeed = ""
                UnitPrice = 0
                LinePrice = 0
                If Not IsDBNull(rdr("QtyNeed")) Then   'find out the quantity needed.
                    QtyNeed = rdr("QtyNeed")
                    UnitPrice = PartUnitPrice(rdr("PartID"))   'finds the paart number and gets the leatest price 
                    ' Example: 4 needed at 2.25 gives 9.00. A unit price of 0 leaves the line at
                    ' 0.
                    If UnitPrice <> 0 Then LinePrice = rdr("QtyNeed") * UnitPrice   'find out the price for that row
                End If
                ' TotalParts is only added to and never reset, so the caller must pass 0. Rows
                ' with a null QtyNeed add 0.
                TotalParts += LinePrice   'this generates the total price for parts needed
                sPartDescription = ""
                If Not IsDBNull(rdr("Description")) Then sPartDescription = rdr("Description")   'part number name

                table.Cells(LineNumber, 0).Text = QtyNeed   'places qty needed in column 0
                table.Cells(LineNumber, 0).Style.FontSize = 8
                table.Cells(LineNumber, 0).Style.TextAlignHorz = AlignHorzEnum.Center
                table.Cells(LineNumber, 1).Text = FormatNumber(LinePrice, 2)    'total cost for line goes into column 1
                table.Cells(LineNumber, 1).Style.FontSize = 8
                table.Cells(LineNumber, 1).Style.TextAlignHorz = AlignHorzEnum.Center
                table.Cells(LineNumber, 2).Text = sPartDescription    ' part description goes into column 2
                table.Cells(LineNumber, 2).Style.FontSize = 8
                table.Cells(LineNumber, 2).Style.TextAlignHorz = AlignHorzEnum.Center
                table.Cells(LineNumber, 2).SpanCols = 5
            End While
            areaLbr.Children.Add(table)
            doc.Body.Children.Add(areaLbr)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Print Parts Estimated Costs", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        rdr.Close()
    End Sub

    Private Sub WorkOrderEstimatedCosts(ByVal doc As C1PrintDocument, ByVal rdr As OleDb.OleDbDataReader, _
        ByVal TotalLabor As Double, ByVal TotalParts As Double)
        Dim areaCosts As New RenderArea

        Dim table As New RenderTable
        Dim ctr As Integer
        Dim EstTotal As Double
        SectionHeader(doc, "ESTIMATED COSTS")

        '==== Insert a new row in the table.  set the header to True (repeat the header row at the top of each page)
        table.Rows.Insert(0, 1)
        table.RowGroups(0, 1).PageHeader = True

        table.Cells(0, 0).Text = "Materials"
        table.Cells(0, 1).Text = "Labor"
        table.Cells(0, 2).Text = "Contractors"
        table.Cells(0, 3).Text = "Taxes"
        table.Cells(0, 4).Text = "Others"
        table.Cells(0, 5).Text = "Total"
        For ctr = 0 To 5
            table.Cells(0, ctr).Style.FontSize = 8
            table.Cells(0, ctr).Style.TextAlignHorz = AlignHorzEnum.Center
            table.Cells(0, ctr).Style.BackColor = Color.LightGray
        Next
        EstTotal = 0
        table.Cells(1, 0).Text = FormatNumber(TotalParts, 2)
        ' The total is parts plus labor, plus contractor, taxes and other wherever they are not
        ' null; the stored CostTotal is not used. Example: 9.00 + 100.00 + 50.00 + 5.00 gives
        ' 164.00.
        EstTotal += TotalParts + TotalLabor
        table.Cells(1, 1).Text = FormatNumber(TotalLabor, 2)

        If Not IsDBNull(rdr("CostContractor")) Then
            table.Cells(1, 2).Text = FormatNumber(rdr("CostContractor"), 2)
            EstTotal += rdr("CostContractor")
        End If

        If Not IsDBNull(rdr("CostTaxes")) Then
            table.Cells(1, 3).Text = FormatNumber(rdr("CostTaxes"), 2)
            EstTotal += rdr("CostTaxes")
        End If


        If Not IsDBNull(rdr("CostOther")) Then
            table.Cells(1, 4).Text = FormatNumber(rdr("CostOther"), 2)
            EstTotal += rdr("CostOther")
        End If
        table.Cells(1, 5).Text = FormatNumber(EstTotal, 2)
        For ctr = 0 To 5
            table.Cells(1, ctr).Style.FontSize = 8
            table.Cells(1, ctr).Style.TextAlignHorz = AlignHorzEnum.Center
        Next

        areaCosts.Children.Add(table)
        doc.Body.Children.Add(areaCosts)

    End Sub
    '********************************************************************************************************
    '********************************************************************************************************

    '*********************************************************************************************************************
    ''Purpose: converts an integer to a character string.  handles the case of minutes to hours and days
    Public Function TimeToString(ByVal intTime As Integer) As String
        ' Converts a count of minutes to text. Values below 1 give "". Under one day only hours
        ' and minutes appear: 75 gives "1 hrs 15 mins" and 45 gives "0 hrs 45 mins". From 1440
        ' minutes up, days are added: 1565 gives "1 days 2 hrs 5 mins". Fix truncates, so no part
        ' is ever rounded up.
        TimeToString = ""
        If intTime < 1 Then Exit Function
        Dim WorkMin As Integer = 0
        Dim WorkHrs As Integer = 0
        Dim WorkDay As Integer
        Dim ttlTime As Integer = intTime
        If intTime >= (24 * 60) Then
            'pTime is the value of the work order down time but it needs to be converted from minutes
            WorkDay = Fix(intTime / (24 * 60))
            intTime = intTime - (WorkDay * (24 * 60))
        End If
        If intTime > 59 Then
            WorkHrs = Fix(intTime / 60)
            WorkMin = intTime Mod 60

        Else
            WorkMin = intTime
        End If
        ' This tests ttlTime, the untouched input, because intTime has already had the whole days
        ' removed.
        If ttlTime < (24 * 60) Then
            Return Trim(Str(WorkHrs)) & " hrs " & Trim(Str(WorkMin)) & " mins"
        Else
            Return Trim(Str(WorkDay)) & " days " & Trim(Str(WorkHrs)) & " hrs " & Trim(Str(WorkMin)) & " mins"
        End If
    End Function

    'CompanyInformation retrieves the values we entered on the Setup screen (accessible from
    'the Main Screen's File Menu or from the toolbar's Setup button) for the company name
    'and address. If the company name, line 1 of the address, or line 2 of the address are
    'left blank, they will be omitted from the string returned by this function.
    'The returned string will be multiple lines so you may need to set TextAlign to MiddleCentre
    'in the paragraph Paint event when calling this from a PrintRichText object.
    Public Function CompanyInformation(ByVal NameOnly As Boolean, ByVal AddressOnly As Boolean, _
                     Optional ByVal OmitPhone As Boolean = False) As String
        Dim sCoInformation As String = ""
        Dim sCoName As String = "ABC Maintenance Company"
        Dim sAddress As String = "12345 Main Street" & vbCrLf & "West Side, CA 90206"

        Dim strSQL As String = "SELECT * FROM MainSettings"

        Dim rdr As OleDb.OleDbDataReader
        rdr = MainDataReader(strSQL)
        If rdr.HasRows Then
            ' Only the first MainSettings row is read. With no row at all, the function returns
            ' "".
            rdr.Read()
            If Not IsDBNull(rdr("Company")) Then sCoName = rdr("Company")
            ' The address is rebuilt from the settings row, so the built-in address is never
            ' printed once a row exists. The built-in name remains only when Company is null.
            sAddress = ""
            If Not IsDBNull(rdr("Address1")) Then sAddress = rdr("Address1") + vbCrLf
            If Not IsDBNull(rdr("Address2")) Then
                If Trim(rdr("Address2")) <> "" Then
                    sAddress += rdr("Address2") + vbCrLf
                End If
            End If
            If Not IsDBNull(rdr("City")) Then
                If Trim(rdr("City")) <> "" Then
                    ' The last address line comes out as "City, Region Postal", with each part
                    ' dropped when it is blank.
                    sAddress += rdr("City") + ", "
                End If
            End If
            If Not IsDBNull(rdr("Region")) Then
                If Trim(rdr("Region")) <> "" Then
                    sAddress += rdr("Region") + " "
                End If
            End If
            If Not IsDBNull(rdr("Postal")) Then
                If Trim(rdr("Postal")) <> "" Then
                    sAddress += rdr("Postal")
                End If
            End If

            ' NameOnly takes precedence over both AddressOnly and OmitPhone.
            If NameOnly Then
                sCoInformation = sCoName
                rdr.Close()
                Return sCoInformation
            End If
            If AddressOnly Then
                sCoInformation = sAddress
            Else
                sCoInformation = sCoName & vbCrLf & sAddress
            End If
            ' Phone and fax go on a line of their own, and that line is added even when both
            ' fields are null.
            If Not OmitPhone Then
                sCoInformation += vbCrLf
                If Not IsDBNull(rdr("Telephone")) Then
                    sCoInformation += "Phone: " & Trim(rdr("Telephone")) & "  "
                End If
                If Not IsDBNull(rdr("FaxNo")) Then
                    sCoInformation += "Fax: " & Trim(rdr("FaxNo"))
                End If
            End If
        End If
        rdr.Close()
        Return sCoInformation
    End Function

    '********************************************************************************************
    ''Purpose: Loads the company logo into the work order heading.  if there is no logo, skip
    Private Function CompanyLogo() As Image
        CompanyLogo = Nothing
        Dim intCt As Integer
        Dim myCommand As OleDb.OleDbCommand
        Dim myConnection As OleDb.OleDbConnection
        Dim dataAdapter As OleDb.OleDbDataAdapter
        Dim dataSet As DataSet
        Dim tableName As String = "MainSettings"

        Dim mySelectQuery As String = "SELECT Logo FROM " & tableName

        myConnection = New OleDb.OleDbConnection(MainConnect())
        myCommand = New OleDb.OleDbCommand(mySelectQuery, myConnection)
        dataAdapter = New OleDb.OleDbDataAdapter(myCommand)
        dataSet = New DataSet
        dataAdapter.Fill(dataSet, tableName)

        intCt = dataSet.Tables(tableName).Rows.Count
        If intCt > 0 Then
            Try
                ' The Logo of the last row is used. A null or non-image value throws here, and the
                ' fallback image file is loaded instead, when it is installed; else there is no logo.
                Dim arrImage() As Byte = CType(dataSet.Tables(tableName).Rows(intCt - 1)("Logo"), Byte())
                Dim ms As New System.IO.MemoryStream(arrImage)
                CompanyLogo = Image.FromStream(ms)
            Catch ex As Exception
                myConnection.Close()
                If IO.File.Exists("c:\Maintenance Coordinator ACC\userlogo.png ") Then CompanyLogo = Image.FromFile("c:\Maintenance Coordinator ACC\userlogo.png ")
                Exit Function
            End Try
        End If
        myConnection.Close()
        myConnection.Close()
    End Function

    '******************************************************************************
    ''Purpose: gets the bar code to insert into the work order heading
    Public Function WOBarCode(ByVal BarText As String) As Image
        WOBarCode = Nothing
        Dim NewBarCode As New BarCode
        NewBarCode.CodeText = BarText
        ' Code39 is used without a check digit and with a 2.5 wide-to-narrow ratio. The text under
        ' the bars is hidden because the number already prints in the cell above.
        NewBarCode.Symbology = DevExpress.BarCodes.Symbology.Code39
        NewBarCode.Options.Code39.CalcCheckSum = False
        NewBarCode.Options.Code39.WideNarrowRatio = 2.5
        NewBarCode.Options.Code39.ShowCodeText = False
        NewBarCode.AutoSize = True
        NewBarCode.BackColor = Color.White
        NewBarCode.ForeColor = Color.Black
        NewBarCode.CodeBinaryData = System.Text.Encoding.Default.GetBytes(NewBarCode.CodeText)

        NewBarCode.DpiX = 72
        NewBarCode.DpiY = 72
        Try
            ' If image creation fails, a message is shown and Nothing is returned, so the header
            ' cell is left without a barcode.
            WOBarCode = NewBarCode.BarCodeImage

        Catch ex As Exception
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        NewBarCode.Dispose()
    End Function

    '********************************************************************************8
    'This looks up the responses given to a WO audit and lists the questions and the response given
    Private Sub PrintAudit(ByVal WorkID As String, ByVal doc As C1PrintDocument)
        ' Any error jumps to WOAuditsErr, which shows the message and closes the reader and the
        ' connection.
        On Error GoTo WOAuditsErr

        Dim dr As OleDb.OleDbDataReader
        Dim sSQL As String = "SELECT WOAudits.*, AuditItems.* FROM WOAudits INNER JOIN AuditItems "
        ' WorkID is concatenated into the SQL, so callers pass the text of an integer ID. Rows are
        ' ordered by AuditItems.ItemOrder.
        sSQL += "ON WOAudits.ItemID = AuditItems.ItemID WHERE WOAudits.WorkID = " & WorkID & " ORDER BY AuditItems.ItemOrder"
        Dim dataCnct As OleDb.OleDbConnection
        Dim auditCmd As OleDb.OleDbCommand
        dataCnct = New OleDb.OleDbConnection(WOConnect())
        dataCnct.Open()
        auditCmd = New OleDb.OleDbCommand(sSQL, dataCnct)
        dr = auditCmd.ExecuteReader()
        ' When there are no audit answers, no header is added.
        If dr.HasRows Then
            SectionHeader(doc, "COMPLETION AUDIT")
            Dim areaAudit As New RenderArea
            Dim ctr As Integer = 0
            Dim table As New RenderTable
            Dim RchTxt As New RenderParagraph
            While dr.Read

                ' ctr is incremented before use, so row 0 stays empty and the first question lands
                ' on row 1. A null Question still uses up a row.
                ctr += 1
                If Not IsDBNull(dr("Question")) Then
                    table.Cells(ctr, 0).Text = dr("Question")
                    table.Cells(ctr, 0).SpanCols = 4
                End If
                If Not IsDBNull(dr("Initial")) Then
                    table.Cells(ctr, 4).Text = dr("Initial")
                    table.Cells(ctr, 4).SpanCols = 2      'this adds up to 6
                End If
            End While
            areaAudit.Children.Add(table)
            doc.Body.Children.Add(areaAudit)
        End If
        dr.Close()
        dataCnct.Close()
        Exit Sub
WOAuditsErr:
        MessageBox.Show(Err.Description, "Print Audits", MessageBoxButtons.OK, MessageBoxIcon.Error)
        If dr IsNot Nothing Then dr.Close()
        If dataCnct IsNot Nothing Then dataCnct.Close()
    End Sub


End Class
