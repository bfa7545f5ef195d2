' Ribbon commands for the spreadsheet control fp1 are turned into cell formatting: font toggles,
' colors, alignment, wrapping, borders, row and column sizes, headers, grid lines and zoom. Nearly
' every command first calls GetCellRange, whose four outputs are used as first row, last row,
' first column and last column, and then applies the change to that block on the active sheet.
' Border width and color are held in the fields fpBorderWidth and fpBorderColor, which the
' thickness and color buttons set and the border buttons read later. Zoom works the same way
' through ZoomFac. Most commands set FormChanged to True after they change the sheet.
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread.Model
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Preview
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports System.Drawing.Printing

Partial Public Class ucSSReports
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Flips one font flag for every cell in the selection and keeps the other two: 0 is bold, 1 is
    ''' italic and 2 is underline. Each cell is flipped on its own state, so a mixed selection
    ''' swaps. With bold in A1 and none in A2, pressing Bold gives A1 regular and A2 bold. Any other
    ''' value of ToggleStyle changes no font.
    ''' </summary>
    Private Sub SetFontStyle(ByVal ToggleStyle As Short)
        Dim CurCell As Cell
        Dim MyStyle As New StyleInfo
        Dim col, row As Long
        Dim st, sd, sf, sti As Long

        FormChanged = True
        Dim FontName As String = "Microsoft Sans Serif"
        Dim FontSize As Single = "8.25"
        Dim B, I, u As Boolean

        Try
            ' These combo values are replaced inside the loop by each cell's own font name and
            ' size, so toggling never changes a cell's face or size.
            FontName = CType(cboFontStyles.EditValue, String)
            FontSize = CType(cboFontSize.EditValue, Single)
            GetCellRange(st, sd, sf, sti)
            For row = st To sd
                For col = sf To sti
                    CurCell = fp1.ActiveSheet.Cells(row, col)
                    MyStyle = fp1.ActiveSheet.GetStyleInfo(row, col)

                    B = MyStyle.Font.Bold
                    I = MyStyle.Font.Italic
                    u = MyStyle.Font.Underline
                    FontName = MyStyle.Font.Name
                    ' Val is run on the size, so a size such as 10.5 is carried over with its
                    ' fraction.
                    FontSize = CType(Val(MyStyle.Font.Size), Single)

                    If ToggleStyle = 0 Then 'bold
                        ' The cell is bold, so every branch here rebuilds the font without Bold
                        ' and keeps the italic and underline flags as they were. For example, bold
                        ' with underline becomes underline only.
                        If B = True Then
                            If I = True And u = True Then
                                CurCell.Font = New Drawing.Font(FontName, FontSize, FontStyle.Italic Or FontStyle.Underline)
                            ElseIf I = False And u = True Then
                                CurCell.Font = New Drawing.Font(FontName, FontSize, FontStyle.Underline)
                            ElseIf I = True And u = False Then
                                CurCell.Font = New Drawing.Font(FontName, FontSize, FontStyle.Italic)
                            Else
                                CurCell.Font = New Drawing.Font(FontName, FontSize, FontStyle.Regular)
                            End If
                        Else
                            ' The cell is not bold, so every branch here adds Bold to whatever
                            ' italic and underline flags the cell already has.
                            If I = True And u = True Then
                                CurCell.Font = New Drawing.Font(FontName, FontSize, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
                            ElseIf I = False And u = True Then
                                CurCell.Font = New Drawing.Font(FontName, FontSize, FontStyle.Bold Or FontStyle.Underline)
                            ElseIf I = True And u = False Then
                                CurCell.Font = New Drawing.Font(FontName, FontSize, FontStyle.Bold Or FontStyle.Italic)
                            Else
                                CurCell.Font = New Drawing.Font(FontName, FontSize, FontStyle.Bold)
                            End If
                        End If
                    ElseIf ToggleStyle = 1 Then 'italic
                        ' The italic case follows the same pattern: italic cells lose Italic,
                        ' other cells gain it, and bold and underline stay as they were.
                        If I = True Then
                            If B = True And u = True Then
                                CurCell.Font = New Drawing.Font(FontName, FontSize, FontStyle.Bold Or FontStyle.Underline)
                            ElseIf B = False And u = True Then
                                CurCell.Font = New Drawing.Font(FontName, FontSize, FontStyle.Underline)
                            ElseIf B = True And u = False Then
                                CurCell.Font = New Drawing.Font(FontName, FontSize, FontStyle.Bold)
                            Else
                                CurCell.Font = New Drawing.Font(FontName, FontSize, FontStyle.Regular)
                            End If
                        Else
                            If B = True And u = True Then
                                CurCell.Font = New Drawing.Font(FontName, FontSize, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
                            ElseIf B = False And u = True Then
                                CurCell.Font = New Drawing.Font(FontName, FontSize, FontStyle.Italic Or FontStyle.Underline)
                            ElseIf B = True And u = False Then
                                CurCell.Font = New Drawing.Font(FontName, FontSize, FontStyle.Bold Or FontStyle.Italic)
                            Else
                                CurCell.Font = New Drawing.Font(FontName, FontSize, FontStyle.Italic)
                            End If
                        End If
                    ElseIf ToggleStyle = 2 Then 'underline
                        ' The underline case follows the same pattern, keeping bold and italic as
                        ' they were.
                        If u = True Then
                            If B = True And I = True Then
                                CurCell.Font = New Drawing.Font(FontName, FontSize, FontStyle.Bold Or FontStyle.Italic)
                            ElseIf B = False And I = True Then
                                CurCell.Font = New Drawing.Font(FontName, FontSize, FontStyle.Italic)
                            ElseIf B = True And I = False Then
                                CurCell.Font = New Drawing.Font(FontName, FontSize, FontStyle.Bold)
                            Else
                                CurCell.Font = New Drawing.Font(FontName, FontSize, FontStyle.Regular)
                            End If
                        Else
                            If B = True And I = True Then
                                CurCell.Font = New Drawing.Font(FontName, FontSize, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
                            ElseIf B = False And I = True Then
                                CurCell.Font = New Drawing.Font(FontName, FontSize, FontStyle.Italic Or FontStyle.Underline)
                            ElseIf B = True And I = False Then
                                CurCell.Font = New Drawing.Font(FontName, FontSize, FontStyle.Bold Or FontStyle.Underline)
                            Else
                                CurCell.Font = New Drawing.Font(FontName, FontSize, FontStyle.Underline)
                            End If
                        End If
                    End If
                Next
            Next
        Catch ex As Exception
            ' Cells processed before the failure keep their new font, because nothing is rolled
            ' back.
            MessageBox.Show(ErrorToString(), "Error Setting Font Style", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the face and size picked in the two combos to every selected cell and rebuilds each
    ''' cell's style flags, so bold, italic and underline survive the change.
    ''' </summary>
    Private Sub FontChange()
        Dim B, I, u As Boolean
        Dim CurCell As Cell
        Dim col, row As Long
        Dim st, sd, sf, sti As Long
        Dim FontSize As Single = "8.25"
        Dim FontName As String = "Microsoft Sans Serif"
        Dim MyStyle As New StyleInfo

        FormChanged = True
        Try
            GetCellRange(st, sd, sf, sti)
            FontName = CStr(cboFontStyles.EditValue)
            FontSize = CType(cboFontSize.EditValue, Single)
            ' A size below 1 ends the method before any cell is touched, although FormChanged has
            ' already been set.
            If FontSize < 1 Then
                Exit Sub
            End If

            For row = st To sd
                For col = sf To sti
                    MyStyle = fp1.ActiveSheet.GetStyleInfo(row, col)
                    B = MyStyle.Font.Bold
                    I = MyStyle.Font.Italic
                    u = MyStyle.Font.Underline
                    CurCell = fp1.ActiveSheet.Cells(row, col)
                    ' Each cell keeps its own bold, italic and underline flags together.
                    Dim NewStyle As FontStyle = FontStyle.Regular
                    If B = True Then NewStyle = NewStyle Or FontStyle.Bold
                    If I = True Then NewStyle = NewStyle Or FontStyle.Italic
                    If u = True Then NewStyle = NewStyle Or FontStyle.Underline
                    CurCell.Font = New Drawing.Font(FontName, FontSize, NewStyle)
                Next
            Next
        Catch ex As Exception
            MessageBox.Show(ErrorToString(), "Text Formatting Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub
    ''' <summary>
    ''' The three style buttons all share SetFontStyle, and the number passed selects which flag is
    ''' flipped.
    ''' </summary>
    Private Sub rbBold_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBold.ItemClick
        SetFontStyle(0)
    End Sub

    Private Sub rbItalic_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbItalic.ItemClick
        SetFontStyle(1)

    End Sub

    Private Sub rbUnderline_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbUnderline.ItemClick
        SetFontStyle(2)
    End Sub

    Private Sub cpFillColor_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cpFillColor.EditValueChanged
        Dim c1, r1, r2, c2 As Long
        GetCellRange(r1, r2, c1, c2)
        ' One assignment colors the whole rectangle, from its top-left to its bottom-right corner.
        fp1.ActiveSheet.Cells(r1, c1, r2, c2).BackColor = cpFillColor.EditValue
        FormChanged = True

    End Sub

    Private Sub cpForeColor_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cpForeColor.EditValueChanged
        Dim c1, r1, r2, c2 As Long
        GetCellRange(r1, r2, c1, c2)
        fp1.ActiveSheet.Cells(r1, c1, r2, c2).ForeColor = cpForeColor.EditValue
        FormChanged = True

    End Sub

    Private Sub rbAlignLeft_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAlignLeft.ItemClick
        Dim column, column1, row, row1 As Long
        GetCellRange(row, row1, column, column1)
        ' The alignment is set on the range before UpdateRibbonState runs.
        fp1.ActiveSheet.Cells(row, column, row1, column1).HorizontalAlignment = CellHorizontalAlignment.Left
        UpdateRibbonState()
        FormChanged = True

    End Sub

    Private Sub rbAlignRight_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAlignRight.ItemClick
        Dim column, column1, row, row1 As Long
        GetCellRange(row, row1, column, column1)
        fp1.ActiveSheet.Cells(row, column, row1, column1).HorizontalAlignment = CellHorizontalAlignment.Right
        UpdateRibbonState()
        FormChanged = True

    End Sub

    Private Sub rbAlignCenter_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAlignCenter.ItemClick
        Dim column, column1, row, row1 As Long
        GetCellRange(row, row1, column, column1)
        fp1.ActiveSheet.Cells(row, column, row1, column1).HorizontalAlignment = CellHorizontalAlignment.Center
        UpdateRibbonState()
        FormChanged = True

    End Sub

    Private Sub rbWordWrap_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbWordWrap.ItemClick
        Dim column, column1, row, row1 As Long
        GetCellRange(row, row1, column, column1)
        ' The same RichTextCellType object is assigned to the whole range, and it replaces
        ' whatever cell type those cells had before.
        Dim rt As New RichTextCellType
        rt.Multiline = True
        rt.WordWrap = True
        fp1.ActiveSheet.Cells(row, column, row1, column1).CellType = rt
        UpdateRibbonState()
        FormChanged = True

    End Sub

    Private Sub rbMergeAcross_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbMergeAcross.ItemClick
        ' Despite the button's name, no cells are merged. Cell overflow is switched on or off for
        ' the whole root view, whatever the selection. Each click flips the setting, and the
        ' overflow width limit is set to 200 every time.
        Dim sv As SpreadView = fp1.GetRootWorkbook()
        sv.AllowCellOverflow = Not sv.AllowCellOverflow
        sv.SetMaximumCellOverflowWidth(200)
        FormChanged = True

    End Sub

    Private Sub rbBorderBottom_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBorderBottom.ItemClick
        Dim c1, r1, r2, c2 As Long
        GetCellRange(r1, r2, c1, c2)
        ' LineBorder takes its side flags as left, top, right, bottom. Assigning Border replaces
        ' each cell's whole border, so applying Bottom after Top leaves only the bottom line. The
        ' width and color are whatever the thickness and color buttons last stored.
        fp1.ActiveSheet.Cells(r1, c1, r2, c2).Border = New FarPoint.Win.LineBorder(fpBorderColor, fpBorderWidth, False, False, False, True)
        FormChanged = True
    End Sub

    Private Sub rbBorderTop_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBorderTop.ItemClick
        Dim r1, r2, c1, c2 As Long
        GetCellRange(r1, r2, c1, c2)
        fp1.ActiveSheet.Cells(r1, c1, r2, c2).Border = New FarPoint.Win.LineBorder(fpBorderColor, fpBorderWidth, False, True, False, False)
        FormChanged = True
    End Sub

    Private Sub rbBorderLeft_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBorderLeft.ItemClick
        Dim r1, r2, c1, c2 As Long
        GetCellRange(r1, r2, c1, c2)
        fp1.ActiveSheet.Cells(r1, c1, r2, c2).Border = New FarPoint.Win.LineBorder(fpBorderColor, fpBorderWidth, True, False, False, False)
        FormChanged = True
    End Sub

    Private Sub rbBorderRight_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBorderRight.ItemClick
        Dim c1, c2, r1, r2 As Long
        GetCellRange(r1, r2, c1, c2)
        fp1.ActiveSheet.Cells(r1, c1, r2, c2).Border = New FarPoint.Win.LineBorder(fpBorderColor, fpBorderWidth, False, False, True, False)
        FormChanged = True
    End Sub

    Private Sub rbBorderNone_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBorderNone.ItemClick
        Dim c1, r1, r2, c2 As Long
        GetCellRange(r1, r2, c1, c2)
        ' An empty border is built with all four sides off, which clears any lines the cells had.
        fp1.ActiveSheet.Cells(r1, c1, r2, c2).Border = New FarPoint.Win.LineBorder(fpBorderColor, fpBorderWidth, False, False, False, False)
        FormChanged = True

    End Sub

    ''' <summary>
    ''' The variable names do not match what they hold. ncols receives the last row and nRows
    ''' receives the last column, and they are then turned into counts. For example, rows 2 to 5 and
    ''' columns 1 to 3 give ncols = 4 rows and nRows = 3 columns.
    ''' </summary>
    Private Sub rbBorderOutside_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBorderOutside.ItemClick
        Dim Row, Col, ncols, nRows As Long
        Dim area As CellRange
        Dim lb As FarPoint.Win.LineBorder
        GetCellRange(Row, ncols, Col, nRows)
        ncols = ncols - Row + 1
        nRows = nRows - Col + 1
        area = New CellRange(Row, Col, ncols, nRows)
        ' Only the color is passed, so fpBorderWidth does not affect this outline.
        lb = New FarPoint.Win.LineBorder(fpBorderColor)
        ' Only the outer edge of the block gets lines, while inner cell edges are left as they
        ' were.
        fp1.ActiveSheet.SetOutlineBorder(area, lb)
        FormChanged = True

    End Sub

    Private Sub rbBorderAll_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBorderAll.ItemClick
        Dim c1, r1, r2, c2 As Long
        GetCellRange(r1, r2, c1, c2)
        fp1.ActiveSheet.Cells(r1, c1, r2, c2).Border = New FarPoint.Win.LineBorder(fpBorderColor, fpBorderWidth, True, True, True, True)
        FormChanged = True
    End Sub

    Private Sub rbBorderThin_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBorderThin.ItemClick
        ' Thin, Medium and Heavy only store a width of 1, 2 or 3 pixels. Existing borders do not
        ' change until a border button is pressed again.
        fpBorderWidth = 1

    End Sub

    Private Sub rbBorderMedium_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBorderMedium.ItemClick
        fpBorderWidth = 2

    End Sub

    Private Sub rbBorderHeavy_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbBorderHeavy.ItemClick
        fpBorderWidth = 3
    End Sub

    Private Sub cpBorderColor_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cpBorderColor.EditValueChanged
        ' The color is stored for later border commands and is not applied to any cell here.
        fpBorderColor = cpBorderColor.EditValue
    End Sub

    Private Sub rbRemoveColumn_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRemoveColumn.ItemClick
        Dim Col, Row, Col1, Row1 As Long
        GetCellRange(Row, Row1, Col, Col1)
        ' Only the first column of the selection is removed. With columns 3 to 5 selected, only
        ' column 3 goes.
        fp1.ActiveSheet.RemoveColumns(Col, 1)
        FormChanged = True
    End Sub

    Private Sub rbRemoveRow_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRemoveRow.ItemClick
        Dim Col, Row, Col1, Row1 As Long
        GetCellRange(Row, Row1, Col, Col1)
        ' Only the first row of the selection is removed, in the same way as the column command.
        fp1.ActiveSheet.RemoveRows(Row, 1)
        FormChanged = True

    End Sub

    ''' <summary>
    ''' Opens the font dialog filled with the top-left cell's font and text color, then applies the
    ''' chosen font and color to the whole selection.
    ''' </summary>
    Private Sub FormatFont()
        Dim CurCell As Cell
        Dim st, sd, sf, sti As Long
        Dim FontName As String = "Microsoft Sans Serif"
        Dim FontSize As Long = "8.25"
        Try
            GetCellRange(st, sd, sf, sti)
            CurCell = fp1.ActiveSheet.Cells(st, sf)
            With FontDialog1
                .ShowColor = True
                .Font = CurCell.Font
                .Color = CurCell.ForeColor
            End With
            ' Cancel leaves the cells unchanged, yet FormChanged is still set after the Try block.
            If FontDialog1.ShowDialog() <> DialogResult.Cancel Then
                FormChanged = True
                fp1.ActiveSheet.Cells(st, sf, sd, sti).Font = FontDialog1.Font
                fp1.ActiveSheet.Cells(st, sf, sd, sti).ForeColor = FontDialog1.Color
                UpdateRibbonState()
            End If
        Catch ex As Exception
            MessageBox.Show(ErrorToString(), "Format Font Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
        FormChanged = True
    End Sub

    ''' <summary>
    ''' Shows the format dialog and, on OK, applies its border, color and lock options to the
    ''' selected block. Each option group is applied only when its check box is ticked.
    ''' </summary>
    Private Sub CellProperties()
        Dim br1, br2, bc1, bc2, cr, i As Long
        Dim t, l, b, r As Boolean

        GetCellRange(br1, br2, bc1, bc2)
        frmFormatCells.ShowDialog()

        If frmFormatCells.DialogResult = Windows.Forms.DialogResult.OK Then
            If frmFormatCells.ckUseBorder.Checked = True Then
                ' The border side buttons keep their on state as the text True in Tag, so a Tag
                ' holding anything else leaves that side off.
                If frmFormatCells.brTop.Tag = CStr("True") Then
                    t = True
                End If
                If frmFormatCells.brBottom.Tag = CStr("True") Then
                    b = True
                End If
                If frmFormatCells.brLeft.Tag = CStr("True") Then
                    l = True
                End If
                If frmFormatCells.brRight.Tag = CStr("True") Then
                    r = True
                End If
                ' The list index is shifted by one, so the first thickness entry gives a width of
                ' 1.
                Dim bThickness As Short = frmFormatCells.cboThickness.SelectedIndex + 1
                ' Index 0 gives a plain line, 1 a rounded line and 2 a double line, which takes no
                ' thickness. Index 3 gives a bevel with black as its second color. Any other index
                ' sets no border.
                Select Case frmFormatCells.cboLineStyles.SelectedIndex
                    Case 0
                        fp1.ActiveSheet.Cells(br1, bc1, br2, bc2).Border = New FarPoint.Win.LineBorder(frmFormatCells.BoxColor.BackColor, bThickness, l, t, r, b)
                    Case 1
                        fp1.ActiveSheet.Cells(br1, bc1, br2, bc2).Border = New FarPoint.Win.RoundedLineBorder(frmFormatCells.BoxColor.BackColor, bThickness, l, t, r, b)
                    Case 2
                        fp1.ActiveSheet.Cells(br1, bc1, br2, bc2).Border = New FarPoint.Win.DoubleLineBorder(frmFormatCells.BoxColor.BackColor, l, t, r, b)
                    Case 3
                        fp1.ActiveSheet.Cells(br1, bc1, br2, bc2).Border = New FarPoint.Win.BevelBorder(1, frmFormatCells.BoxColor.BackColor, Drawing.Color.Black, bThickness, l, t, r, b)
                End Select
                ' The outline is applied after the side borders, so its lines replace theirs on
                ' the outer edge. For example, rows 2 to 4 and columns 1 to 2 give i = 3 rows and
                ' cr = 2 columns.
                If frmFormatCells.pbOutside.Tag = CStr("True") Then 'outside border
                    i = br2 - br1 + 1
                    cr = bc2 - bc1 + 1
                    Dim area As New CellRange(br1, bc1, i, cr)
                    Dim lb As New FarPoint.Win.LineBorder(frmFormatCells.BoxColor.BackColor)
                    fp1.ActiveSheet.SetOutlineBorder(area, lb)
                End If

            End If
            If frmFormatCells.ckUseColors.Checked = True Then
                ' Text color and fill color are always applied together, taken from the BackColor
                ' of the dialog's two sample boxes.
                fp1.ActiveSheet.Cells(br1, bc1, br2, bc2).ForeColor = frmFormatCells.TextColor.BackColor
                fp1.ActiveSheet.Cells(br1, bc1, br2, bc2).BackColor = frmFormatCells.FillColor.BackColor

            End If
            ' This option can only lock cells. Leaving the box unticked does not unlock cells that
            ' were locked before.
            If frmFormatCells.ckLockCells.Checked = True Then fp1.ActiveSheet.Cells(br1, bc1, br2, bc2).Locked = True
        End If
        ' FormChanged is set and the dialog is disposed even when the dialog was cancelled.
        FormChanged = True
        frmFormatCells.Dispose()
    End Sub
    ''' <summary>
    ''' The Format Cells button and the Cells group caption button open the same dialog.
    ''' </summary>
    Private Sub rbFormatCells_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFormatCells.ItemClick
        CellProperties()
    End Sub

    Private Sub rgCells_CaptionButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Ribbon.RibbonPageGroupEventArgs) Handles rgCells.CaptionButtonClick
        CellProperties()
    End Sub

    ''' <summary>
    ''' The Fonts group caption button and the Format Font button share FormatFont.
    ''' </summary>
    Private Sub rgFonts_CaptionButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Ribbon.RibbonPageGroupEventArgs) Handles rgFonts.CaptionButtonClick
        FormatFont()
    End Sub

    Private Sub rbFormatFont_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbFormatFont.ItemClick
        FormatFont()

    End Sub

    ''' <summary>
    ''' Asks for a new height, using the first selected row's current height as the default, and
    ''' gives every selected row that height.
    ''' </summary>
    Private Sub rbRowHeight_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRowHeight.ItemClick
        Dim currHeight As Long
        Dim st, sd, sf, sti As Long
        Dim newHeight As String

        GetCellRange(st, sd, sf, sti)
        Try
            ' A column index below 1 is raised to 1 so the cell used to read the row height can be
            ' addressed.
            If sf < 1 Then sf = 1
            currHeight = fp1.ActiveSheet.Cells(st, sf).Row.Height
            newHeight = InputBox("Enter New row height in the space provides and click enter", "Row Height", currHeight.ToString)
            ' Cancelling the InputBox returns an empty string, which fails IsNumeric. The method
            ' then exits without setting FormChanged.
            If Not (IsNumeric(newHeight)) Then
                Exit Sub
            End If
            ' The last row becomes a row count. For example, rows 3 to 6 give sd = 4.
            sd = sd - st + 1
            fp1.ActiveSheet.SetMultipleRowHeights(st, sd, Val(newHeight))
        Catch ex As Exception
            MessageBox.Show(ErrorToString(), "Set Rows Height", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
        FormChanged = True
    End Sub

    ''' <summary>
    ''' Mirrors the row height command for columns, using the first selected column's width as the
    ''' default.
    ''' </summary>
    Private Sub rbColumnWidth_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbColumnWidth.ItemClick
        Dim currWidth As Long
        Dim st, sd, sf, sti As Long
        Dim newWidth As String

        GetCellRange(st, sd, sf, sti)

        Try
            ' A row index below 1 is raised to 1 so the cell used to read the column width can be
            ' addressed.
            If st < 1 Then st = 1
            currWidth = fp1.ActiveSheet.Cells(st, sf).Column.Width
            newWidth = InputBox("Enter New column width in the space provides and click enter", "Column Width", currWidth.ToString)
            If Not (IsNumeric(newWidth)) Then
                Exit Sub
            End If
            ' The last column becomes a column count. For example, columns 2 to 4 give sti = 3.
            sti = sti - sf + 1
            fp1.ActiveSheet.SetMultipleColumnWidths(sf, sti, Val(newWidth))
        Catch ex As Exception
            MessageBox.Show(ErrorToString(), "Set Columns Width", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
        FormChanged = True
    End Sub

    Private Sub rbToggleHeaders_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbToggleHeaders.ItemClick
        With fp1.ActiveSheet
            ' Row headers always follow the column header state, so the two are shown or hidden
            ' together. Whenever headers are shown, column headers are set to letters.
            If .ColumnHeaderVisible = False Then
                .ColumnHeaderAutoText = HeaderAutoText.Letters
                .ColumnHeaderVisible = True
                .RowHeaderVisible = True
            Else
                .ColumnHeaderVisible = False
                .RowHeaderVisible = False
            End If
        End With
        FormChanged = True

    End Sub

    Private Sub rbToggleGrid_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbToggleGrid.ItemClick
        Dim lns As New GridLine(GridLineType.None)
        Dim st As String
        Dim lsolid As New GridLine(GridLineType.Flat)

        ' The grid line type is compared by its name. Only None switches the lines on, and any
        ' other type switches both directions off.
        st = fp1.ActiveSheet.HorizontalGridLine.Type.ToString
        If st = "None" Then
            fp1.ActiveSheet.HorizontalGridLine = lsolid
            fp1.ActiveSheet.VerticalGridLine = lsolid
        Else
            fp1.ActiveSheet.HorizontalGridLine = lns
            fp1.ActiveSheet.VerticalGridLine = lns
        End If

        FormChanged = True
    End Sub

    Private Sub rbZoomIn_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbZoomIn.ItemClick
        ' ZoomFac holds the zoom as a percent and moves in steps of 10, capped at 225. For
        ' example, 220 becomes 230, then 225, giving a factor of 2.25. Zoom does not set
        ' FormChanged.
        ZoomFac += 10
        If ZoomFac > 225 Then ZoomFac = 225
        fp1.ActiveSheet.ZoomFactor = (CDbl(ZoomFac / 100))
    End Sub

    Private Sub rbZoomOut_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbZoomOut.ItemClick
        ' Zooming out moves in the same steps but never goes below 50 percent, a factor of 0.5.
        ZoomFac -= 10
        If ZoomFac < 50 Then ZoomFac = 50
        fp1.ActiveSheet.ZoomFactor = (CDbl(ZoomFac / 100))
    End Sub

End Class
