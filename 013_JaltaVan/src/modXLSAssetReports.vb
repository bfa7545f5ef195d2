' Builds a spreadsheet listing of asset records from a caller-supplied SQL query and hands the
' sheet to the report helper for display. SSAssetsReport creates the worksheet, opens the query
' and walks the reader; ShowAssetRow writes either the column captions or the current record into
' a given row. The worksheet lives in the module-level SS1, which SSAssetsReport replaces on every
' call before drawing into it.
Imports System
Imports System.Data.OleDb
Imports DevExpress.Spreadsheet
Module modXLSAssetReports

    Dim SS1 As Worksheet

    ''' <summary>
    ''' Writes one sheet row: in header mode it writes fixed captions and never reads rdr, otherwise
    ''' it reads the current record's fields, so rdr must already be positioned by Read.
    ''' </summary>
    Private Sub ShowAssetRow(ByRef ws As Worksheet, ByRef rdr As OleDbDataReader, ByVal cRow As Integer, Optional IsHeader As Boolean = False)
        Dim xlsDet As New talviRio.clsRpts
        If IsHeader = False Then
            ' The starting columns 0, 3, 5, 7, 9, 11, 13 and 14 must match the header branch
            ' below, or captions and values will no longer line up.
            xlsDet.DoCell(ws, cRow, 0, xlsDet.SSFormatVal(rdr, "Description"), False, 8, talviRio.clsRpts.cColor.cBlack, talviRio.clsRpts.cAlign.cLeft, 0, 2, talviRio.clsRpts.cVAlign.cTop)
            xlsDet.DoCell(ws, cRow, 3, xlsDet.SSFormatVal(rdr, "Reference"), False, 8, talviRio.clsRpts.cColor.cBlack, talviRio.clsRpts.cAlign.cLeft, 0, 1, talviRio.clsRpts.cVAlign.cTop)
            xlsDet.DoCell(ws, cRow, 5, xlsDet.SSFormatVal(rdr, "Manufacturer"), False, 8, talviRio.clsRpts.cColor.cBlack, talviRio.clsRpts.cAlign.cLeft, 0, 1, talviRio.clsRpts.cVAlign.cTop)
            ' SerialNo is checked for DBNull itself because CStr on a DBNull value throws; a null
            ' serial number becomes an empty cell.
            If IsDBNull(rdr.Item("SerialNo")) = False Then
                xlsDet.DoCell(ws, cRow, 7, CStr(rdr.Item("SerialNo")), False, 8, talviRio.clsRpts.cColor.cBlack, talviRio.clsRpts.cAlign.cLeft, 0, 1, talviRio.clsRpts.cVAlign.cTop)
            Else
                xlsDet.DoCell(ws, cRow, 7, "", False, 8, talviRio.clsRpts.cColor.cBlack, talviRio.clsRpts.cAlign.cLeft, 0, 1, talviRio.clsRpts.cVAlign.cTop)
            End If
            xlsDet.DoCell(ws, cRow, 9, xlsDet.SSFormatVal(rdr, "ModelNo"), False, 8, talviRio.clsRpts.cColor.cBlack, talviRio.clsRpts.cAlign.cLeft, 0, 1, talviRio.clsRpts.cVAlign.cTop)
            xlsDet.DoCell(ws, cRow, 11, xlsDet.SSFormatVal(rdr, "Location"), False, 8, talviRio.clsRpts.cColor.cBlack, talviRio.clsRpts.cAlign.cLeft, 0, 1, talviRio.clsRpts.cVAlign.cTop)
            xlsDet.DoCell(ws, cRow, 13, xlsDet.SSFormatVal(rdr, "AppraisedValue"), False, 10, talviRio.clsRpts.cColor.cBlack, talviRio.clsRpts.cAlign.cRght, 0, 0, talviRio.clsRpts.cVAlign.cTop)
            ' Inservice is turned into "Yes" or "No" text rather than shown as a raw boolean.
            If rdr.Item("Inservice") = True Then
                xlsDet.DoCell(ws, cRow, 14, "Yes", False, 8, talviRio.clsRpts.cColor.cBlack, talviRio.clsRpts.cAlign.cRght, 0, 0, talviRio.clsRpts.cVAlign.cTop)
            Else
                xlsDet.DoCell(ws, cRow, 14, "No", False, 8, talviRio.clsRpts.cColor.cBlack, talviRio.clsRpts.cAlign.cRght, 0, 0, talviRio.clsRpts.cVAlign.cTop)
            End If
        Else
            xlsDet.DoCell(ws, cRow, 0, "Description", True, 10, talviRio.clsRpts.cColor.cBlack, talviRio.clsRpts.cAlign.cCntr, 0, 2, talviRio.clsRpts.cVAlign.cTop)
            xlsDet.DoCell(ws, cRow, 3, "Reference", True, 10, talviRio.clsRpts.cColor.cBlack, talviRio.clsRpts.cAlign.cCntr, 0, 1, talviRio.clsRpts.cVAlign.cTop)
            xlsDet.DoCell(ws, cRow, 5, "Manufacturer", True, 10, talviRio.clsRpts.cColor.cBlack, talviRio.clsRpts.cAlign.cCntr, 0, 1, talviRio.clsRpts.cVAlign.cTop)
            xlsDet.DoCell(ws, cRow, 7, "Serial No", True, 10, talviRio.clsRpts.cColor.cBlack, talviRio.clsRpts.cAlign.cCntr, 0, 1, talviRio.clsRpts.cVAlign.cTop)
            xlsDet.DoCell(ws, cRow, 9, "Model No", True, 10, talviRio.clsRpts.cColor.cBlack, talviRio.clsRpts.cAlign.cCntr, 0, 1, talviRio.clsRpts.cVAlign.cTop)
            xlsDet.DoCell(ws, cRow, 11, "Location", True, 10, talviRio.clsRpts.cColor.cBlack, talviRio.clsRpts.cAlign.cCntr, 0, 1, talviRio.clsRpts.cVAlign.cTop)
            xlsDet.DoCell(ws, cRow, 13, "Value", True, 10, talviRio.clsRpts.cColor.cBlack, talviRio.clsRpts.cAlign.cCntr, 0, 0, talviRio.clsRpts.cVAlign.cTop)
            xlsDet.DoCell(ws, cRow, 14, "In Service", True, 10, talviRio.clsRpts.cColor.cBlack, talviRio.clsRpts.cAlign.cCntr, 0, 0, talviRio.clsRpts.cVAlign.cTop)
        End If
    End Sub

    ''' <summary>
    ''' Runs rptSQL, writes the title row, a shaded caption row at row 2 and one row per record from
    ''' row 3 on, then shows the spreadsheet.
    ''' </summary>
    Public Sub SSAssetsReport(ByVal rptSQL As String, Optional ByVal rptTitle As String = "Assets Report")
        Dim xlsDet As New talviRio.clsRpts
        ' The sheet is created before the SQL is checked, so SS1 is replaced even when the report
        ' stops early.
        SS1 = xlsDet.setSpread(rptTitle, True, False, False, 13)
        If Trim(rptSQL) = "" Then
            Call MessageBox.Show("SQL String is empty", "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim conn As New OleDbConnection(AssetsData.MainConnect())
        Dim rdr As OleDbDataReader
        Try
            conn.Open()
            Dim myCmd As New OleDbCommand(rptSQL, conn)
            rdr = myCmd.ExecuteReader
        Catch ex As Exception
            ' The failing SQL text is appended to the error message so the query can be seen
            ' alongside the error.
            Call MessageBox.Show(ex.Message & vbCrLf & vbCrLf & rptSQL, "Open Data Reader", MessageBoxButtons.OK, MessageBoxIcon.Error)
            conn.Close()
            Exit Sub
        End Try
        ' An empty result ends the report with a message, closing the reader and connection first.
        If rdr.HasRows = False Then
            Call MessageBox.Show("Insufficient data available to create the report. Action aborted", "Create Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
            rdr.Close()
            conn.Close()
            Exit Sub
        End If
        ' RowCount marks the last row written; with three records the captions go in row 2, the
        ' data in rows 3 to 5, and RowCount ends at 5.
        Dim RowCount As Integer = 2
        If rdr.HasRows = True Then
            Do While rdr.Read
                ' Captions are drawn only while handling the first record, because RowCount is
                ' still 2 only before the first increment.
                If RowCount = 2 Then
                    ShowAssetRow(SS1, rdr, RowCount, True)
                    xlsDet.DoRangeBorderBG(SS1, RowCount, 0, RowCount, 14, talviRio.clsRpts.bgColor.bgLightGray, talviRio.clsRpts.BordPos.bdAll, talviRio.clsRpts.BrdStyle.bdSoildThin, talviRio.clsRpts.BrdColor.cBlack)
                End If
                RowCount += 1
                ShowAssetRow(SS1, rdr, RowCount)
            Loop
        End If
        ' Draws one outer border around the block from the caption row to the last data row,
        ' across columns 0 to 14.
        xlsDet.DoRangeBorderBG(SS1, 2, 0, RowCount, 14, talviRio.clsRpts.bgColor.bgWhite, talviRio.clsRpts.BordPos.bdOutside, talviRio.clsRpts.BrdStyle.bdSoildThin, talviRio.clsRpts.BrdColor.cBlack)
        ' Passes two rows past the last data row and 15 columns, which covers columns 0 to 14;
        ' with three records that is 7.
        xlsDet.DoRowColumnCount(SS1, RowCount + 2, 15)
        rdr.Close()
        conn.Close()
        xlsDet.ShowSpread(False)
        xlsDet = Nothing
    End Sub

End Module
