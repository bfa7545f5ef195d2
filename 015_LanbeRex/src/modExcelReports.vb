' Builds two spreadsheet reports from OleDb queries against the parts database: an inventory
' listing and an activity listing grouped by date. Each public routine prepares a worksheet
' through clsRpts.setSpread, keeps it in the module field SS1, runs the caller's SQL and passes
' each reader record to a private row writer that places header or value cells at fixed column
' positions. The row writers only draw cells; the public routines own the row counter, the frame
' borders, the reader and the connection, and close both before calling ShowSpread. Each handled
' failure (empty SQL, query error, no rows) shows a message box and returns before ShowSpread.
Imports System.Data.OleDb
Imports DevExpress.Spreadsheet
Imports talviRio.clsRpts

Module modExcelReports

    ''' <summary>
    ''' Worksheet of the report being built; each public call replaces it, and the move-row header
    ''' branches draw their border on it directly rather than on their ws argument.
    ''' </summary>
    Private SS1 As Worksheet

    ''' <summary>
    ''' rptSQL must return every column ShowPartRow reads by name (Reference, Description, PartNo,
    ''' InStockQty, MaxLevel, MinLevel, Reorder, UnitPrice, StorageLocation).
    ''' </summary>
    Public Sub SSInventoryReport(rptSQL As String, Optional rptTitle As String = "Inventory Report")

        Dim myReport As New talviRio.clsRpts
        ' The sheet is prepared before the SQL is checked, so each early return below leaves it
        ' set up but never shown.
        SS1 = myReport.setSpread(rptTitle, True, False, False, 17)
        myReport.DoColumnWidth(SS1, 0, 16, 170)

        ' Trim makes a whitespace-only string count as empty.
        If Trim(rptSQL) = "" Then
            MessageBox.Show("SQL String is empty", "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        Dim cn As OleDbConnection = New OleDbConnection(PartsData.MainConnect())
        Dim rdr As OleDbDataReader
        Dim cm As OleDbCommand

        Try
            cn.Open()
            cm = New OleDbCommand(rptSQL, cn)
            ' If Open or ExecuteReader throws, the message shows the error followed by the SQL
            ' text, the connection is closed and no report is shown.
            rdr = cm.ExecuteReader
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & vbCrLf & rptSQL, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
            Return
        End Try

        ' A query with no records closes the reader and connection and shows nothing, since there
        ' is no first record to produce the header row.
        If Not rdr.HasRows Then
            Dim m As String = "Insufficient data available to create the report. Action aborted" & vbCrLf & vbCrLf & "Report SQL: " & vbCrLf & rptSQL
            MessageBox.Show(m, "Create Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
            rdr.Close()
            cn.Close()
            Return
        End If

        ' Row 2 receives the column headers; data rows start at row 3.
        Dim cRow As Integer = 2

        If rdr.HasRows Then
            Do While rdr.Read
                ' The header is written once, while handling the first record, then cRow advances
                ' before every data row; with three records the header lands on row 2, data on
                ' rows 3 to 5, and cRow ends at 5.
                If cRow = 2 Then
                    ShowPartRow(SS1, rdr, cRow, True)
                    myReport.DoRangeBorderBG(SS1, cRow, 0, cRow, 16, bgColor.bgLightGray, BordPos.bdOutside, BrdStyle.bdSoildThin, BrdColor.cBlack)
                End If
                cRow += 1
                ShowPartRow(SS1, rdr, cRow, False)
            Loop
        End If

        ' Frames the header and all data rows (2 through the final cRow) across columns 0 to 16.
        myReport.DoRangeBorderBG(SS1, 2, 0, cRow, 16, bgColor.bgNone, BordPos.bdLeftBottomRight, BrdStyle.bdSoildThin, BrdColor.cBlack)
        ' The count goes two rows below the last data row, leaving one blank row between.
        myReport.DoRowColumnCount(SS1, cRow + 2, 18)
        rdr.Close()
        cn.Close()

        myReport.ShowSpread(False)
        myReport = Nothing
    End Sub

    ''' <summary>
    ''' Writes one row of the inventory layout; the header branch uses the same starting columns and
    ''' trailing numbers as the data branch, so a column change must be made in both.
    ''' </summary>
    Private Sub ShowPartRow(ByRef ws As Worksheet, ByRef rdr As OleDbDataReader, cRow As Integer, Optional IsHeader As Boolean = False)
        Dim myReport As New talviRio.clsRpts
        If Not IsHeader Then
            myReport.DoCell(ws, cRow, 0, myReport.SSFormatVal(rdr, "Reference"), False, 10, cColor.cBlack, cAlign.cCntr, 0, 1, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 2, myReport.SSFormatVal(rdr, "Description"), False, 10, cColor.cBlack, cAlign.cLeft, 0, 3, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 6, myReport.SSFormatVal(rdr, "PartNo"), False, 10, cColor.cBlack, cAlign.cLeft, 0, 1, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 8, myReport.SSFormatVal(rdr, "InStockQty"), False, 10, cColor.cBlack, cAlign.cRght, 0, 0, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 9, myReport.SSFormatVal(rdr, "MaxLevel"), False, 10, cColor.cBlack, cAlign.cRght, 0, 0, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 10, myReport.SSFormatVal(rdr, "MinLevel"), False, 10, cColor.cBlack, cAlign.cRght, 0, 0, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 11, myReport.SSFormatVal(rdr, "Reorder"), False, 10, cColor.cBlack, cAlign.cRght, 0, 0, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 12, myReport.SSFormatVal(rdr, "UnitPrice"), False, 10, cColor.cBlack, cAlign.cRght, 0, 0, cVAlign.cTop)
            ' Extended cost is written only when both quantity and price are present; either being
            ' null gives "0". The lookup uses "InstockQty", which OleDbDataReader resolves to
            ' InStockQty through its case-insensitive fallback.
            If Not IsDBNull(rdr("InstockQty")) And Not IsDBNull(rdr("UnitPrice")) Then
                Try
                    ' The product is computed on the Object values; for a quantity of 4 and a
                    ' price of 2.5 it gives 10, formatted by FormatNumber with regional defaults.
                    Dim eCost As Double = CDbl(rdr("InstockQty") * rdr("UnitPrice"))
                    myReport.DoCell(ws, cRow, 13, FormatNumber(eCost), False, 10, cColor.cBlack, cAlign.cRght, 0, 1, cVAlign.cTop)
                Catch ex As Exception
                    myReport.DoCell(ws, cRow, 13, "0", False, 10, cColor.cBlack, cAlign.cRght, 0, 1, cVAlign.cTop)
                End Try
            Else
                myReport.DoCell(ws, cRow, 13, "0", False, 10, cColor.cBlack, cAlign.cRght, 0, 1, cVAlign.cTop)
            End If
            myReport.DoCell(ws, cRow, 15, myReport.SSFormatVal(rdr, "StorageLocation"), False, 10, cColor.cBlack, cAlign.cRght, 0, 1, cVAlign.cTop)
        Else
            myReport.DoCell(ws, cRow, 0, "Reference", True, 10, cColor.cBlack, cAlign.cCntr, 0, 1, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 2, "Description", True, 10, cColor.cBlack, cAlign.cCntr, 0, 3, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 6, "Part No", True, 10, cColor.cBlack, cAlign.cCntr, 0, 1, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 8, "On Hand", True, 10, cColor.cBlack, cAlign.cCntr, 0, 0, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 9, "Max Level", True, 10, cColor.cBlack, cAlign.cCntr, 0, 0, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 10, "Min Level", True, 10, cColor.cBlack, cAlign.cCntr, 0, 0, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 11, "Order Qty", True, 10, cColor.cBlack, cAlign.cCntr, 0, 0, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 12, "Unit Cost", True, 10, cColor.cBlack, cAlign.cCntr, 0, 0, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 13, "Extended Cost", True, 10, cColor.cBlack, cAlign.cCntr, 0, 1, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 15, "Location", True, 10, cColor.cBlack, cAlign.cCntr, 0, 1, cVAlign.cTop)
        End If
    End Sub

    ''' <summary>
    ''' GroupBy is passed to GroupByDates to build a label from each record's ActDate; DoSummary
    ''' picks the ShowMoveRow layout (True) or the MoveRowMinMax layout (False).
    ''' </summary>
    Public Sub SSMoveReport(RptSql As String, RptTitle As String, GroupBy As String, Optional DoSummary As Boolean = True)

        Dim myReport As New talviRio.clsRpts
        SS1 = myReport.setSpread(RptTitle, True, False, False, 12)
        myReport.DoColumnWidth(SS1, 0, 16, 220)

        If Trim(RptSql) = "" Then
            MessageBox.Show("SQL String is empty", "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        Dim cn As OleDbConnection = New OleDbConnection(PartsData.MainConnect())
        Dim rdr As OleDbDataReader
        Dim cm As OleDbCommand

        Try
            cn.Open()
            cm = New OleDbCommand(RptSql, cn)
            rdr = cm.ExecuteReader
            ' The no-rows check is inside the Try, so this path closes the reader and connection
            ' itself before returning.
            If Not rdr.HasRows Then
                MessageBox.Show("Insufficient data available to create the report. Action aborted", "Create Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
                rdr.Close()
                cn.Close()
                Return
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & vbCrLf & RptSql, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
            Return
        End Try

        'Grouping (year, month or day)
        Dim LastGroup As String = "Fenlemex"
        ' LastGroup starts at a sentinel no label has produced yet, so the first record opens a
        ' group and skips the frame close at 143.
        Dim ThisGroup As String = ""
        Dim cRow As Integer = 1
        Dim StartRow As Integer = 0
        ' FirstCol holds the row number where the current group's frame begins, which is its
        ' column header row.
        Dim FirstCol As Integer = cRow

        Do While rdr.Read
            ' ActDate must convert with CDate; groups are detected only by a change from the
            ' previous record, so the SQL's ordering decides whether a label appears once or
            ' repeats.
            ThisGroup = myReport.GroupByDates(CDate(rdr("ActDate")), GroupBy, False)
            '1. DO GROUPING
            If Not LastGroup = ThisGroup Then
                If Not LastGroup = "Fenlemex" Then
                    ' Close off frame of previous group
                    myReport.DoRangeBorderBG(SS1, FirstCol, 0, cRow, 12, bgColor.bgNone, BordPos.bdLeftBottomRight, BrdStyle.bdSoildThin, BrdColor.cBlack)
                    ' Moves past the last detail row of the closed group so the new label does not
                    ' overwrite it.
                    cRow += 1
                End If

                myReport.DoCell(SS1, cRow, 0, ThisGroup, True, 12, cColor.cDarkGreen, cAlign.cRght, 0, 2, cVAlign.cCenter)
                cRow += 1
                FirstCol = cRow
                ' The header row for each group comes from the same writer as its details so the
                ' columns line up.
                If DoSummary Then
                    ShowMoveRow(SS1, rdr, cRow, True)
                Else
                    MoveRowMinMax(SS1, rdr, cRow, True)
                End If
            End If
            'DO Details
            cRow += 1
            If DoSummary Then
                ShowMoveRow(SS1, rdr, cRow, False)
            Else
                MoveRowMinMax(SS1, rdr, cRow, False)
            End If
            ' Updated after the detail is written so the next record is compared with this one's
            ' group.
            LastGroup = ThisGroup
        Loop

        ' The last group has no following change to close its frame, so it is closed here; columns
        ' 0 to 12 match both layouts.
        myReport.DoRangeBorderBG(SS1, FirstCol, 0, cRow, 12, bgColor.bgNone, BordPos.bdLeftBottomRight, BrdStyle.bdSoildThin, BrdColor.cBlack)
        ' The count goes two rows below the last detail row.
        myReport.DoRowColumnCount(SS1, cRow + 2, 13)
        rdr.Close()
        cn.Close()
        myReport.ShowSpread(False)
        myReport = Nothing

    End Sub

    ''' <summary>
    ''' Summary layout of an activity record; the header branch also shades and borders columns 0 to
    ''' 12 of its row.
    ''' </summary>
    Private Sub ShowMoveRow(ByRef ws As Worksheet, ByRef rdr As OleDbDataReader, cRow As Integer, Optional IsHeader As Boolean = False)
        Dim myReport As New talviRio.clsRpts
        If Not IsHeader Then
            myReport.DoCell(ws, cRow, 0, myReport.SSFormatVal(rdr, "ActDate"), False, 10, cColor.cBlack, cAlign.cCntr, 0, 0, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 1, myReport.SSFormatVal(rdr, "Description"), False, 10, cColor.cBlack, cAlign.cLeft, 0, 2, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 4, myReport.SSFormatVal(rdr, "Reference"), False, 10, cColor.cBlack, cAlign.cLeft, 0, 1, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 6, myReport.SSFormatVal(rdr, "Qty"), False, 10, cColor.cBlack, cAlign.cRght, 0, 0, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 7, myReport.SSFormatVal(rdr, "UserName"), False, 10, cColor.cBlack, cAlign.cLeft, 0, 1, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 9, myReport.SSFormatVal(rdr, "Account"), False, 10, cColor.cBlack, cAlign.cLeft, 0, 1, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 11, myReport.SSFormatVal(rdr, "ActivityType"), False, 10, cColor.cBlack, cAlign.cLeft, 0, 1, cVAlign.cTop)
        Else
            myReport.DoCell(ws, cRow, 0, "Date", True, 10, cColor.cBlack, cAlign.cCntr, 0, 0, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 1, "Description", True, 10, cColor.cBlack, cAlign.cCntr, 0, 2, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 4, "Reference", True, 10, cColor.cBlack, cAlign.cCntr, 0, 1, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 6, "Quantity", True, 10, cColor.cBlack, cAlign.cCntr, 0, 0, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 7, "Checked Out By", True, 10, cColor.cBlack, cAlign.cCntr, 0, 1, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 9, "Account", True, 10, cColor.cBlack, cAlign.cCntr, 0, 1, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 11, "Activity", True, 10, cColor.cBlack, cAlign.cCntr, 0, 1, cVAlign.cTop)
            ' Drawn on SS1, which both callers pass as ws, so the border lands on the same sheet
            ' as the header text.
            myReport.DoRangeBorderBG(SS1, cRow, 0, cRow, 12, bgColor.bgLightGray, BordPos.bdOutside, BrdStyle.bdSoildThin, BrdColor.cBlack)
        End If
    End Sub

    ''' <summary>
    ''' Alternative activity layout that adds part number and stock-level columns; its header uses
    ''' the same starting columns as its data branch.
    ''' </summary>
    Private Sub MoveRowMinMax(ByRef ws As Worksheet, ByRef rdr As OleDbDataReader, cRow As Integer, Optional IsHeader As Boolean = False)
        Dim myReport As New talviRio.clsRpts
        If Not IsHeader Then
            myReport.DoCell(ws, cRow, 0, myReport.SSFormatVal(rdr, "ActDate"), False, 10, cColor.cBlack, cAlign.cCntr, 0, 0, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 1, myReport.SSFormatVal(rdr, "Description"), False, 10, cColor.cBlack, cAlign.cLeft, 0, 2, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 4, myReport.SSFormatVal(rdr, "PartNo"), False, 10, cColor.cBlack, cAlign.cLeft, 0, 1, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 6, myReport.SSFormatVal(rdr, "ActivityType"), False, 10, cColor.cBlack, cAlign.cLeft, 0, 1, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 8, myReport.SSFormatVal(rdr, "Qty"), False, 10, cColor.cBlack, cAlign.cRght, 0, 0, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 9, myReport.SSFormatVal(rdr, "InStockQty"), False, 10, cColor.cBlack, cAlign.cRght, 0, 0, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 10, myReport.SSFormatVal(rdr, "MaxLevel"), False, 10, cColor.cBlack, cAlign.cRght, 0, 0, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 11, myReport.SSFormatVal(rdr, "MinLevel"), False, 10, cColor.cBlack, cAlign.cRght, 0, 0, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 12, myReport.SSFormatVal(rdr, "Reorder"), False, 10, cColor.cBlack, cAlign.cRght, 0, 0, cVAlign.cTop)
        Else
            myReport.DoCell(ws, cRow, 0, "Date", True, 10, cColor.cBlack, cAlign.cCntr, 0, 0, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 1, "Description", True, 10, cColor.cBlack, cAlign.cCntr, 0, 2, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 4, "Part No", True, 10, cColor.cBlack, cAlign.cCntr, 0, 1, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 6, "Activity", True, 10, cColor.cBlack, cAlign.cCntr, 0, 1, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 8, "Qty Out", True, 10, cColor.cBlack, cAlign.cCntr, 0, 0, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 9, "On Hand", True, 10, cColor.cBlack, cAlign.cCntr, 0, 0, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 10, "Max Level", True, 10, cColor.cBlack, cAlign.cCntr, 0, 0, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 11, "Min Level", True, 10, cColor.cBlack, cAlign.cCntr, 0, 0, cVAlign.cTop)
            myReport.DoCell(ws, cRow, 12, "Order Qty", True, 10, cColor.cBlack, cAlign.cCntr, 0, 0, cVAlign.cTop)
            ' Same shaded header frame as in ShowMoveRow, spanning columns 0 to 12 of the header
            ' row.
            myReport.DoRangeBorderBG(SS1, cRow, 0, cRow, 12, bgColor.bgLightGray, BordPos.bdOutside, BrdStyle.bdSoildThin, BrdColor.cBlack)
        End If
    End Sub

End Module
