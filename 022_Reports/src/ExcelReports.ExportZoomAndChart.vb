' Handles the ribbon's export, zoom, chart and help actions for the ExcelReports control, all
' working on the workbook in SS1 and, except for the Excel export, on its first worksheet. Export
' handlers pass control to ExportPDF, ExportExcel or ExportHTML, which write files through the
' shared SaveDialog. The zoom handlers step the shared ZoomFac field up or down. Chart creation
' runs in two passes: rbCreateChart checks the current selection through GetCellRange, then
' DoChart reads the same selection again, builds bar series from it and shows them in a modal
' chart form.
Option Strict Off
Option Explicit On

Imports Reports.C1.C1Preview
Imports Microsoft.VisualBasic.FileIO

Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.IO

'-*************************************************************************************************
'
' This module contains the code to run various Excel reports
'
'-*************************************************************************************************
Partial Public Class ExcelReports

    Inherits System.Windows.Forms.UserControl
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Ribbon Save As item that ExportExcel clicks in code, so the Excel export goes through the
    ''' spreadsheet's own save command.
    ''' </summary>
    Friend WithEvents rbSaveAs As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
#End Region


    ''' <summary>
    ''' Suggests a PDF name taken from the status bar caption, exports the whole workbook, then
    ''' tries to open the new file.
    ''' </summary>
    Sub ExportPDF()

        Dim Filename As String = ""
        Dim idx As Short

        If Trim(sbFileName.Caption) <> "" Then

            Filename = sbFileName.Caption
            ' The match ignores case, so "Sales.rxml" becomes "Sales.pdf"; any text after the
            ' extension is dropped, and a caption without ".RXML" is offered unchanged.
            idx = InStr(UCase(Filename), ".RXML")
            If idx > 0 Then Filename = Mid(Filename, 1, idx - 1) & ".pdf"

        End If

        With SaveDialog
            .CheckFileExists = False
            .FileName = Filename
            .AddExtension = True
            .Filter = "Adobe Portable Document Format (pdf)|*.pdf"
            .FilterIndex = 1
        End With

        If SaveDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                Dim workbook As DevExpress.Spreadsheet.IWorkbook = SS1.Document

                ' FileMode.Create overwrites an existing file of the same name.
                Using stream As FileStream = New FileStream(SaveDialog.FileName, FileMode.Create)
                    workbook.ExportToPdf(stream)
                End Using

                ' Try to open the created file.
                Try
                    ' A launch failure gets its own message, and the exported PDF stays on disk.
                    Process.Start(SaveDialog.FileName)
                Catch er As Exception
                    MessageBox.Show(er.Message & vbCrLf & vbCrLf & SaveDialog.FileName, "Launch Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try

            Catch ex As Exception
                ' Covers failures while creating the file or exporting it.
                MessageBox.Show(ex.Message & vbCrLf & vbCrLf & SaveDialog.FileName, "Export PDF", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

    End Sub  'ExportPDF

    Sub ExportExcel()

        rbSaveAs.PerformClick()

    End Sub  'ExportExcel


    Sub ExportHTML()

        ' Only the extension and filter are set here, so FileName and CheckFileExists keep
        ' whatever earlier use of SaveDialog left in them.
        With SaveDialog
            .AddExtension = True
            .Filter = "HyperText Markup Language (*.html)|*.html"
            .FilterIndex = 1
        End With

        If SaveDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim workbook As DevExpress.Spreadsheet.IWorkbook = SS1.Document
            Dim worksheet As DevExpress.Spreadsheet.Worksheet = workbook.Worksheets(0)
            Using Stream As New FileStream(SaveDialog.FileName, FileMode.Create)
                ' Exports only the first worksheet, which is chosen by its index.
                workbook.ExportToHtml(Stream, worksheet.Index)
            End Using
        End If

    End Sub  'ExportHTML

    Private Sub rbExportExcel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExportExcel.ItemClick
        ExportExcel()
    End Sub

    Private Sub rbExportHTML_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExportHTML.ItemClick
        ExportHTML()
    End Sub

    Private Sub rbExportPDF_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExportPDF.ItemClick
        ExportPDF()
    End Sub

    Private Sub rbZoomIn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbZoomIn.ItemClick

        Dim workbook As DevExpress.Spreadsheet.IWorkbook = SS1.Document

        ' Steps by 10 and clamps at 225, so 220 goes to 225, not 230.
        ZoomFac = ZoomFac + 10
        If ZoomFac > 225 Then ZoomFac = 225
        workbook.Worksheets(0).ActiveView.Zoom = ZoomFac

    End Sub

    Private Sub rbZoomOut_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbZoomOut.ItemClick

        Dim workbook As DevExpress.Spreadsheet.IWorkbook = SS1.Document

        ZoomFac = ZoomFac - 10
        ' Clamped at 50, the floor matching the zoom-in ceiling.
        If ZoomFac < 50 Then ZoomFac = 50
        workbook.Worksheets(0).ActiveView.Zoom = ZoomFac

    End Sub

    Private Sub rbCreateChart_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbCreateChart.ItemClick

        Dim iRow As Integer
        Dim iCol As Integer
        Dim iRow1 As Integer
        Dim iCol1 As Integer

        ' The arguments are start row, end row, start column and end column, all zero-based.
        GetCellRange(iRow1, iRow, iCol1, iCol)

        'Make sure the user has selected some information to base a chart on.
        If (iRow = iRow1 And iCol = iCol1) Then
            MessageBox.Show("No information selected to base chart on", "Create Chart", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim workbook As DevExpress.Spreadsheet.IWorkbook = SS1.Document
        Dim worksheet As DevExpress.Spreadsheet.Worksheet = workbook.Worksheets(0)

        Dim strVal As String
        Dim iNumCnt As Integer
        Dim iCol2 As Integer
        Dim iRow2 As Integer
        Dim IsNum As Boolean = False

        'Determine if a column of the selected area for numeric data to graph
        For iRow2 = iRow1 To iRow
            ' Looks for at least one numeric cell anywhere in the selection.
            For iCol2 = iCol1 To iCol
                strVal = worksheet.Cells(iRow2, iCol2).Value.ToString()
                If IsNumeric(strVal) Then
                    IsNum = True
                End If
            Next iCol2
        Next

        If Not IsNum Then
            MessageBox.Show("No numeric information selected to base chart on", "Create Chart", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        'Validate this information contains numeric data
        iNumCnt = 0
        ' Counts the cells in the first selected row that are numeric or blank. The check below
        ' aborts when that count reaches the column count. For columns 1 to 3, three numeric or
        ' blank header cells give 3 - 1 >= 2, which aborts. So the first row needs at least one
        ' text cell.
        For iCol2 = iCol1 To iCol
            If (IsNumeric(worksheet.Cells(iRow1, iCol2).Value)) Then
                iNumCnt = iNumCnt + 1
            ElseIf Trim(worksheet.Cells(iRow1, iCol2).Value.ToString) = "" Then
                iNumCnt = iNumCnt + 1
            End If
        Next iCol2

        'Check if the columns selected contains enought numeric information
        If iNumCnt - 1 >= (iCol - iCol1) Then
            MessageBox.Show("The information you selected will not correctly buid a chart. Action Aborted", "Create Chart", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        DoChart()

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Turns the worksheet selection into zero-based row and column bounds by parsing its absolute
    ''' R1C1 reference. When several ranges are selected, the last one sets the results.
    ''' </summary>
    Private Sub GetCellRange(ByRef cR1 As Long, ByRef cR2 As Long, ByRef cC1 As Long, ByRef cC2 As Long)

        Dim workbook As DevExpress.Spreadsheet.IWorkbook = SS1.Document
        Dim worksheet As DevExpress.Spreadsheet.Worksheet = workbook.Worksheets(0)

        Dim s As String
        Dim pC1 As Short
        Dim pC2 As Short
        Dim selectedRanges As IList(Of DevExpress.Spreadsheet.Range) = worksheet.GetSelectedRanges()
        For Each ar As DevExpress.Spreadsheet.Range In selectedRanges
            s = ar.GetReferenceR1C1(DevExpress.Spreadsheet.ReferenceElement.ColumnAbsolute Or DevExpress.Spreadsheet.ReferenceElement.RowAbsolute, Nothing)
            pC1 = InStr(s, "C")
            pC2 = InStr(s, ":")
            ' For "R3C2:R5C4", pC1 is 3 and Mid returns "3C". Val stops at the letter, which gives
            ' 3.
            cR1 = Val(Mid(s, 2, pC1 - 1))
            If pC2 > 0 Then
                ' Mid returns "2:" here, and Val reads it as 2. The second corner "R5C4" is then
                ' parsed in the same way.
                cC1 = Val(Mid(s, pC1 + 1, pC2 - pC1))
                s = Mid(s, pC2 + 1, Len(s))

                pC1 = InStr(s, "C")
                cR2 = Val(Mid(s, 2, pC1 - 1))
                cC2 = Val(Mid(s, pC1 + 1, Len(s)))
            Else
                cR2 = cR1
                cC2 = cC1
            End If
            ' Converts the one-based references to the zero-based indexes used by worksheet.Cells,
            ' so B3:D5 becomes rows 2..4 and columns 1..3.
            cR1 = cR1 - 1
            cR2 = cR2 - 1
            cC1 = cC1 - 1
            cC2 = cC2 - 1
        Next ar

    End Sub

    ''' <summary>
    ''' Builds one bar series for each selected column after the first and fills them from the
    ''' selection. The chart is then shown modally.
    ''' </summary>
    Private Sub DoChart()
        Dim frmChart As New BellaVel.frmChart()

        Dim Values() As Double
        Dim Series1() As DevExpress.XtraCharts.Series
        Dim NumPts As Integer
        Dim idx As Integer
        Dim iRow As Integer
        Dim iCol As Integer
        Dim cC1 As Long
        Dim cC2 As Long
        Dim cR1 As Long
        Dim cR2 As Long
        Dim strStr As String
        Dim strLabel As String
        Dim strAppearanceName As String
        Dim strPaletteBaseColorName As String
        Dim strPaletteDefaultColorName As String

        Dim workbook As DevExpress.Spreadsheet.IWorkbook = SS1.Document
        Dim worksheet As DevExpress.Spreadsheet.Worksheet = workbook.Worksheets(0)

        'Get Cell selection
        GetCellRange(cR1, cR2, cC1, cC2)
        ' Series and values use indexes 1..NumPts, and slot 0 of Series1 is never filled.
        NumPts = cC2 - cC1
        ReDim Series1(NumPts)
        ReDim Values(0 To NumPts)

        strLabel = "New Title"
        For idx = 1 To NumPts
            Series1(idx) = New DevExpress.XtraCharts.Series("Series" & Str(idx), DevExpress.XtraCharts.ViewType.Bar)
        Next idx

        strAppearanceName = "Nature Colors"
        strPaletteBaseColorName = "Nature Colors"
        strPaletteDefaultColorName = "Northern Lights"

        strStr = ""
        Dim idx2 As Integer = 0
        Try
            ' When the selection has more rows than columns, each row becomes one category. For
            ' A1:C4, the differences are 3 against 2: column A gives each row's label, and columns
            ' B and C feed series 1 and 2.
            If cR2 - cR1 > cC2 - cC1 Then 'Rows > Columns
                For iRow = cR1 To cR2
                    idx2 = 0
                    For iCol = cC1 To cC2
                        strStr = worksheet.Cells(iRow, iCol).Value.ToString()

                        If IsNumeric(strStr) Then
                            idx2 = idx2 + 1
                            Values(idx2) = Val(strStr)
                        Else
                            ' The last text cell seen becomes the label. A row with no text keeps
                            ' the previous row's label, or "New Title" for the first row.
                            strLabel = strStr
                        End If
                    Next iCol

                    ' The nth numeric cell goes to series n, so a row with fewer numbers adds
                    ' points to fewer series.
                    For idx = 1 To idx2
                        Series1(idx).Points.Add(New DevExpress.XtraCharts.SeriesPoint(strLabel, Values(idx)))
                    Next idx
                Next iRow
            Else
                ' Otherwise each column is one category, and the numbers in its rows are spread
                ' across the series by position.
                For iCol = cC1 To cC2
                    idx2 = 0
                    For iRow = cR1 To cR2
                        strStr = worksheet.Cells(iRow, iCol).Value.ToString()

                        If IsNumeric(strStr) Then
                            idx2 = idx2 + 1
                            Values(idx2) = Val(strStr)
                        Else
                            strLabel = strStr
                        End If
                    Next iRow

                    For idx = 1 To idx2
                        Series1(idx).Points.Add(New DevExpress.XtraCharts.SeriesPoint(strLabel, Values(idx)))
                    Next idx
                Next iCol
            End If
        Catch ex As Exception
            ' Any exception while reading cells or adding points discards the form without showing
            ' a chart.
            Dim strMessage As String = "The cell range you selected created an error. Make a different selection and try again."
            MessageBox.Show(strMessage, "Create Chart", MessageBoxButtons.OK, MessageBoxIcon.Error)
            frmChart.Dispose()
            Exit Sub
        End Try

        Try

            With frmChart.Chart1
                .AppearanceName = strAppearanceName
                .PaletteName = strPaletteDefaultColorName
                .PaletteBaseColorNumber = 5
                ' Clears the form's existing series so that only the series built here are shown.
                .Series.Clear()
                For idx = 1 To NumPts
                    .Series.Add(Series1(idx))
                Next idx
            End With

            frmChart.ShowDialog()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Report Chart", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Runs after both a normal close and a display error, so the form is always released.
        frmChart.Dispose()

    End Sub

    Private Sub rbHelp_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbHelp.ItemClick
        ' Passes the full path of the fixed help PDF in the application's HelpFiles folder to
        ' LaunchApp.
        LaunchApp(IO.Path.Combine(AppPath(), "HelpFiles", "Reports and Graphics.pdf"))
    End Sub

    Private Sub rbBrowseHelp_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBrowseHelp.ItemClick
        With OpenDialog
            .CheckPathExists = True
            .InitialDirectory = IO.Path.Combine(AppPath(), "HelpFiles")
            .FileName = "*.pdf"
            .Filter = "All Files (*.*)|*.*|PDF (*.pdf)|*.pdf"
            ' Filter index 2 preselects the PDF entry, and "*.pdf" starts the dialog on PDF files
            ' only.
            .FilterIndex = 2
        End With
        If OpenDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            LaunchApp(OpenDialog.FileName)
        End If
    End Sub
End Class
