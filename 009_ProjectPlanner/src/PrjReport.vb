' Builds a printable summary of the project held in ProjectDesigner's SS1 grid by copying its
' project row and task rows into the four-column sheet of fp1 when the form loads. Ribbon buttons
' then print it, save it as PDF, or export it to Excel or HTML. All of these act on the sheet that
' CreateReport filled, so they rely on Load having run first. Printing and PDF output go through
' SetPrintInfo, which builds one PrintInfo. File exports go through SaveFileAS, which sets up the
' dialog, and SaveTheFile, which picks the writer.
Imports DevExpress.Utils
Imports System.Runtime.InteropServices
Public Class PrjReport

    Private Sub CreateReport()
        ' In the source sheet, row 1 holds the project values: column 8 the title, 2 and 3 dates,
        ' 4 and 5 times, 6 a mode flag and 9 notes. Task rows start at row 5.
        Dim MyShet As FarPoint.Win.Spread.SheetView = ProjectDesigner.SS1.ActiveSheet
        Dim RepSheet As FarPoint.Win.Spread.SheetView = fp1.ActiveSheet
        Dim nGrid As New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None)
        With RepSheet
            .ColumnCount = 4
            .SetColumnWidth(0, 150)
            .SetColumnWidth(1, 170)
            .SetColumnWidth(2, 150)
            .SetColumnWidth(3, 170)
            .RowHeaderVisible = False
            .ColumnHeaderVisible = False
            .HorizontalGridLine = nGrid
            .VerticalGridLine = nGrid
            .SetText(1, 0, "Setup: " & MyShet.GetText(1, 8))
            .AddSpanCell(1, 0, 1, 4)
            .Cells(1, 0).Font = New Font("Ariel", 14, FontStyle.Bold)
            .Cells(1, 0).ForeColor = Color.Blue
            ' A flag equal to 1 reports start and finish times from columns 4 and 5. Any other
            ' value reports the dates from columns 2 and 3.
            If MyShet.GetText(1, 6) <> 1 Then
                .SetText(2, 0, "Start Date")
                .SetText(2, 1, MyShet.GetText(1, 2))
                .SetText(2, 2, "Finish Date")
                .SetText(2, 3, MyShet.GetText(1, 3))
            Else
                .SetText(2, 0, "Start Time")
                .SetText(2, 1, MyShet.GetText(1, 4))
                .SetText(2, 2, "Finish Time")
                .SetText(2, 3, MyShet.GetText(1, 5))
            End If
            .SetText(3, 0, "Project Notes")
            .SetText(3, 1, MyShet.GetText(1, 9))
            .AddSpanCell(3, 1, 1, 3)
            .Cells(2, 1, 2, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(2, 3, 2, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .Cells(2, 0, 2, 3).Font = New Font("Ariel", 10, FontStyle.Regular)
            .Cells(2, 0, 2, 3).ForeColor = Color.Black
            ' One border covers the date row and the notes row across all four columns, so they
            ' read as a single boxed block.
            .Cells(2, 0, 3, 3).Border = New FarPoint.Win.LineBorder(Color.DarkGray, 1, True, True, True, True)
            .SetText(6, 0, "PROJECT TASKS")
            .Cells(6, 0).Font = New Font("Ariel", 14, FontStyle.Bold)
            .Cells(6, 0).ForeColor = Color.Blue
            .Cells(6, 0, 6, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
            .AddSpanCell(6, 0, 1, 4)
            ' MRow starts at 1 and grows by 7 per task, so the first task block starts at row 8,
            ' below the banner on row 6. Each block fills rows MRow to MRow+5 and leaves MRow+6
            ' empty as a spacer. For example, the second shown task's title lands on row 15.
            Dim MRow As Long = 1
            ' Tasks are read from every other row starting at 5 (5, 7, 9 and so on). A row whose
            ' column 0 trims to empty is skipped without moving MRow, so skipped rows leave no gap
            ' in the report.
            For T As Long = 5 To MyShet.RowCount - 1 Step 2
                If Trim(MyShet.GetText(T, 0)) <> "" Then
                    MRow = MRow + 7
                    .SetText(MRow, 0, MyShet.GetText(T, 0))
                    .AddSpanCell(MRow, 0, 1, 4)
                    .Cells(MRow, 0).Font = New Font("Ariel", 14, FontStyle.Bold)
                    .Cells(MRow, 0).ForeColor = Color.Blue
                    .SetRowHeight(MRow, 30)
                    .SetText(MRow + 1, 0, "Task Start")
                    .SetText(MRow + 1, 2, "Task Finish")
                    ' This reuses the project-level flag, so the task times or dates match the
                    ' kind shown in the header.
                    If MyShet.GetText(1, 6) <> 1 Then
                        .SetText(MRow + 1, 1, MyShet.GetText(T, 2))
                        .SetText(MRow + 1, 3, MyShet.GetText(T, 3))
                    Else
                        .SetText(MRow + 1, 1, MyShet.GetText(T, 4))
                        .SetText(MRow + 1, 3, MyShet.GetText(T, 5))
                    End If
                    ' Source columns 10 to 12 hold the three assignments, 7 the percent done, 8
                    ' the task notes and 9 the completion notes.
                    .SetText(MRow + 2, 0, "Assignment 1")
                    .SetText(MRow + 2, 1, MyShet.GetText(T, 10))
                    .SetText(MRow + 2, 2, "Assignment 2")
                    .SetText(MRow + 2, 3, MyShet.GetText(T, 11))
                    .SetText(MRow + 3, 0, "Assignment 3")
                    .SetText(MRow + 3, 1, MyShet.GetText(T, 12))
                    .SetText(MRow + 3, 2, "Precent Done")
                    .SetText(MRow + 3, 3, MyShet.GetText(T, 7))
                    .SetText(MRow + 4, 0, "Task Notes")
                    .SetText(MRow + 4, 1, MyShet.GetText(T, 8))
                    .AddSpanCell(MRow + 4, 1, 1, 3)
                    .SetText(MRow + 5, 0, "Completion Notes")
                    .SetText(MRow + 5, 1, MyShet.GetText(T, 9))
                    .AddSpanCell(MRow + 5, 1, 1, 3)
                    .Cells((MRow + 1), 0, MRow + 5, 3).Border = New FarPoint.Win.LineBorder(Color.DarkGray, 1, True, True, True, True)
                    .Cells((MRow + 1), 1, MRow + 3, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
                    .Cells(MRow + 1, 3, MRow + 3, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
                End If
            Next
            ' Setting the row count ends the sheet right after the last block's spacer row. With
            ' no tasks, MRow stays 1 and the sheet keeps 8 rows, so the title, header block and
            ' banner are still shown.
            RepSheet.RowCount = MRow + 7
        End With
    End Sub

    Private Sub PrjReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        CreateReport()
    End Sub

    Private Sub rbClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbClose.ItemClick
        Me.Close()
    End Sub
    ''' <summary>
    ''' pntPreview decides whether a preview is shown, but only when PrintPDF is False.
    ''' </summary>
    Private Sub SetPrintInfo(ByVal pntPreview As Boolean, Optional ByVal pntColor As Boolean = True, Optional ByVal PrintPDF As Boolean = False)
        Dim pi As New FarPoint.Win.Spread.PrintInfo
        ' For PDF, the file is chosen first. Cancelling the dialog leaves before the wait cursor
        ' is set, and nothing is printed.
        If PrintPDF = True Then
            Try
                With SaveDialog
                    .Filter = "PDF|*.pdf"
                    .FilterIndex = 0
                    If .ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                End With
                ' When the name is empty, PrintToPdf stays False, and the same PrintInfo is later
                ' sent to the normal print path.
                If SaveDialog.FileName <> "" Then
                    Cursor = Cursors.Default
                    pi.PdfFileName = SaveDialog.FileName
                    pi.PrintToPdf = True
                    Cursor = Cursors.WaitCursor
                End If
            Catch ex As Exception
                Cursor = Cursors.Default
                MessageBox.Show(Err.Description, "Error Opening File", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
        End If

        Cursor = Cursors.WaitCursor

        ' The same formatting string starts the header. The header then adds the project title
        ' from row 1, column 8 of the designer grid, so the page header matches the report's title
        ' row. That header also serves as the job name.
        Dim footer As String = "/fn""Arial""/fz""18""/fb1/fi0/fu1/fk0/fs1/c"
        Dim mTitle As String = ProjectDesigner.SS1.ActiveSheet.GetText(1, 8)
        Dim Header As String = footer & "/f1" & mTitle & "/n"

        Try
            'Print the design
            With pi
                .UseSmartPrint = False
                .Centering = FarPoint.Win.Spread.Centering.Horizontal
                .Header = Header
                .JobName = Header
                .Footer = "This is Page /p/nof /pc Pages"
                .PrintNotes = FarPoint.Win.Spread.PrintNotes.None
                ' Don't print the shapes on the sheet
                .PrintShapes = False
                ' Don't show shadows on the print-out
                .ShowShadows = False
                ' Print a margin on the top and bottom
                .Margin.Top = 1
                .Margin.Bottom = 1
                .Orientation = FarPoint.Win.Spread.PrintOrientation.Portrait
                .ShowBorder = False
                .ShowColumnHeader = FarPoint.Win.Spread.PrintHeader.Show
                .ShowRowHeader = FarPoint.Win.Spread.PrintHeader.Show
                .ShowGrid = True
                .ShowPrintDialog = True
                ' Message to display when print button selected on print dialog
                .AbortMessage = "Do you want to cancel the printing?"
                ' Display a print preview of the last sheet?
                If PrintPDF Then
                    .Preview = False
                Else
                    .Preview = pntPreview
                End If
            End With
            ' The settings are attached to sheet 0 and that sheet is printed. This assumes sheet 0
            ' is the active sheet that CreateReport filled.
            Me.fp1.Sheets(0).PrintInfo = pi
            Me.fp1.PrintSheet(0)
            If PrintPDF Then
                ' The success message is shown once PrintSheet returns without throwing.
                MessageBox.Show("The PDF file was saved" & vbNewLine & SaveDialog.FileName, "Save as PDF", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Dim er As String = "An error occurred while trying to print the current document." & vbNewLine & vbNewLine & Err.Description
            MessageBox.Show(er, "Printing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' A Short holds values up to 32767, so the 20000-step loop below fits.
        Dim i As Short
        'This nasty code is implemented to handle a timing issue 
        'other techniques could be used, the most elegant would be
        'overriding a print button on the ribbon using advanced ribbon and menu
        'examples on the xtraediting site
        For i = 1 To 20000
        Next i
        ' The cursor is reset after both the success path and the error path.
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' FileType is the 1-based FilterIndex into the four filters: 1 ppr, 2 xml, 3 xls, 4 html. The
    ''' Excel button passes 3 and the HTML button passes 4.
    ''' </summary>
    Private Sub SaveFileAS(Optional ByVal FileType As Short = 1)
        With SaveDialog
            .AddExtension = True
            .Filter = "Native Format (ppr)|*.ppr|XML (xml)|*.xml|Excel (xls)|*.xls|Web Page (html)|*.html"
            .FilterIndex = FileType
        End With
        If SaveDialog.ShowDialog = Windows.Forms.DialogResult.OK Then SaveTheFile(SaveDialog.FileName)
    End Sub
    ''' <summary>
    ''' The writer is chosen by searching for the extension anywhere in the name, in the order html,
    ''' xls, xml. A name matching none of them, such as one ending in .ppr, writes nothing and shows
    ''' no message.
    ''' </summary>
    Private Sub SaveTheFile(ByVal SaveFileName As String)
        Try
            Cursor = Cursors.WaitCursor
            If InStr(SaveFileName, ".html") <> 0 Then
                fp1.ActiveSheet.SaveHtml(SaveFileName)
            ElseIf InStr(SaveFileName, ".xls") <> 0 Then
                fp1.SaveExcel(SaveFileName, FarPoint.Win.Spread.Model.IncludeHeaders.BothCustomOnly)
            ElseIf InStr(SaveFileName, ".xml") <> 0 Then
                fp1.Save(SaveFileName, False)
            End If
            Cursor = Cursors.Default
        Catch Ex As Exception
            Cursor = Cursors.Default
            ' Any failure while writing resets the cursor first, so the warning is not shown under
            ' a wait cursor.
            MessageBox.Show(ErrorToString, "Saving File Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub rbExportPDF_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExportPDF.ItemClick
        ' This path exports to PDF with no preview. The first argument is ignored here because
        ' PrintPDF forces Preview off.
        SetPrintInfo(False, True, True)
    End Sub

    Private Sub rbExportExcel_ItemPress(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExportExcel.ItemPress
        SaveFileAS(3)
    End Sub

    Private Sub rbExportHTML_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExportHTML.ItemClick
        SaveFileAS(4)
    End Sub

    Private Sub rbPrint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrint.ItemClick
        ' This path sends the sheet to the printer without a preview. The print dialog still opens
        ' because ShowPrintDialog is set.
        SetPrintInfo(False, True)
    End Sub
End Class
