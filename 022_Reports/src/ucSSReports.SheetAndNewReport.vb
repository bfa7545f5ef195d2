' Builds and displays a report in the FarPoint sheet `fp1` and keeps the ribbon in step with it. A
' wizard dialog supplies SQL text and an OLE DB connection string. `ShowReport` runs the query and
' writes a bold header row from the column names that `GetFields` parses out of the SELECT text,
' then writes one sheet row per record. `GetCellRange` and `UpdateRibbonState` mirror the style of
' the selected cell in the toggle buttons and font combos each time the selection changes. Shared
' fields carry the report SQL, connection, alternating row colours and the `FormChanged` dirty
' flag, which edit events and the properties dialog set.
Imports DevExpress.XtraSpreadsheet.Commands
Imports FarPoint.Win.Spread.Model
Imports FarPoint.Win.Spread

Partial Public Class ucSSReports
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Maps the DevExpress skin name of `frmMCReports` onto a FarPoint skin and applies it to sheet
    ''' 0; with `IsNewSheet` the sheet is first replaced by an empty `SheetView`, otherwise the
    ''' existing sheet is restyled in place.
    ''' </summary>
    Private Sub SetSpreadSkin(Optional ByVal IsNewSheet As Boolean = False)
        Dim lsView As New SheetView, lsSkinName As String
        If IsNewSheet = True Then
            fp1.Sheets(0) = lsView
        Else
            lsView = fp1.Sheets(0)
        End If


        lsSkinName = frmMCReports.DefaultLookAndFeel1.LookAndFeel.SkinName

        Select Case lsSkinName
            Case "Coffee"
                FarPoint.Win.Spread.DefaultSpreadSkins.Newspaper.Apply(lsView)
            ' The `If` yields the skin name itself when it contains "Blue", so this case matches
            ' any such name; otherwise it yields "" and matches only an empty name. Cases are
            ' tested in order, so "Coffee" and this one win before the later lists.
            Case If(InStr(lsSkinName, "Blue") > 0, lsSkinName, "")
                FarPoint.Win.Spread.DefaultSpreadSkins.Default.Apply(lsView)
            Case "Caramel"
                FarPoint.Win.Spread.DefaultSpreadSkins.Newspaper.Apply(lsView)
            Case "Money Twins", "Liquid Sky", "Glass Oceans"
                FarPoint.Win.Spread.DefaultSpreadSkins.ArcticSea.Apply(lsView)
            ' Any name containing "Black" that no earlier case caught lands here through the same
            ' `If` trick, e.g. "Office 2010 Black" gets `Metallic`.
            Case "The Asphalt World", "iMaginary", If(InStr(lsSkinName, "Black") > 0, lsSkinName, ""), "Black", "McSkin", "Foggy", "High Contrast", "Office 2007 Black", "Office 2010 Black"
                FarPoint.Win.Spread.DefaultSpreadSkins.Metallic.Apply(lsView)
            Case If(InStr(lsSkinName, "Gray") > 0, lsSkinName, ""), "London Liquid Sky", "Pumpkin", "Dark Side", "Darkroom", "Sharp Plus", "Sharp"
                FarPoint.Win.Spread.DefaultSpreadSkins.Grayscale.Apply(lsView)
            Case "Valentine", "Office 2007 Pink"
                FarPoint.Win.Spread.DefaultSpreadSkins.Rose.Apply(lsView)
            Case "Springtime", "Office 2007 Green"
                FarPoint.Win.Spread.DefaultSpreadSkins.Shamrock.Apply(lsView)
            Case Else
                FarPoint.Win.Spread.DefaultSpreadSkins.Default.Apply(lsView)
        End Select
        ' Assigns the skinned view back to sheet 0, covering both the new and the reused view.
        fp1.Sheets(0) = lsView
    End Sub
    ''' <summary>
    ''' Returns inclusive zero-based bounds through the `ByRef` arguments, using only the first
    ''' selection range. For a range with `Row` 2 and `RowCount` 3, `fpR2` is 2+3-1=4.
    ''' </summary>
    Private Sub GetCellRange(ByRef fpR1 As Long, ByRef fpR2 As Long, ByRef fpC1 As Long, ByRef fpC2 As Long)
        Dim fpCurCol As Long, fpCurRow As Long
        Dim fpCellRanges() As FarPoint.Win.Spread.Model.CellRange
        If fp1.ActiveSheet.IsBlockSelected Then
            Try
                fpCellRanges = fp1.ActiveSheet.GetSelections
                fpR1 = fpCellRanges(0).Row
                fpR2 = fpR1 + fpCellRanges(0).RowCount - 1
                fpC1 = fpCellRanges(0).Column
                fpC2 = fpC1 + fpCellRanges(0).ColumnCount - 1
                ' A range with `Row` -1 and `RowCount` -1 gives `fpR2` = -3, which is reset to the
                ' last row, while `fpR1` is raised to 0 below, so the bounds span every row;
                ' columns are handled the same way.
                If fpR2 > fp1.ActiveSheet.RowCount - 1 Or fpR2 < 0 Then
                    fpR2 = fp1.ActiveSheet.RowCount - 1
                End If
                If fpC2 > fp1.ActiveSheet.ColumnCount - 1 Or fpC2 < 0 Then
                    fpC2 = fp1.ActiveSheet.ColumnCount - 1
                End If
                If fpR1 < 0 Then fpR1 = 0
                If fpC1 < 0 Then fpC1 = 0
            Catch ex As Exception
                ' The error is shown, and any bounds assigned before the failure are kept as they
                ' stand.
                MessageBox.Show(ex.Message, "Error Retreiving Selection", MessageBoxButtons.OK)
            End Try
        Else
            ' With no block selected, all four bounds collapse onto the active cell.
            fpCurRow = fp1.ActiveSheet.ActiveRowIndex
            fpCurCol = fp1.ActiveSheet.ActiveColumnIndex
            fpR1 = fpCurRow
            fpC1 = fpCurCol
            fpR2 = fpCurRow
            fpC2 = fpCurCol
        End If
    End Sub
    ''' <summary>
    ''' Reads the style of the top-left cell of the selection only and pushes its bold, italic,
    ''' underline, alignment, font name and size into the ribbon controls.
    ''' </summary>
    Private Sub UpdateRibbonState()
        Dim fpC1 As Long, fpC2 As Long, fpR1 As Long, fpR2 As Long, fpDefFont As String, fpDefSize As String
        Dim fpBase As Model.BaseSheetStyleModel, fpStyleInfo As New FarPoint.Win.Spread.StyleInfo

        fpDefFont = "Microsoft Sans Serif" : fpDefSize = "8.25"
        GetCellRange(fpR1, fpR2, fpC1, fpC2)

        Try
            fpBase = Me.fp1.ActiveSheet.Models.Style

            ' If anything here throws, the empty `Catch` leaves the toggles as they were and the
            ' combos fall back to the defaults set above.
            fpStyleInfo = fp1.ActiveSheet.GetStyleInfo(fpR1, fpC1)
            rbItalic.Down = fpStyleInfo.Font.Italic
            rbBold.Down = fpStyleInfo.Font.Bold
            rbUnderline.Down = fpStyleInfo.Font.Underline

            'Set combo styles to reflect formatting
            fpDefFont = fpStyleInfo.Font.Name
            fpDefSize = fpStyleInfo.Font.Size.ToString

            ' Each alignment button is set independently, so a cell aligned other than left,
            ' center or right leaves all three up.
            If Me.fp1.ActiveSheet.GetStyleInfo(fpR1, fpC1).HorizontalAlignment = CellHorizontalAlignment.Left Then
                rbAlignLeft.Down = True
            Else
                rbAlignLeft.Down = False
            End If
            If Me.fp1.ActiveSheet.GetStyleInfo(fpR1, fpC1).HorizontalAlignment = CellHorizontalAlignment.Center Then
                rbAlignCenter.Down = True
            Else
                rbAlignCenter.Down = False
            End If
            If Me.fp1.ActiveSheet.GetStyleInfo(fpR1, fpC1).HorizontalAlignment = CellHorizontalAlignment.Right Then
                rbAlignRight.Down = True
            Else
                rbAlignRight.Down = False
            End If

        Catch ex As Exception
        End Try

        ' Runs after the `Try` so the combos are always written, with defaults on failure.
        cboFontStyles.EditValue = fpDefFont
        cboFontSize.EditValue = fpDefSize
    End Sub
    Private Sub rnNewReport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rnNewReport.ItemClick
        ' The wizard hands back the SQL in its `Tag` and the connection in a text box; it is
        ' disposed whether or not OK was pressed.
        If frmRptWizard.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.Cursor = Cursors.WaitCursor
            RptSQL = CStr(frmRptWizard.Tag)
            RptConn = frmRptWizard.txtConnection.Text
            ShowReport(RptSQL, RptConn)
            Me.Cursor = Cursors.Default
        End If
        frmRptWizard.Dispose()
    End Sub
    ''' <summary>
    ''' Parses the column list of a SELECT statement into `FNames` starting at index 1. It skips the
    ''' first six characters and keeps text up to the first "FROM". For example, "SELECT a.ID, Name
    ''' FROM t" yields `FNames(1)`="a.ID", `FNames(2)`="Name", `FCount`=2.
    ''' </summary>
    Private Sub GetFields(ByVal strSQL As String, ByVal FNames() As String, ByRef FCount As Integer)
        Dim strFields As String, intPos As Short
        strFields = Mid(strSQL, 7, Len(strSQL))
        intPos = InStr(strFields, "FROM")
        strFields = Mid(strFields, 1, intPos - 1)
        FCount = 0
        ' Splitting stops after 99 commas, so the trailing remainder goes to index 100 at most,
        ' the upper bound of the caller's array.
        Do While InStr(strFields, ",") > 0 And FCount < 99
            intPos = InStr(strFields, ",")
            If intPos > 0 Then
                FCount = FCount + 1
                FNames(FCount) = Trim(Mid$(strFields, 1, intPos - 1))
                strFields = Trim(Mid(strFields, intPos + 1, Len(strFields)))
            End If
        Loop
        If Len(strFields) > 0 Then
            FCount = FCount + 1
            FNames(FCount) = Trim(strFields)
        End If
    End Sub
    ''' <summary>
    ''' Clears the form, then fills the active sheet: row 0 is the header and each record follows on
    ''' the next row. Field `col` (1-based) goes into sheet column `col - 1`.
    ''' </summary>
    Private Sub ShowReport(ByVal strSQL As String, ByVal strConn As String)
        ResetForm()
        Dim Count As Integer, Str As String, cnn As System.Data.OleDb.OleDbConnection, cmd As System.Data.OleDb.OleDbCommand
        Dim FieldCount As Integer, FieldNames(100) As String
        Dim FontName As String, FontSize As Single
        Dim rst As System.Data.OleDb.OleDbDataReader, row As Integer, col As Integer
        FieldCount = 0
        cnn = New System.Data.OleDb.OleDbConnection(strConn)
        cmd = New System.Data.OleDb.OleDbCommand
        Try
            cnn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Show Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Returns before any sheet content is written if the connection cannot be opened; a
            ' failing reader likewise stops after only the reset.
            Exit Sub
        End Try
        Try
            cmd.Connection = cnn
            cmd.CommandText = strSQL
            rst = cmd.ExecuteReader
        Catch ex As Exception
            MessageBox.Show(ex.Message + vbCrLf + vbCrLf + strSQL, "Show Report (Open Reader)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' Column names come from the SQL text, not from the reader schema, so the reader lookup
        ' below depends on them matching the returned columns.
        GetFields(strSQL, FieldNames, FieldCount)
        row = 0 : col = -1 : Count = 0
        Str = "" : FontName = "Microsoft Sans Serif" : FontSize = CSng("8.25")
        For col = 1 To FieldCount
            ' Strips everything up to the first dot, so "a.ID" becomes "ID" for both the header
            ' and the reader lookup.
            If InStr(FieldNames(col), ".") > 0 Then
                Count = InStr(FieldNames(col), ".")
                Str = Mid(FieldNames(col), Count + 1, Len(FieldNames(col)))
            Else
                Str = FieldNames(col)
            End If
            If Trim(Str) <> "" Then
                With fp1.ActiveSheet.Cells(row, col - 1)
                    .Text = Trim(Str)
                    .Font = New Font(FontName, FontSize, FontStyle.Bold)
                    .HorizontalAlignment = CellHorizontalAlignment.Center
                End With
                Dim fpSize As Size
                fpSize = fp1.ActiveSheet.GetPreferredCellSize(row, col - 1)
                ' Columns are only ever widened to fit content, never narrowed.
                If fpSize.Width > fp1.ActiveSheet.Columns(col - 1).Width Then fp1.ActiveSheet.Columns(col - 1).Width = fpSize.Width
            End If
        Next col
        If rst.HasRows = True Then
            Do While rst.Read
                row = row + 1
                For col = 1 To FieldCount
                    If InStr(FieldNames(col), ".") > 0 Then
                        Count = InStr(FieldNames(col), ".")
                        Str = Mid(FieldNames(col), Count + 1, Len(FieldNames(col)))
                    Else
                        Str = FieldNames(col)
                    End If
                    ' Null values leave the cell empty; any value `IsDate` accepts, including
                    ' date-like text, is shown as a short date.
                    If Not IsDBNull(rst(Str)) Then
                        If IsDate(rst(Str)) Then fp1.ActiveSheet.Cells(row, col - 1).Text = FormatDateTime(CDate(rst(Str)), DateFormat.ShortDate) Else fp1.ActiveSheet.Cells(row, col - 1).Text = rst(Str).ToString
                        Dim fpSize As Size
                        fpSize = fp1.ActiveSheet.GetPreferredCellSize(row, col - 1)
                        If fpSize.Width > fp1.ActiveSheet.Columns(col - 1).Width Then fp1.ActiveSheet.Columns(col - 1).Width = fpSize.Width
                    End If
                Next col
            Loop
        End If
        ' Trims the sheet to the field count and to the header plus data rows, e.g. 5 records
        ' leave `row` at 5 and `RowCount` at 6.
        fp1.ActiveSheet.ColumnCount = FieldCount
        fp1.ActiveSheet.RowCount = row + 1
        rst.Close() : cnn.Close()


        ' Turns on click-to-sort with a descending indicator for every report column.
        For col = 0 To fp1.ActiveSheet.ColumnCount - 1
            With fp1.ActiveSheet.Columns(col)
                .SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Descending
                .ShowSortIndicator = True
                .AllowAutoSort = True
            End With
        Next col
    End Sub
    ''' <summary>
    ''' Preloads the dialog with the stored colours. Alternating row 0 takes the odd colours and row
    ''' 1 the even ones.
    ''' </summary>
    Private Sub rbProperties_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbProperties.ItemClick
        frmSSProperties.cpEvenBack.EditValue = RptEvenBack
        frmSSProperties.cpEvenFore.EditValue = RptEvenFore
        frmSSProperties.cpOddBack.EditValue = RptOddBack
        frmSSProperties.cpOddFore.EditValue = RptOddFore
        If frmSSProperties.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim spSheet As SheetView

            Try
                spSheet = fp1.Sheets(0) : spSheet.AlternatingRows.Count = 2
                spSheet.AlternatingRows(0).BackColor = frmSSProperties.cpOddBack.EditValue
                spSheet.AlternatingRows(0).ForeColor = frmSSProperties.cpOddFore.EditValue
                spSheet.AlternatingRows(1).BackColor = frmSSProperties.cpEvenBack.EditValue
                spSheet.AlternatingRows(1).ForeColor = frmSSProperties.cpEvenFore.EditValue
                spSheet = Nothing
            Catch ex As Exception
                MessageBox.Show(Err.Description, "Apply Settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            ' The chosen colours are stored and the form marked changed even when applying them to
            ' the sheet raised an error.
            RptEvenBack = frmSSProperties.cpEvenBack.EditValue
            RptEvenFore = frmSSProperties.cpEvenFore.EditValue
            RptOddBack = frmSSProperties.cpOddBack.EditValue
            RptOddFore = frmSSProperties.cpOddFore.EditValue
            FormChanged = True
        End If
        frmSSProperties.Dispose()
    End Sub
    Private Sub ucSSReports_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets the border defaults and clears the dirty flag before the sheet is reset. Making
        ' cell (0,0) active gives `UpdateRibbonState` a defined cell to read.
        FormChanged = False : fpBorderColor = System.Drawing.Color.Black : fpBorderWidth = 1
        ResetForm() : fp1.ActiveSheet.SetActiveCell(0, 0) : UpdateRibbonState()
    End Sub
    ''' <summary>
    ''' This and the handlers below mark the form as modified on any edit or appearance change of
    ''' the sheet.
    ''' </summary>
    Private Sub fp1_EditChange(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.EditorNotifyEventArgs) Handles fp1.EditChange
        FormChanged = True
    End Sub
    Private Sub fp1_FontChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles fp1.FontChanged
        FormChanged = True
    End Sub
    Private Sub fp1_ForeColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles fp1.ForeColorChanged
        FormChanged = True
    End Sub
    Private Sub fp1_MarginChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles fp1.MarginChanged
        FormChanged = True
    End Sub
    Private Sub fp1_RowHeightChanged(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.RowHeightChangedEventArgs) Handles fp1.RowHeightChanged
        FormChanged = True
    End Sub
    Private Sub fp1_SelectionChanged(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.SelectionChangedEventArgs) Handles fp1.SelectionChanged
        ' Keeps the ribbon toggles and combos matching the newly selected cell.
        UpdateRibbonState()
    End Sub
End Class
