' Stands in for DevExpress.XtraSpreadsheet.SpreadsheetControl: shows the first worksheet of its
' document in a grid (values, fonts, colours, alignment, widths, heights), with Save As and Print
' Preview commands; prints through System.Drawing.Printing.
Imports System.Drawing.Printing
Imports DevExpress.Spreadsheet

Namespace DevExpress.XtraSpreadsheet

    Public Class SpreadsheetControl
        Inherits UserControl
        Implements ISpreadsheetControl

        ''' <summary>
        ''' Set read-only, so cells can't be edited here, whereas the library's control lets the
        ''' user type into cells.
        ''' </summary>
        Private ReadOnly grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
            .AllowUserToDeleteRows = False, .BackgroundColor = Color.White, .RowHeadersWidth = 50}
        Private ReadOnly tools As New ToolStrip With {.Dock = DockStyle.Top}

        Private shown As Worksheet

        Public ReadOnly Property Document As IWorkbook = New Workbook Implements ISpreadsheetControl.Document
        Public ReadOnly Property WorksheetDisplayArea As New WorksheetDisplayArea

        Public Sub New()
            tools.Items.Add("Save As...", Nothing, AddressOf SaveAsClick)
            tools.Items.Add("Print Preview", Nothing, Sub() ShowRibbonPrintPreview())
            AddHandler grid.CellPainting, AddressOf PaintCell
            AddHandler grid.SelectionChanged, AddressOf KeepSelection
            AddHandler refresher.Tick, AddressOf RefreshWhenChanged
            refresher.Start()
            Controls.Add(grid)
            Controls.Add(tools)
        End Sub

        ' The code writes cells straight into the document, so the shown sheet is compared with it
        ' twice a second and shown again when its cells changed.
        Private ReadOnly refresher As New Timer With {.Interval = 500}
        Private shownSignature As String = ""

        ''' <summary>
        ''' The signature holds only each used cell's position, text and boldness, so a change of
        ''' colour, fill or size alone is not shown until the control becomes visible again, while
        ''' the library's control redraws on any document change.
        ''' </summary>
        Private Function Signature(ws As Worksheet) As String
            Dim sb As New System.Text.StringBuilder()
            For Each c As Cell In ws.UsedCells
                sb.Append(c.RowIndex).Append(","c).Append(c.ColumnIndex).Append("="c).Append(c.Text).Append(If(c.Font.Bold, "b", "")).Append(ChrW(1))
            Next
            Return sb.ToString()
        End Function

        Private Sub RefreshWhenChanged(sender As Object, e As EventArgs)
            If Not Visible OrElse Document.Worksheets.Count = 0 Then Return
            Dim ws As Worksheet = Document.Worksheets(0)
            If ws IsNot shown OrElse Signature(ws) <> shownSignature Then ShowSheet()
        End Sub

        ' The grid's selection, as one block, is the worksheet's selected range.
        Private Sub KeepSelection(sender As Object, e As EventArgs)
            ' A scattered selection is stored as its bounding block, so cells B2 and D5 give the
            ' one range B2:D5, while the library keeps each selected range apart.
            If shown Is Nothing OrElse grid.SelectedCells.Count = 0 Then Return
            Dim cells = grid.SelectedCells.Cast(Of DataGridViewCell)()
            shown.SelectedRanges.Clear()
            shown.SelectedRanges.Add(shown.Range.FromLTRB(cells.Min(Function(c) c.ColumnIndex), cells.Min(Function(c) c.RowIndex), cells.Max(Function(c) c.ColumnIndex), cells.Max(Function(c) c.RowIndex)))
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then refresher.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>Paints a grid cell with its fill, text and borders; each cell of a merged block paints its slice of the block's fill and text.</summary>
        Private Sub PaintCell(sender As Object, e As DataGridViewCellPaintingEventArgs)
            If shown Is Nothing OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim merge As Range = shown.MergeAt(e.RowIndex, e.ColumnIndex)
            Dim state As Drawing2D.GraphicsState = e.Graphics.Save()
            e.Graphics.SetClip(e.CellBounds)
            If merge Is Nothing Then
                ' Mono's grid leaves out a text line taller than the cell (11 pt in a 20 px row), so the text is drawn here too.
                e.Paint(e.CellBounds, DataGridViewPaintParts.All And Not DataGridViewPaintParts.ContentForeground)
                If shown.CellOrNothing(e.RowIndex, e.ColumnIndex) IsNot Nothing Then DrawContent(e.Graphics, shown(e.RowIndex, e.ColumnIndex), e.CellBounds)
            Else
                Dim x As Integer = e.CellBounds.X, y As Integer = e.CellBounds.Y, w As Integer = 0, h As Integer = 0
                For c As Integer = merge.LeftColumnIndex To Math.Min(merge.RightColumnIndex, grid.ColumnCount - 1)
                    If c < e.ColumnIndex Then x -= grid.Columns(c).Width
                    w += grid.Columns(c).Width
                Next
                For r As Integer = merge.TopRowIndex To Math.Min(merge.BottomRowIndex, grid.RowCount - 1)
                    If r < e.RowIndex Then y -= grid.Rows(r).Height
                    h += grid.Rows(r).Height
                Next
                e.Graphics.FillRectangle(Brushes.White, e.CellBounds)
                DrawContent(e.Graphics, shown(merge.TopRowIndex, merge.LeftColumnIndex), New RectangleF(x, y, w, h))
            End If
            Dim cell As Cell = shown.CellOrNothing(e.RowIndex, e.ColumnIndex)
            If cell IsNot Nothing Then DrawBorders(e.Graphics, cell, New RectangleF(e.CellBounds.X, e.CellBounds.Y, e.CellBounds.Width - 1, e.CellBounds.Height - 1))
            e.Graphics.Restore(state)
            e.Handled = True
        End Sub

        Private Shared Function Pixels(documentUnits As Double) As Integer
            Return CInt(Math.Round(documentUnits * 96 / 300))
        End Function

        Protected Overrides Sub OnVisibleChanged(e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Visible Then ShowSheet()
        End Sub

        Private Sub ShowSheet()
            ' Always the first worksheet; the library shows the active one, with tabs to switch to
            ' the others.
            Dim ws As Worksheet = Document.Worksheets(0)
            shown = ws
            shownSignature = Signature(ws)
            ' Only this area, or the used range when none is set, gets columns and rows; the
            ' library's grid runs on past the used cells.
            Dim area As Size = WorksheetDisplayArea.SizeOf(ws.Name)
            If area.IsEmpty Then area = ws.UsedSize()
            grid.Rows.Clear()
            grid.Columns.Clear()
            grid.ColumnHeadersVisible = ws.ActiveView.ShowHeadings
            grid.RowHeadersVisible = ws.ActiveView.ShowHeadings
            For c As Integer = 0 To area.Width - 1
                Dim col As New DataGridViewTextBoxColumn With {.HeaderText = ColumnName(c), .SortMode = DataGridViewColumnSortMode.NotSortable}
                col.Width = Math.Max(col.MinimumWidth, Pixels(ws.ColumnWidthOf(c)))
                grid.Columns.Add(col)
            Next
            If area.Width = 0 Then Return
            grid.RowCount = area.Height
            For r As Integer = 0 To area.Height - 1
                grid.Rows(r).Height = Math.Max(grid.Rows(r).MinimumHeight, Pixels(ws.RowHeightOf(r)))
                grid.Rows(r).HeaderCell.Value = CStr(r + 1)
            Next
            For Each cell As Cell In ws.UsedCells
                If cell.RowIndex >= area.Height OrElse cell.ColumnIndex >= area.Width Then Continue For
                Dim gc As DataGridViewCell = grid(cell.ColumnIndex, cell.RowIndex)
                gc.Value = cell.Text
                gc.Style.Font = cell.DrawingFont()
                gc.Style.ForeColor = cell.Font.Color
                If Not cell.Fill.IsEmpty Then gc.Style.BackColor = cell.Fill
                gc.Style.WrapMode = If(cell.Alignment.WrapText, DataGridViewTriState.True, DataGridViewTriState.False)
                gc.Style.Alignment = GridAlignment(cell)
            Next
        End Sub

        Private Shared Function ColumnName(index As Integer) As String
            Dim s As String = ""
            index += 1
            Do While index > 0
                s = ChrW(AscW("A"c) + (index - 1) Mod 26) & s
                index = (index - 1) \ 26
            Loop
            Return s
        End Function

        Private Shared Function GridAlignment(cell As Cell) As DataGridViewContentAlignment
            Dim v As Integer = If(cell.Alignment.Vertical = SpreadsheetVerticalAlignment.Top, 0, If(cell.Alignment.Vertical = SpreadsheetVerticalAlignment.Center, 1, 2))
            Dim h As Integer = If(cell.Alignment.Horizontal = SpreadsheetHorizontalAlignment.Center, 1, If(cell.Alignment.Horizontal = SpreadsheetHorizontalAlignment.Right, 2, 0))
            Return CType(1 << (v * 4 + h), DataGridViewContentAlignment)
        End Function

        ' The Save As command: asks for a file name and saves the document as a workbook.
        Public Sub SaveDocumentAs()
            SaveAsClick(Me, EventArgs.Empty)
        End Sub

        Private Sub SaveAsClick(sender As Object, e As EventArgs)
            ' Only the .xlsx format is offered; the library's Save As dialog offers its other
            ' formats as well.
            Using dlg As New SaveFileDialog With {.Filter = "Excel Workbook (*.xlsx)|*.xlsx", .DefaultExt = "xlsx"}
                If dlg.ShowDialog(Me) = DialogResult.OK Then Document.SaveDocument(dlg.FileName, DevExpress.Spreadsheet.DocumentFormat.OpenXml)
            End Using
        End Sub

        ''' <summary>Shows the first worksheet as printed pages in a preview window, from which it prints.</summary>
        Public Sub ShowRibbonPrintPreview()
            ' Opens the stub's own preview window below; the library opens its own print preview
            ' form with a ribbon.
            Using doc As New WorksheetPrinter(Document.Worksheets(0)), dlg As New PreviewForm(doc)
                dlg.ShowDialog()
            End Using
        End Sub

        ''' <summary>The preview window: the pages drawn as images one under another, and a Print button.</summary>
        Friend Class PreviewForm
            Inherits Form

            Public Sub New(doc As WorksheetPrinter)
                Text = "Print Preview"
                Width = 900
                Height = 700
                StartPosition = FormStartPosition.CenterScreen
                Dim pagesPanel As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .BackColor = Color.Gray}
                For Each page As Bitmap In doc.RenderPages()
                    pagesPanel.Controls.Add(New PictureBox With {.Image = page, .SizeMode = PictureBoxSizeMode.Zoom, .Width = page.Width * 3 \ 4, .Height = page.Height * 3 \ 4, .Margin = New Padding(10)})
                Next
                Dim bar As New ToolStrip With {.Dock = DockStyle.Top}
                bar.Items.Add("Print...", Nothing, Sub()
                                                       Using pd As New PrintDialog With {.Document = doc, .UseEXDialog = True}
                                                           If pd.ShowDialog(Me) <> DialogResult.OK Then Return
                                                           Try
                                                               doc.Print()
                                                           Catch ex As Exception
                                                               MessageBox.Show(ex.Message, "Print", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                                           End Try
                                                       End Using
                                                   End Sub)
                bar.Items.Add(New ToolStripLabel(pagesPanel.Controls.Count & " page(s)"))
                Controls.Add(pagesPanel)
                Controls.Add(bar)
            End Sub
        End Class

        ''' <summary>The print document of one worksheet: its rows in pages scaled to the page width, with the first page's header and footer.</summary>
        Friend Class WorksheetPrinter
            Inherits PrintDocument

            Private ReadOnly ws As Worksheet
            Private ReadOnly pageRows As New List(Of Integer())
            Private used As Size
            Private scale As Single
            Private pageNo As Integer
            Private ReadOnly landscape As Boolean

            Public Sub New(sheet As Worksheet)
                ws = sheet
                DocumentName = sheet.Name
                landscape = (sheet.ActiveView.Orientation = PageOrientation.Landscape)
                DefaultPageSettings.Landscape = landscape
            End Sub

            ' Widths and heights in hundredths of an inch (document units are 1/300 inch).
            Private Function W(c As Integer) As Single
                Return CSng(ws.ColumnWidthOf(c) / 3)
            End Function

            Private Function H(r As Integer) As Single
                Return CSng(ws.RowHeightOf(r) / 3)
            End Function

            ''' <summary>Page and margin bounds in hundredths of an inch: the printer's, or Letter with one-inch margins where no printer is installed.</summary>
            Private Sub PageBounds(ByRef page As Rectangle, ByRef margin As Rectangle)
                If PrinterSettings.IsValid Then
                    page = DefaultPageSettings.Bounds
                    Dim m As Margins = DefaultPageSettings.Margins
                    margin = Rectangle.FromLTRB(page.Left + m.Left, page.Top + m.Top, page.Right - m.Right, page.Bottom - m.Bottom)
                Else
                    page = If(landscape, New Rectangle(0, 0, 1100, 850), New Rectangle(0, 0, 850, 1100))
                    margin = Rectangle.FromLTRB(100, 100, page.Width - 100, page.Height - 100)
                End If
            End Sub

            Private Sub Layout()
                used = ws.UsedSize()
                Dim page, margin As Rectangle
                PageBounds(page, margin)
                Dim totalW As Single = Enumerable.Range(0, used.Width).Sum(Function(c) W(c))
                ' Columns are never split across pages: all used columns are scaled to the margin
                ' width and never enlarged, so 1300 hundredths of an inch of columns on Letter
                ' with one-inch margins (650 wide) print at 0.5; the library spreads wide sheets
                ' over several pages unless told to fit them.
                scale = Math.Min(1.0F, margin.Width / totalW)
                pageRows.Clear()
                Dim rows As New List(Of Integer), y As Single = 0
                For r As Integer = 0 To used.Height - 1
                    If rows.Count > 0 AndAlso (y + H(r)) * scale > margin.Height Then
                        pageRows.Add(rows.ToArray()) : rows.Clear() : y = 0
                    End If
                    rows.Add(r) : y += H(r)
                Next
                pageRows.Add(rows.ToArray())
                pageNo = 0
            End Sub

            ''' <summary>The pages as images at 100 dots per inch, for the preview.</summary>
            Public Function RenderPages() As List(Of Bitmap)
                Layout()
                Dim page, margin As Rectangle
                PageBounds(page, margin)
                Dim images As New List(Of Bitmap)
                For i As Integer = 0 To pageRows.Count - 1
                    Dim bmp As New Bitmap(page.Width, page.Height)
                    bmp.SetResolution(100, 100)
                    Using g As Graphics = Graphics.FromImage(bmp)
                        g.Clear(Color.White)
                        DrawPage(g, i, page, margin)
                    End Using
                    images.Add(bmp)
                Next
                Return images
            End Function

            Protected Overrides Sub OnBeginPrint(e As PrintEventArgs)
                MyBase.OnBeginPrint(e)
                Layout()
            End Sub

            Protected Overrides Sub OnPrintPage(e As PrintPageEventArgs)
                MyBase.OnPrintPage(e)
                DrawPage(e.Graphics, pageNo, e.PageBounds, e.MarginBounds)
                pageNo += 1
                e.HasMorePages = pageNo < pageRows.Count
            End Sub

            Private Function Codes(text As String, index As Integer) As String
                ' &Z becomes empty and &F gives the sheet name, since DocumentName is set to it,
                ' while other codes such as &D and &T stay as typed; in Excel headers these give
                ' the file path, file name, date and time.
                Return text.Replace("&P", CStr(index + 1)).Replace("&N", CStr(pageRows.Count)).Replace("&A", ws.Name).Replace("&Z", "").Replace("&F", DocumentName)
            End Function

            Private Sub DrawPage(g As Graphics, index As Integer, page As Rectangle, mb As Rectangle)
                Dim hf As WorksheetHeaderFooterOptions = ws.HeaderFooterOptions
                If index = 0 OrElse Not hf.DifferentFirst Then
                    Using f As New Font(SystemFonts.DefaultFont.FontFamily, 9)
                        Dim top As New RectangleF(mb.Left, page.Top, mb.Width, mb.Top - page.Top)
                        Dim bottom As New RectangleF(mb.Left, mb.Bottom, mb.Width, page.Bottom - mb.Bottom)
                        Using sf As New StringFormat With {.LineAlignment = StringAlignment.Center, .Alignment = StringAlignment.Center}
                            ' Of the header only the centre part is drawn; the library also prints
                            ' its left and right parts.
                            g.DrawString(Codes(hf.FirstHeader.Center, index), f, Brushes.Black, top, sf)
                            g.DrawString(Codes(hf.FirstFooter.Center, index), f, Brushes.Black, bottom, sf)
                            sf.Alignment = StringAlignment.Near
                            g.DrawString(Codes(hf.FirstFooter.Left, index), f, Brushes.Black, bottom, sf)
                            sf.Alignment = StringAlignment.Far
                            g.DrawString(Codes(hf.FirstFooter.Right, index), f, Brushes.Black, bottom, sf)
                        End Using
                    End Using
                End If
                Dim rows As Integer() = pageRows(index)
                Dim state As Drawing2D.GraphicsState = g.Save()
                g.TranslateTransform(mb.Left, mb.Top)
                g.ScaleTransform(scale, scale)
                If rows.Length > 0 Then
                    Dim rowY As New Dictionary(Of Integer, Single), y As Single = 0
                    For Each r As Integer In rows
                        rowY(r) = y : y += H(r)
                    Next
                    Dim colX(used.Width) As Single
                    For c As Integer = 0 To used.Width - 1
                        colX(c + 1) = colX(c) + W(c)
                    Next
                    For Each r As Integer In rows
                        For c As Integer = 0 To used.Width - 1
                            DrawCell(g, r, c, rows, rowY, colX)
                        Next
                    Next
                    For Each r As Integer In rows
                        For c As Integer = 0 To used.Width - 1
                            Dim cell As Cell = ws.CellOrNothing(r, c)
                            If cell IsNot Nothing Then DrawBorders(g, cell, New RectangleF(colX(c), rowY(r), W(c), H(r)))
                        Next
                    Next
                End If
                g.Restore(state)
            End Sub

            Private Sub DrawCell(g As Graphics, r As Integer, c As Integer, rows As Integer(), rowY As Dictionary(Of Integer, Single), colX As Single())
                Dim rect As New RectangleF(colX(c), rowY(r), W(c), H(r))
                Dim merge As Range = ws.MergeAt(r, c)
                If merge IsNot Nothing Then
                    If r <> Math.Max(merge.TopRowIndex, rows(0)) OrElse c <> merge.LeftColumnIndex Then Return
                    Dim lastRow As Integer = Math.Min(merge.BottomRowIndex, rows(rows.Length - 1))
                    rect = RectangleF.FromLTRB(colX(c), rowY(r), colX(Math.Min(merge.RightColumnIndex + 1, colX.Length - 1)), rowY(lastRow) + H(lastRow))
                End If
                If ws.PrintOptions.PrintGridlines Then g.DrawRectangle(Pens.LightGray, rect.X, rect.Y, rect.Width, rect.Height)
                DrawContent(g, ws(If(merge Is Nothing, r, merge.TopRowIndex), c), rect)
            End Sub
        End Class

        ''' <summary>Draws a cell's fill and text in the given rectangle (the merged block for a merged cell).</summary>
        Private Shared Sub DrawContent(g As Graphics, cell As Cell, rect As RectangleF)
            If Not cell.Fill.IsEmpty Then
                Using b As New SolidBrush(cell.Fill)
                    g.FillRectangle(b, rect)
                End Using
            End If
            If cell.Text = "" Then Return
            Using f As Font = cell.DrawingFont(), b As New SolidBrush(cell.Font.Color), sf As New StringFormat
                sf.Alignment = If(cell.Alignment.Horizontal = SpreadsheetHorizontalAlignment.Center, StringAlignment.Center,
                                  If(cell.Alignment.Horizontal = SpreadsheetHorizontalAlignment.Right, StringAlignment.Far, StringAlignment.Near))
                sf.LineAlignment = If(cell.Alignment.Vertical = SpreadsheetVerticalAlignment.Top, StringAlignment.Near,
                                      If(cell.Alignment.Vertical = SpreadsheetVerticalAlignment.Center, StringAlignment.Center, StringAlignment.Far))
                If Not cell.Alignment.WrapText Then sf.FormatFlags = StringFormatFlags.NoWrap
                g.DrawString(cell.Text, f, b, rect, sf)
            End Using
        End Sub

        ''' <summary>Draws the four edge borders of one cell.</summary>
        Private Shared Sub DrawBorders(g As Graphics, cell As Cell, rect As RectangleF)
            Edge(g, cell.Borders.LeftBorder, rect.Left, rect.Top, rect.Left, rect.Bottom)
            Edge(g, cell.Borders.RightBorder, rect.Right, rect.Top, rect.Right, rect.Bottom)
            Edge(g, cell.Borders.TopBorder, rect.Left, rect.Top, rect.Right, rect.Top)
            Edge(g, cell.Borders.BottomBorder, rect.Left, rect.Bottom, rect.Right, rect.Bottom)
        End Sub

        Private Shared Sub Edge(g As Graphics, b As Border, x1 As Single, y1 As Single, x2 As Single, y2 As Single)
            If b.LineStyle = BorderLineStyle.None Then Return
            ' Thick is drawn 3 wide, Medium and MediumDashed 2, Dotted as a 1-wide dotted line and
            ' every other style as a 1-wide solid line; the library draws each style with its own
            ' pattern, such as Double as two lines.
            Dim width As Single = If(b.LineStyle = BorderLineStyle.Thick, 3, If(b.LineStyle = BorderLineStyle.Medium OrElse b.LineStyle = BorderLineStyle.MediumDashed, 2, 1))
            Using p As New Pen(b.Color, width)
                If b.LineStyle = BorderLineStyle.MediumDashed Then p.DashStyle = Drawing2D.DashStyle.Dash
                If b.LineStyle = BorderLineStyle.Dotted Then p.DashStyle = Drawing2D.DashStyle.Dot
                g.DrawLine(p, x1, y1, x2, y2)
            End Using
        End Sub
    End Class

End Namespace
