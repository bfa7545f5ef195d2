' Saves and loads the report definition (connection, SQL and title) as a pipe-delimited .rps text
' file, and reopens it through frmRptWizard to rebuild the report. It also saves, exports, opens,
' prints and previews the fp1 spread, and adds SUM formulas, inserted rows and columns, and bar
' charts from the selected cells. Save and open record the current path in sbFileName.Caption and
' reset FormChanged, and SaveFile reuses that path. Printing and PDF export share SetPrintInfo,
' which sets zoom 1 for the job and then restores the previous zoom.
Imports DevExpress.XtraBars
Imports System.IO
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model
Imports System.Drawing.Printing
Imports DevExpress.XtraRichEdit.Commands
Imports DevExpress.XtraRichEdit
Imports System.Text
Imports DevExpress.XtraRichEdit.API.Native
Imports FarPoint.Win

Partial Public Class ucSSReports
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region " Setup "
    ''' <summary>
    ''' Saves only when connection and SQL are both non-blank; the title is stored untrimmed. The
    ''' file is written as "conn|sql|title" and read back by BreakupFileString.
    ''' </summary>
    Private Sub rbSaveSetup_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveSetup.ItemClick
        If Trim(RptConn) <> "" And Trim(RptSQL) <> "" Then
            Dim SaveData As String = Trim(RptConn) & "|" & Trim(RptSQL) & "|" & RptTitle
            ' Command() returns the process command-line arguments, so the echo appears only when
            ' the program was started with exactly "DevMode".
            If Command() = "DevMode" Then
                MessageBox.Show(SaveData, "Development_SAVE", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            With SaveDialog
                .AddExtension = True
                .FileName = "Report"
                .Filter = "Report Setup|*.rps"
                .Title = "Save Setup"
            End With

            If SaveDialog.ShowDialog = DialogResult.OK Then
                Dim SaveFile As String = SaveDialog.FileName
                Try
                    ' An existing file is deleted first so File.Create starts from an empty file.
                    If File.Exists(SaveFile) Then
                        File.Delete(SaveFile)
                    End If
                    Dim fs As FileStream = File.Create(SaveFile)
                    ' GetBytes does not emit the byte order mark, so the file holds only the UTF-8
                    ' text of SaveData.
                    Dim info As Byte() = New UTF8Encoding(True).GetBytes(SaveData)
                    fs.Write(info, 0, info.Length)
                    fs.Close()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Save Setup", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return
                End Try
            End If
        Else
            MessageBox.Show("Cannot save the report setup because it is not setup correctly.", "Save Setup", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Public Sub OpenSetup()
        With OpenDialog
            .FileName = "*.rps"
            .Filter = "Report Setup|*.rps"
            .Title = "Open Setup"
        End With

        If OpenDialog.ShowDialog = DialogResult.OK Then
            Me.Cursor = Cursors.WaitCursor
            Dim SaveFile As String = OpenDialog.FileName
            Try
                ' Reads the whole file in chunks; New Byte(1024) gives 1025 bytes because VB array
                ' bounds are inclusive.
                Dim fs As FileStream = File.Open(SaveFile, FileMode.Open, FileAccess.Read)
                Dim stream As Byte() = New Byte(1024) {}
                Dim FileString As String = ""
                Dim s As UTF8Encoding = New UTF8Encoding(True)
                Dim ReadCount As Integer = fs.Read(stream, 0, stream.Length)
                While ReadCount > 0
                    FileString = FileString & s.GetString(stream, 0, ReadCount)
                    ReadCount = fs.Read(stream, 0, stream.Length)
                End While
                If Command() = "DevMode" Then
                    MessageBox.Show(FileString, "Development_SAVE", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
                fs.Close()

                ' Sets RptConn, RptSQL and RptTitle, which then seed the wizard.
                BreakupFileString(FileString)

                frmRptWizard.LoadSql(RptSQL, RptConn)
                ' Only on OK is the report rebuilt, using the SQL the wizard leaves in its Tag and
                ' the text of its connection box; on cancel the values loaded from the file stay
                ' in RptConn and RptSQL.
                If frmRptWizard.ShowDialog() = DialogResult.OK Then
                    'done
                    RptSQL = frmRptWizard.Tag
                    RptConn = CType(frmRptWizard.txtConnection, DevExpress.XtraEditors.TextEdit).Text
                    ShowReport(RptSQL, RptConn)
                End If
                frmRptWizard.Dispose()
            Catch ex As Exception
                Me.Cursor = Cursors.Default
                MessageBox.Show(ex.Message, "Open Setup", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End Try
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub rbOpenSetup_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbOpenSetup.ItemClick
        OpenSetup()
    End Sub

    ''' <summary>
    ''' Splits on successive "|" characters: "A|B|C" gives connection A, SQL B and title C. A
    ''' missing first or second pipe leaves RptConn or RptSQL unchanged, and the title is the text
    ''' after the last pipe consumed, or up to a third pipe if one exists.
    ''' </summary>
    Private Sub BreakupFileString(ByVal SavedFile As String)
        Dim D As Integer = InStr(SavedFile, "|")
        If D > 0 Then
            RptConn = Mid(SavedFile, 1, D - 1)
            SavedFile = Mid(SavedFile, D + 1, Len(SavedFile))
        End If

        D = InStr(SavedFile, "|")
        If D > 0 Then
            RptSQL = Mid(SavedFile, 1, D - 1)
            SavedFile = Mid(SavedFile, D + 1, Len(SavedFile))
        End If

        D = InStr(SavedFile, "|")
        If D > 0 Then
            RptTitle = Mid(SavedFile, 1, D - 1)
            SavedFile = Mid(SavedFile, D + 1, Len(SavedFile))
        Else
            RptTitle = SavedFile
        End If
    End Sub

#End Region

#Region " Save Report "
    ''' <summary>
    ''' FileType is the 1-based filter index: 1 native rxml, 2 xml, 3 xls, 4 html. Callers here pass
    ''' 1, 3 or 4.
    ''' </summary>
    Private Sub SaveFileAS(Optional ByVal FileType As Short = 1)
        With SaveDialog
            .AddExtension = True
            .Filter = "Native Format (rxml)|*.rxml|XML (xml)|*.xml|Excel (xls)|*.xls|Web Page (html)|*.html"
            .FilterIndex = FileType
        End With

        'Display the Dialog
        If SaveDialog.ShowDialog = DialogResult.OK Then
            SaveTheFile(SaveDialog.FileName)
        End If
    End Sub

    Private Sub SaveTheFile(ByVal SaveFileName As String)
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The format is picked by searching for the extension text anywhere in the path,
            ' tested in the order html, xls, xml; .rxml and any other name fall through to the
            ' native save.
            If InStr(SaveFileName, ".html") <> 0 Then
                fp1.ActiveSheet.SaveHtml(SaveFileName)
            ElseIf InStr(SaveFileName, ".xls") <> 0 Then
                fp1.SaveExcel(SaveFileName, IncludeHeaders.BothCustomOnly)
            ElseIf InStr(SaveFileName, ".xml") <> 0 Then
                fp1.Save(SaveFileName, False)
            Else
                fp1.Save(SaveFileName, False)
            End If

            ' The caption becomes the current document path that SaveFile reuses, and clearing
            ' FormChanged marks the sheet as saved.
            sbFileName.Caption = SaveFileName
            FormChanged = False
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ErrorToString(), "Saving File Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub SaveFile()
        Dim FileName As String
        FileName = sbFileName.Caption

        ' With no saved path yet, or a path that no longer exists, the user is sent to Save As in
        ' native format.
        If Not File.Exists(FileName) Then SaveFileAS() : Return
        SaveTheFile(FileName)

    End Sub
#End Region

#Region " Printing Reports "
    'Set PntPreview = True if you want to preview the displayed output
    Public Sub SetPrintInfo(ByVal pntPreview As Boolean, Optional ByVal pntColor As Boolean = True,
                            Optional ByVal PrintPDF As Boolean = False)
        'Get the current zoom factor
        Dim PreviousZoom As Single = fp1.ActiveSheet.ZoomFactor

        'Set the zoom to 1 for printing the sheet
        fp1.ActiveSheet.ZoomFactor = 1

        ' Built fresh on each call, so no settings from an earlier print job carry over.
        Dim pnt As New PrintInfo

        If PrintPDF = True Then
            Try
                With SaveDialog
                    .Filter = "PDF|*.pdf"
                    .FilterIndex = 0
                    ' Cancelling the PDF file dialog restores the zoom before leaving, because it
                    ' was already forced to 1.
                    If .ShowDialog() <> DialogResult.OK Then fp1.ActiveSheet.ZoomFactor = PreviousZoom : Return
                End With

                ' The spread is saved in native form to the chosen path, and the same path is then
                ' set as the PDF target for the print job below.
                If SaveDialog.FileName <> "" Then
                    fp1.Save(SaveDialog.FileName, False)
                    Me.Cursor = Cursors.Default
                    pnt.PdfFileName = SaveDialog.FileName
                    pnt.PrintToPdf = True
                    Me.Cursor = Cursors.WaitCursor
                End If
            Catch ex As Exception
                Me.Cursor = Cursors.Default
                MessageBox.Show(Err.Description, "Error Opening File", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End Try
        End If

        Me.Cursor = Cursors.WaitCursor
        Try
            With pnt
                .UseSmartPrint = False 'Not supported for Vista 64
                .Centering = Centering.None
                .JobName = "Print Form"
                .PrintNotes = PrintNotes.None
                .PrintShapes = False
                .ShowShadows = False

                ' Orientation, headers and grid follow the RptPrint* settings kept elsewhere on
                ' this control.
                If Not RptPrintPortrait Then
                    .Orientation = PrintOrientation.Landscape
                Else
                    .Orientation = PrintOrientation.Portrait
                End If

                .ShowColor = pntColor
                If RptPrintHeaders Then
                    .ShowColumnHeader = PrintHeader.Show
                    .ShowRowHeader = PrintHeader.Show
                Else
                    .ShowColumnHeader = PrintHeader.Hide
                    .ShowRowHeader = PrintHeader.Hide
                End If
                .ShowGrid = RptPrintGrid

                pnt.Header = RptTitle & vbCrLf & vbCrLf
                ' In the spread's print codes /p is the page number, /n a line break and /pc the
                ' page count, so page 3 of 10 prints "This is Page 3" above "of 10 Pages".
                pnt.Footer = "This is Page /p/nof /pc Pages"

                .ShowPrintDialog = True
                .AbortMessage = "Do you want to cancel the printing?"

                ' A PDF export never previews, whatever pntPreview says.
                If PrintPDF Then .Preview = False Else .Preview = pntPreview
            End With

            ' The settings are applied to sheet 0 and sheet 0 is printed, which is not necessarily
            ' the active sheet whose zoom was changed.
            fp1.Sheets(0).PrintInfo = pnt
            fp1.PrintSheet(0)
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Dim strErr As String = "An error occurred while trying to print the current document." & vbCrLf & vbCrLf & Err.Description
            MessageBox.Show(strErr, "Printing Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        'Need to wait before you can set it back to the previous zoom, otherwise it will not work
        Dim i As Int16
        ' 20000 empty iterations; the limit fits in Int16, whose maximum is 32767.
        For i = 1 To 20000
        Next

        fp1.ActiveSheet.ZoomFactor = PreviousZoom

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub rbPrintReport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintReport.ItemClick
        SetPrintInfo(False)
    End Sub

    Private Sub rbPrintPreview_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPrintPreview.ItemClick
        SetPrintInfo(True)
    End Sub
#End Region

    Private Sub FileOpen()

        Try
            With OpenDialog
                .FileName = ""
                .Filter = "All Files|*.*|DALTATO Reports|*.rxml|Excel File|*.xls|Extensive Markup|*.xml|Older Format|*.ss"
                ' Index 2 preselects the *.rxml filter, since filter indexes start at 1.
                .FilterIndex = 2
            End With

            'Display the Dialog
            If OpenDialog.ShowDialog = DialogResult.OK Then
                If OpenDialog.FileName <> "" Then OpenFile(OpenDialog.FileName)
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description, "Error Opening File", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub
    Private Sub rbOpenReport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbOpenReport.ItemClick
        FileOpen()
    End Sub

#Region " Opening and Saving Report Files "
    Private Sub OpenFile(ByVal filename As String)

        ' Blank and missing names are rejected with a warning before any loading starts.
        If Trim(filename) = "" Then
            MessageBox.Show("No file was selected to open.", "Open Document", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        If Not File.Exists(filename) Then
            MessageBox.Show(String.Format("File does not exist: {0}", filename), "Open File", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        Else
            Try
                Me.Cursor = Cursors.WaitCursor
                ' Matches "xls" anywhere in the name, so both .xls and .xlsx load the first
                ' workbook sheet (index 0) into the active sheet; the path is read from
                ' OpenDialog, not from the filename argument.
                If InStr(filename, "xls") <> 0 Then '.xls or .xlsx
                    Dim SheetToOpen As Integer = 0
                    fp1.ActiveSheet.OpenExcel(OpenDialog.FileName, SheetToOpen)
                ElseIf InStr(filename, ".rxml") <> 0 Then 'Extensionless Markup Language
                    fp1.Open(filename)
                ElseIf InStr(filename, ".xml") <> 0 Then 'XML format (old version of rxml)
                    fp1.Open(filename)
                ElseIf InStr(filename, ".ss") <> 0 Then 'Older version
                    fp1.ActiveSheet.OpenSpreadFile(OpenDialog.FileName)
                End If

                ' A name that matches none of the four tests loads nothing but still becomes the
                ' current path.
                sbFileName.Caption = filename

                fp1.ActiveSheet.SetActiveCell(0, 0)
                Me.Cursor = Cursors.Default
            Catch ex As Exception
                MessageBox.Show(Err.Description, "Error Opening File", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            ' These resets run whether or not the load succeeded: active cell at the top-left,
            ' zoom 1, ribbon state and spread skin refreshed.
            fp1.ActiveSheet.SetActiveCell(0, 0)
            fp1.ZoomFactor = 1
            UpdateRibbonState()
            SetSpreadSkin(False)
        End If
    End Sub

    Private Sub rbSaveReport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveReport.ItemClick
        SaveFileAS(1)
    End Sub

    ''' <summary>
    ''' Same as the Export Excel ribbon button: Save As with the xls filter preselected.
    ''' </summary>
    Public Sub ExportExcel()
        SaveFileAS(3)
    End Sub

    Private Sub rbExportExcel_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExportExcel.ItemClick
        SaveFileAS(3)
    End Sub

    Private Sub rbExportHTML_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExportHTML.ItemClick
        SaveFileAS(4)
    End Sub

    ''' <summary>
    ''' PDF export goes through the print path with preview off and colour on.
    ''' </summary>
    Private Sub rbExportPDF_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbExportPDF.ItemClick
        SetPrintInfo(False, True, True)
    End Sub

#End Region

#Region " Page Setup "
    Public Sub PrintSetup()
        fp1.ShowPageSetup(fp1.ActiveSheet, True, True)
    End Sub

    Private Sub rbPageSetup_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbPageSetup.ItemClick
        fp1.ShowPageSetup(fp1.ActiveSheet, True, True)
    End Sub
#End Region

#Region " Sum Data "
    ''' <summary>
    ''' Builds a SUM formula from the selection, whose bounds come from GetCellRange. When r1 = r2
    ''' and c1 &lt; c2 it sums the cells at first index c1 to c2-1 into the cell at c2; when c1 = c2
    ''' and r1 &lt; r2 it sums second index r1 to r2-1 into the cell at r2.
    ''' </summary>
    Private Sub rbAutoSum_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAutoSum.ItemClick
        Dim c1, c2, r1, r2 As Long
        GetCellRange(c1, c2, r1, r2)

        If r1 = r2 And c1 < c2 Then
            'Sum column
            fp1.ActiveSheet.Cells(c1, r1, c2, r2).CellType = New FarPoint.Win.Spread.CellType.NumberCellType
            Dim CalCell As Cell = fp1.ActiveSheet.Cells(c2, r1)
            Dim SumIt As String = "SUM("
            Dim tcell As Cell
            Dim i As Long
            ' Example: c1 = 2, c2 = 5 joins the text of cells 2, 3 and 4 as "SUM(x,y,z)" with a
            ' comma after all but the last; with c2 = c1 + 1 the formula has a single term.
            For i = c1 To c2 - 1
                tcell = fp1.ActiveSheet.Cells(i, r1)
                SumIt = SumIt & tcell.ToString(tcell)
                If i < c2 - 1 Then
                    SumIt = SumIt & ","
                Else
                    SumIt = SumIt & ")"
                End If
            Next

            CalCell.Formula = SumIt
        ElseIf c1 = c2 And r1 < r2 Then
            'Sum row
            fp1.ActiveSheet.Cells(c1, r1, c2, r2).CellType = New FarPoint.Win.Spread.CellType.NumberCellType
            Dim CalCell As Cell = fp1.ActiveSheet.Cells(c1, r2)
            Dim SumIt As String = "SUM("
            Dim tcell As Cell
            Dim i As Long
            For i = r1 To r2 - 1
                tcell = fp1.ActiveSheet.Cells(c1, i)
                SumIt = SumIt & tcell.ToString(tcell)
                If i < r2 - 1 Then
                    SumIt = SumIt & ","
                Else
                    SumIt = SumIt & ")"
                End If
            Next

            CalCell.Formula = SumIt
        Else
            MessageBox.Show("Please only select a single row or a single column of cells for SUM function.", "SUM CELLS", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        ' Set in every branch, including when the selection is rejected with a message.
        FormChanged = True
    End Sub
#End Region

    Private Sub rbInsertLeft_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbInsertLeft.ItemClick
        Dim R2, R1, C1, C2 As Long
        GetCellRange(C1, C2, R1, R2)
        ' Inserts one column at the index held in R1.
        fp1.ActiveSheet.AddColumns(R1, 1)
        FormChanged = True
    End Sub

    Private Sub rbInsertAbove_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbInsertAbove.ItemClick
        Dim R2, R1, C1, C2 As Long
        GetCellRange(C1, C2, R1, R2)
        ' Inserts one row at the index held in C1.
        fp1.ActiveSheet.AddRows(C1, 1)
        FormChanged = True
    End Sub

#Region " Charts "
    Private Sub rbCreateChart_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbCreateChart.ItemClick
        ' A block selection is required; a single active cell is not enough.
        If Not fp1.ActiveSheet.IsBlockSelected Then
            MessageBox.Show("No information selected to base chart on", "Create Chart", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        Dim R2, R1, C1, C2 As Long
        GetCellRange(C1, C2, R1, R2)

        'Make sure it is numeric, at least for the first column
        Dim i As Integer
        Dim HasData As Boolean = False
        ' Checks the cells at first index C1 across R1..R2 and needs at least one numeric value.
        For i = R1 To R2
            If IsNumeric(fp1.ActiveSheet.Cells(C1, i).Text) Then
                HasData = True
            End If
        Next

        If Not HasData Then
            MessageBox.Show("No numeric information selected to base chart on", "Create Chart", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        'Process through each item and see if it has data in it.
        Dim NumCnt As Integer = 0
        ' Counts the cells in that same span that are numeric or blank.
        For i = R1 To R2
            If IsNumeric(fp1.ActiveSheet.Cells(C1, i).Text) Then 'Got a number.. good
                NumCnt += 1
            Else
                If Trim(fp1.ActiveSheet.Cells(C1, i).Text) = "" Then
                    NumCnt += 1
                End If
            End If
        Next

        ' Aborts when every cell is numeric or blank: R1 = 0, R2 = 4 gives five cells, and five
        ' numeric or blank cells gives 4 >= 4. At least one text cell is needed, which DoChart
        ' uses as the point label.
        If NumCnt - 1 >= R2 - R1 Then 'Got too many other types of data
            MessageBox.Show("The information you selected will not correctly buid a chart. Action Aborted", "Create Chart", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        Me.Cursor = Cursors.WaitCursor
        DoChart()
        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Builds one bar series per position in the selection and shows it in a modal frmChart. For
    ''' each first index from C1 to C2, the k-th numeric cell becomes a point in series k, labelled
    ''' with the last text cell seen.
    ''' </summary>
    Private Sub DoChart()
        Dim frmChart As New BellaVel.frmChart()
        Dim R2, R1, C1, C2 As Long
        GetCellRange(C1, C2, R1, R2)


        Dim GraphLoc As Integer
        Dim SeriesLoc As Integer
        ' Arrays run 0..DataAvail, but only indexes 1..DataAvail are used; series 0 is never
        ' created.
        Dim DataAvail As Integer = R2 - R1
        Dim GraphLoc1(DataAvail) As DevExpress.XtraCharts.Series
        Dim DataVals(DataAvail) As Double
        Dim tempLoc1 As Integer
        Dim GraphTitle As String = "New Title"

        Dim i As Integer
        For i = 1 To DataAvail
            ' Example: R1 = 0, R2 = 3 gives DataAvail 3 and series "Series 1" to "Series 3"; Str
            ' adds a leading space for positive numbers.
            GraphLoc1(i) = New DevExpress.XtraCharts.Series("Series" & Str(i), DevExpress.XtraCharts.ViewType.Bar)
        Next

        Dim StrLine As String
        Dim StrLine1 As String

        StrLine = "Nature Colors"

        StrLine1 = "Nature Colors"
        ' Overwrites the previous value, so the palette used below is "Northern Lights"; StrLine
        ' is not read.
        StrLine1 = "Northern Lights"

        Dim RPos, CPos As Integer
        GraphLoc = 0
        Try
            For RPos = C1 To C2
                GraphLoc = 0
                For CPos = R1 To R2
                    ' Numeric cells fill DataVals from index 1 upward. If every cell in the span
                    ' is numeric, the count exceeds DataAvail, the index goes out of range, and
                    ' the catch below shows the error.
                    If IsNumeric(fp1.ActiveSheet.Cells(RPos, CPos).Text) Then
                        GraphLoc += 1
                        DataVals(GraphLoc) = fp1.ActiveSheet.Cells(RPos, CPos).Text
                    Else
                        ' The label is not reset between passes, so a pass with no text cell
                        ' reuses the previous label, or "New Title" on the first pass.
                        GraphTitle = fp1.ActiveSheet.Cells(RPos, CPos).Text
                    End If
                Next CPos
                ' Example: cells "Q1", 10, 20, 30 add (Q1, 10) to series 1, (Q1, 20) to series 2
                ' and (Q1, 30) to series 3.
                For SeriesLoc = 1 To GraphLoc
                    GraphLoc1(SeriesLoc).Points.Add(New DevExpress.XtraCharts.SeriesPoint(GraphTitle, DataVals(SeriesLoc)))
                Next
            Next RPos

        Catch ex As Exception
            Dim tmpStr As String
            tmpStr = "The cell range you selected created an error. Make a different selection and try again."
            MessageBox.Show(tmpStr, "Create Chart", MessageBoxButtons.OK, MessageBoxIcon.Error)
            frmChart.Dispose()
            Return
        End Try

        Try
            With frmChart.Chart1
                .AppearanceName = "Nature Colors"
                .PaletteName = StrLine1
                .PaletteBaseColorNumber = 5
                ' Clears the chart's existing series before adding the ones built here.
                .Series.Clear()
                For tempLoc1 = 1 To DataAvail
                    .Series.Add(GraphLoc1(tempLoc1))
                Next tempLoc1
            End With

            frmChart.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Report Chart", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' The chart form is disposed after the dialog closes, or after a display error is
        ' reported.
        frmChart.Dispose()
    End Sub
#End Region

    ''' <summary>
    ''' Same path as the Export PDF ribbon button.
    ''' </summary>
    Public Sub ExportPDF()
        SetPrintInfo(False, True, True)
    End Sub

End Class
