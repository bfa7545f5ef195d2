' Stands in for FarPoint.Win.Spread.FpSpread (FarPoint Spread): a plain drawn sheet control with in-cell text editing,
' saving as XML, HTML and Excel (through ClosedXML), printing and preview through System.Drawing.Printing, and PDF as a
' plain text page.
Imports System.Drawing.Printing

Namespace FarPoint.Win.Spread
    Public Class FpSpread
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public ReadOnly Property Sheets As SheetViewCollection
        Public Property ActiveSheetIndex As Integer
        Public Property ZoomFactor As Single = 1.0!

        Public Event CellDoubleClick As EventHandler(Of CellClickEventArgs)
        Public Event EditChange As EventHandler(Of EditorNotifyEventArgs)
        Public Event RowHeightChanged As EventHandler(Of RowHeightChangedEventArgs)
        Public Event SelectionChanged As EventHandler(Of SelectionChangedEventArgs)

        Private ReadOnly mV As New VScrollBar With {.Dock = DockStyle.Right}
        Private ReadOnly mH As New HScrollBar With {.Dock = DockStyle.Bottom}
        Private mColsShown As New List(Of Integer())
        Private mRowsShown As New List(Of Integer())
        Private mEditor As TextBox

        Public Sub New()
            Sheets = New SheetViewCollection(Me)
            DoubleBuffered = True
            BackColor = Color.White
            Controls.Add(mV) : Controls.Add(mH)
            AddHandler mV.ValueChanged, Sub() Invalidate()
            AddHandler mH.ValueChanged, Sub() Invalidate()
        End Sub

        Public ReadOnly Property ActiveSheet As SheetView
            Get
                If Sheets.Count = 0 Then Sheets.Add(New SheetView)
                Return Sheets(Math.Min(ActiveSheetIndex, Sheets.Count - 1))
            End Get
        End Property

        Public Sub Reset()
            For Each s As SheetView In Sheets
                s.Reset()
            Next
            ZoomFactor = 1.0!
            Invalidate()
        End Sub

        Public Property AllowColumnMove As Boolean
        Friend Property AllowCellOverflow As Boolean
        Friend Property MaximumCellOverflowWidth As Integer

        ' Reads a file written by Save back into the sheets.
        Public Function Open(fileName As String) As Boolean
            ' Only sheet names, row and column counts and cell text come back. Sheets past the
            ' existing count are dropped rather than added, and the result is always True. The
            ' library's Open restores the full saved formatting.
            Dim root As XElement = XElement.Load(fileName)
            Dim i As Integer = 0
            For Each xs As XElement In root.Elements("Sheet")
                If i >= Sheets.Count Then Exit For
                Dim s As SheetView = Sheets(i)
                s.Reset()
                s.SheetName = CStr(xs.Attribute("Name"))
                s.RowCount = CInt(xs.Attribute("RowCount"))
                s.ColumnCount = CInt(xs.Attribute("ColumnCount"))
                For Each xc As XElement In xs.Elements("Cell")
                    s.SetText(CInt(xc.Attribute("Row")), CInt(xc.Attribute("Column")), xc.Value)
                Next
                i += 1
            Next
            Invalidate()
            Return True
        End Function

        ' The page setup of a sheet: a WinForms page setup dialog whose orientation goes back to the sheet's PrintInfo.
        Public Sub ShowPageSetup(sheet As SheetView, showPrintDialog As Boolean, showPreview As Boolean)
            ' showPrintDialog and showPreview are ignored here. Margins and paper size picked in
            ' the dialog are not kept either, though the library's PrintInfo holds them; only
            ' orientation goes back.
            Using dlg As New PageSetupDialog With {.PageSettings = New PageSettings With {.Landscape = (sheet.PrintInfo.Orientation = PrintOrientation.Landscape)}}
                If dlg.ShowDialog() = DialogResult.OK Then
                    sheet.PrintInfo.Orientation = If(dlg.PageSettings.Landscape, PrintOrientation.Landscape, PrintOrientation.Portrait)
                End If
            End Using
        End Sub

        Public Function GetRootWorkbook() As SpreadView
            Return New SpreadView(Me)
        End Function

        ''' <summary>Writes the cells of every sheet as XML.</summary>
        Public Function Save(fileName As String, dataOnly As Boolean) As Boolean
            ' dataOnly is ignored and only non-empty cell text is written, in this stub's own
            ' element layout. Formatting, cell types and spans are lost, whereas the library
            ' writes its full XML format.
            Dim root As New XElement("Spread")
            For Each s As SheetView In Sheets
                Dim xs As New XElement("Sheet", New XAttribute("Name", s.SheetName), New XAttribute("RowCount", s.RowCount), New XAttribute("ColumnCount", s.ColumnCount))
                For r As Integer = 0 To s.RowCount - 1
                    For c As Integer = 0 To s.ColumnCount - 1
                        Dim t As String = s.GetText(r, c)
                        If t <> "" Then xs.Add(New XElement("Cell", New XAttribute("Row", r), New XAttribute("Column", c), t))
                    Next
                Next
                root.Add(xs)
            Next
            root.Save(fileName)
            Return True
        End Function

        ''' <summary>Writes every sheet to a workbook through ClosedXML, the column header rows first when asked.</summary>
        Public Function SaveExcel(fileName As String, headers As Model.IncludeHeaders) As Boolean
            Using wb As New ClosedXML.Excel.XLWorkbook
                For Each s As SheetView In Sheets
                    Dim ws = wb.AddWorksheet(s.SheetName)
                    Dim top As Integer = 0
                    ' Only these two choices write header rows, and row headers are never written.
                    ' Only text goes out, without the formatting the library exports.
                    If headers = Model.IncludeHeaders.BothCustomOnly OrElse headers = Model.IncludeHeaders.ColumnHeadersCustomOnly Then
                        For hr As Integer = 0 To s.ColumnHeaderRowCount - 1
                            For c As Integer = 0 To s.ColumnCount - 1
                                Dim t As String = s.ColumnHeader.Cells(hr, c).Text
                                If t <> "" Then ws.Cell(hr + 1, c + 1).Value = t
                            Next
                        Next
                        top = s.ColumnHeaderRowCount
                    End If
                    For r As Integer = 0 To s.RowCount - 1
                        For c As Integer = 0 To s.ColumnCount - 1
                            Dim t As String = s.GetText(r, c)
                            If t <> "" Then ws.Cell(top + r + 1, c + 1).Value = t
                        Next
                    Next
                Next
                ' Other extensions still get xlsx content, written through a stream, whereas the
                ' library's SaveExcel writes the older binary Excel format by default.
                If IO.Path.GetExtension(fileName).ToLowerInvariant = ".xlsx" Then
                    wb.SaveAs(fileName)
                Else
                    Using fs As New IO.FileStream(fileName, IO.FileMode.Create)
                        wb.SaveAs(fs)
                    End Using
                End If
            End Using
            Return True
        End Function

        ''' <summary>Prints a sheet as its PrintInfo says: to a PDF file, to a preview window, or to the printer.</summary>
        Public Sub PrintSheet(sheet As Integer)
            Dim s As SheetView = Sheets(sheet)
            Dim pi As PrintInfo = s.PrintInfo
            ' The PDF here is a plain text listing (see WritePdf), not the drawn sheet the library
            ' produces.
            If pi.PrintToPdf Then
                WritePdf(s, pi.PdfFileName)
                Exit Sub
            End If
            ' Preview uses its own window of page images, capped at 50 pages.
            If pi.Preview Then
                ShowPreview(s, pi)
                Exit Sub
            End If
            Using doc As New PrintDocument
                doc.DocumentName = If(pi.JobName, "")
                doc.DefaultPageSettings.Landscape = (pi.Orientation = PrintOrientation.Landscape)
                Dim firstRow As Integer = 0
                Dim page As Integer = 0
                AddHandler doc.BeginPrint, Sub()
                                               firstRow = 0 : page = 0
                                           End Sub
                AddHandler doc.PrintPage, Sub(sender As Object, e As PrintPageEventArgs)
                                              page += 1
                                              firstRow = RenderPage(e.Graphics, s, pi, e.MarginBounds, page, firstRow)
                                              e.HasMorePages = firstRow >= 0
                                          End Sub
                If pi.ShowPrintDialog Then
                    Using pd As New PrintDialog
                        pd.Document = doc
                        If pd.ShowDialog() <> DialogResult.OK Then Exit Sub
                    End Using
                End If
                doc.Print()
            End Using
        End Sub

        ''' <summary>Draws one page: header, footer and the rows from firstRow that fit; returns the next row or -1.</summary>
        Private Function RenderPage(g As Graphics, s As SheetView, pi As PrintInfo, area As Rectangle, page As Integer, firstRow As Integer) As Integer
            Using f As New Font("Arial", 12, FontStyle.Bold)
                g.DrawString(PlainCodes(pi.Header, page), f, Brushes.Black, area.Left, area.Top - 40)
            End Using
            g.DrawString(PlainCodes(pi.Footer, page), Font, Brushes.Black, area.Left, area.Bottom + 10)
            Dim scale As Single = Math.Min(1.0!, CSng(area.Width / Math.Max(1, TotalWidth(s))))
            g.TranslateTransform(area.Left, area.Top)
            g.ScaleTransform(scale, scale)
            Return DrawSheet(g, s, New Size(CInt(area.Width / scale), CInt(area.Height / scale)), firstRow, 0, New List(Of Integer()), New List(Of Integer()), False)
        End Function

        ''' <summary>A plain preview window (no printer needed): the pages drawn as images, one under the other.</summary>
        Private Sub ShowPreview(s As SheetView, pi As PrintInfo)
            Dim landscape As Boolean = (pi.Orientation = PrintOrientation.Landscape)
            Dim pageSize As Size = If(landscape, New Size(1100, 850), New Size(850, 1100))
            Dim area As New Rectangle(60, 80, pageSize.Width - 120, pageSize.Height - 160)
            Using dlg As New PrintPreviewWindow
                dlg.Text = If(pi.JobName, "")
                Dim firstRow As Integer = 0, page As Integer = 0
                Do
                    page += 1
                    Dim bmp As New Bitmap(pageSize.Width, pageSize.Height)
                    Using g As Graphics = Graphics.FromImage(bmp)
                        g.Clear(Color.White)
                        firstRow = RenderPage(g, s, pi, area, page, firstRow)
                    End Using
                    dlg.AddPage(bmp)
                Loop While firstRow >= 0 AndAlso page < 50
                dlg.ShowDialog()
            End Using
        End Sub

        Private Shared Function PlainCodes(text As String, page As Integer) As String
            Dim t As String = If(text, "")
            t = System.Text.RegularExpressions.Regex.Replace(t, "/f[nz]""[^""]*""", "")
            t = System.Text.RegularExpressions.Regex.Replace(t, "/f[a-z]?\d", "")
            ' /pc is dropped and /n gives a space, where the library prints the page count and
            ' starts a new line. /c, /l and /r are dropped, so header and footer text is always
            ' drawn left-aligned from one spot. The stripped font codes change nothing.
            t = t.Replace("/pc", "").Replace("/p", page.ToString).Replace("/n", " ").Replace("/c", "").Replace("/l", "").Replace("/r", "")
            Return t.Trim
        End Function

        Private Shared Function TotalWidth(s As SheetView) As Integer
            Dim w As Integer = If(s.RowHeaderVisible, 40, 0)
            For Each c As Integer In s.VisibleColumns
                w += s.GetColumnWidth(c)
            Next
            Return w
        End Function

        ''' <summary>A one-font PDF of the sheet's visible text, one line per row that holds text.</summary>
        Private Shared Sub WritePdf(s As SheetView, fileName As String)
            ' The library draws the sheet into the PDF. Here it is only Helvetica text: one line
            ' per row with text, cells joined by bars and characters above 127 shown as ?. There
            ' are 50 lines to an A4 page, with the header on the first page only.
            Dim lines As New List(Of String)
            lines.Add(PlainCodes(s.PrintInfo.Header, 1))
            For Each r As Integer In s.VisibleRows
                Dim parts As New List(Of String)
                For Each c As Integer In s.VisibleColumns
                    Dim t As String = s.GetText(r, c).Trim
                    If t <> "" Then parts.Add(t)
                Next
                If parts.Count > 0 Then lines.Add(String.Join("  |  ", parts))
            Next
            Dim pages As New List(Of String)
            For i As Integer = 0 To lines.Count - 1 Step 50
                Dim sb As New System.Text.StringBuilder("BT /F1 10 Tf 40 800 Td 14 TL" & vbLf)
                For Each l As String In lines.Skip(i).Take(50)
                    Dim esc As String = New String(l.Select(Function(ch) If(AscW(ch) < 128, ch, "?"c)).ToArray)
                    sb.Append("(" & esc.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") Tj T*" & vbLf)
                Next
                sb.Append("ET")
                pages.Add(sb.ToString)
            Next
            If pages.Count = 0 Then pages.Add("BT ET")
            Dim objs As New List(Of String)
            objs.Add("<< /Type /Catalog /Pages 2 0 R >>")
            Dim kids As String = String.Join(" ", Enumerable.Range(0, pages.Count).Select(Function(k) (4 + k * 2) & " 0 R"))
            objs.Add("<< /Type /Pages /Kids [" & kids & "] /Count " & pages.Count & " >>")
            objs.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica >>")
            For k As Integer = 0 To pages.Count - 1
                objs.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + k * 2) & " 0 R >>")
                objs.Add("<< /Length " & System.Text.Encoding.ASCII.GetByteCount(pages(k)) & " >>" & vbLf & "stream" & vbLf & pages(k) & vbLf & "endstream")
            Next
            Dim out As New System.Text.StringBuilder("%PDF-1.4" & vbLf)
            Dim offsets As New List(Of Integer)
            For k As Integer = 0 To objs.Count - 1
                offsets.Add(out.Length)
                out.Append((k + 1) & " 0 obj" & vbLf & objs(k) & vbLf & "endobj" & vbLf)
            Next
            Dim xref As Integer = out.Length
            out.Append("xref" & vbLf & "0 " & (objs.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each o As Integer In offsets
                out.Append(o.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            out.Append("trailer" & vbLf & "<< /Size " & (objs.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            IO.File.WriteAllBytes(fileName, System.Text.Encoding.ASCII.GetBytes(out.ToString))
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Sheets.Count = 0 Then Exit Sub
            Dim s As SheetView = ActiveSheet
            Dim z As Single = If(ZoomFactor <= 0, 1.0!, ZoomFactor)
            e.Graphics.ScaleTransform(z, z)
            Dim visRows As Integer = s.VisibleRows.Count(Function(r) r >= s.FrozenRowCount)
            Dim visCols As Integer = s.VisibleColumns.Count(Function(c) c >= s.FrozenColumnCount)
            If mV.Maximum <> Math.Max(0, visRows - 1) Then mV.Maximum = Math.Max(0, visRows - 1)
            If mH.Maximum <> Math.Max(0, visCols - 1) Then mH.Maximum = Math.Max(0, visCols - 1)
            Dim area As New Size(CInt((ClientSize.Width - mV.Width) / z), CInt((ClientSize.Height - mH.Height) / z))
            DrawSheet(e.Graphics, s, area, mV.Value, mH.Value, mColsShown, mRowsShown, True)
        End Sub

        ''' <summary>
        ''' Draws headers and cells into area, skipping the first scrolled rows and columns after the frozen ones.
        ''' Returns the first row that did not fit, or -1 when all rows fitted.
        ''' </summary>
        Private Function DrawSheet(g As Graphics, s As SheetView, area As Size, rowSkip As Integer, colSkip As Integer,
                                   cols As List(Of Integer()), rows As List(Of Integer()), screen As Boolean) As Integer
            cols.Clear() : rows.Clear()
            ' Header rows are drawn 20 units high and the row header 40 wide, ignoring any header
            ' sizes, unlike the library.
            Dim hdrH As Integer = If(s.ColumnHeaderVisible, 20 * s.ColumnHeaderRowCount, 0)
            Dim x As Integer = If(s.RowHeaderVisible, 40, 0)
            Dim skipped As Integer = 0
            For Each c As Integer In s.VisibleColumns
                If c >= s.FrozenColumnCount Then
                    If skipped < colSkip Then skipped += 1 : Continue For
                End If
                If x > area.Width Then Exit For
                cols.Add({c, x, s.GetColumnWidth(c)})
                x += s.GetColumnWidth(c)
            Next
            Dim y As Integer = hdrH
            Dim nextRow As Integer = -1
            skipped = 0
            For Each r As Integer In s.VisibleRows
                If r >= s.FrozenRowCount Then
                    If skipped < rowSkip Then skipped += 1 : Continue For
                End If
                If y + s.GetRowHeight(r) > area.Height AndAlso rows.Count > 0 Then nextRow = skipped : Exit For
                rows.Add({r, y, s.GetRowHeight(r)})
                y += s.GetRowHeight(r)
                If r >= s.FrozenRowCount Then skipped += 1
            Next
            Dim grid As Boolean = s.HorizontalGridLine Is Nothing OrElse s.HorizontalGridLine.Type <> GridLineType.None
            Dim f As Font = Font
            If s.ColumnHeaderVisible Then
                For hr As Integer = 0 To s.ColumnHeaderRowCount - 1
                    DrawRow(g, s, True, hr, hr * 20, 20, cols, True, f)
                Next
            End If
            For Each rw As Integer() In rows
                If s.RowHeaderVisible Then
                    g.FillRectangle(SystemBrushes.Control, 0, rw(1), 40, rw(2))
                    g.DrawRectangle(Pens.Gray, 0, rw(1), 40, rw(2))
                    g.DrawString((rw(0) + 1).ToString, f, Brushes.Black, 2, rw(1) + 2)
                End If
                DrawRow(g, s, False, rw(0), rw(1), rw(2), cols, grid, f)
            Next
            If screen Then
                Dim ac = cols.FirstOrDefault(Function(c) c(0) = s.ActiveColumnIndex)
                Dim ar = rows.FirstOrDefault(Function(r) r(0) = s.ActiveRowIndex)
                If ac IsNot Nothing AndAlso ar IsNot Nothing Then g.DrawRectangle(New Pen(Color.Black, 2), ac(1), ar(1), ac(2), ar(2))
            End If
            Return nextRow
        End Function

        Private Sub DrawRow(g As Graphics, s As SheetView, header As Boolean, r As Integer, y As Integer, h As Integer,
                            cols As List(Of Integer()), grid As Boolean, f As Font)
            Dim coveredTo As Integer = -1
            For i As Integer = 0 To cols.Count - 1
                Dim c As Integer = cols(i)(0)
                If c <= coveredTo Then Continue For
                Dim d As CellData = s.GetData(header, r, c, False)
                Dim w As Integer = cols(i)(2)
                If d IsNot Nothing AndAlso d.ColumnSpan > 1 Then
                    coveredTo = c + d.ColumnSpan - 1
                    For j As Integer = i + 1 To cols.Count - 1
                        If cols(j)(0) <= coveredTo Then w += cols(j)(2)
                    Next
                End If
                Dim rect As New Rectangle(cols(i)(1), y, w, h)
                Dim back As Color = If(header, SystemColors.Control, Color.White)
                If d IsNot Nothing AndAlso Not d.BackColor.IsEmpty Then back = d.BackColor
                Using b As New SolidBrush(back)
                    g.FillRectangle(b, rect)
                End Using
                If grid Then g.DrawRectangle(Pens.LightGray, rect)
                If d Is Nothing Then Continue For
                Dim inner As Rectangle = Rectangle.Inflate(rect, -d.Padding.All, -d.Padding.All)
                ' Only progress and image cell types get their own look here. Every other type,
                ' such as the library's check box or combo box cells, is drawn as plain text.
                If TypeOf d.CellType Is CellType.ProgressCellType Then
                    Dim pc As CellType.ProgressCellType = CType(d.CellType, CellType.ProgressCellType)
                    Dim pct As Double = Math.Max(0, Math.Min(100, Val(d.Text)))
                    g.FillRectangle(Brushes.White, inner)
                    Using b As New SolidBrush(pc.FillColor)
                        g.FillRectangle(b, inner.X, inner.Y, CInt(inner.Width * pct / 100), inner.Height)
                    End Using
                    g.DrawRectangle(Pens.DimGray, inner)
                    g.DrawString(pct & "%", f, Brushes.Black, inner, New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center})
                ElseIf TypeOf d.CellType Is CellType.ImageCellType Then
                    If TypeOf d.Value Is Image Then g.DrawImage(CType(d.Value, Image), inner)
                Else
                    ' Text is cut with an ellipsis and never overflows into empty neighbours,
                    ' whatever AllowCellOverflow says. It is always centred vertically, unlike the
                    ' library.
                    Dim sf As New StringFormat With {.LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap}
                    If d.HorizontalAlignment = CellHorizontalAlignment.Center OrElse header Then sf.Alignment = StringAlignment.Center
                    If d.HorizontalAlignment = CellHorizontalAlignment.Right Then sf.Alignment = StringAlignment.Far
                    Using b As New SolidBrush(If(d.ForeColor.IsEmpty, Color.Black, d.ForeColor))
                        g.DrawString(d.Text, If(d.Font, f), b, inner, sf)
                    End Using
                End If
                If d.Border IsNot Nothing Then
                    Using p As New Pen(d.Border.Color, d.Border.Thickness)
                        g.DrawRectangle(p, rect)
                    End Using
                End If
            Next
        End Sub

        Private Function HitTest(p As Point, ByRef row As Integer, ByRef col As Integer) As Boolean
            Dim z As Single = If(ZoomFactor <= 0, 1.0!, ZoomFactor)
            Dim x As Integer = CInt(p.X / z), y As Integer = CInt(p.Y / z)
            Dim c = mColsShown.FirstOrDefault(Function(k) x >= k(1) AndAlso x < k(1) + k(2))
            Dim r = mRowsShown.FirstOrDefault(Function(k) y >= k(1) AndAlso y < k(1) + k(2))
            If c Is Nothing OrElse r Is Nothing Then Return False
            row = r(0) : col = c(0)
            Return True
        End Function

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            EndEdit()
            Focus()
            Dim r, c As Integer
            If HitTest(e.Location, r, c) Then ActiveSheet.SetActiveCell(r, c)
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            Dim r, c As Integer
            If HitTest(e.Location, r, c) Then
                ActiveSheet.SetActiveCell(r, c)
                RaiseEvent CellDoubleClick(Me, New CellClickEventArgs(r, c))
            End If
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            mV.Value = Math.Max(0, Math.Min(mV.Maximum, mV.Value - Math.Sign(e.Delta) * 3))
        End Sub

        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            Return True
        End Function

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            Dim s As SheetView = ActiveSheet
            ' Only arrow keys and F2 act here. Tab, Home, End and page keys, which the library
            ' uses to move through cells, do nothing.
            Select Case e.KeyCode
                Case Keys.Up : If s.ActiveRowIndex > 0 Then s.SetActiveCell(s.ActiveRowIndex - 1, s.ActiveColumnIndex)
                Case Keys.Down : If s.ActiveRowIndex < s.RowCount - 1 Then s.SetActiveCell(s.ActiveRowIndex + 1, s.ActiveColumnIndex)
                Case Keys.Left : If s.ActiveColumnIndex > 0 Then s.SetActiveCell(s.ActiveRowIndex, s.ActiveColumnIndex - 1)
                Case Keys.Right : If s.ActiveColumnIndex < s.ColumnCount - 1 Then s.SetActiveCell(s.ActiveRowIndex, s.ActiveColumnIndex + 1)
                Case Keys.F2 : BeginEdit(Nothing)
            End Select
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If Not Char.IsControl(e.KeyChar) Then BeginEdit(e.KeyChar.ToString)
        End Sub

        ''' <summary>Opens a text box over the active cell unless the sheet is protected and the cell locked.</summary>
        Private Sub BeginEdit(first As String)
            Dim s As SheetView = ActiveSheet
            Dim r As Integer = s.ActiveRowIndex, c As Integer = s.ActiveColumnIndex
            Dim d As CellData = s.GetData(False, r, c, False)
            If s.Protect AndAlso d IsNot Nothing AndAlso d.Locked Then Exit Sub
            Dim ac = mColsShown.FirstOrDefault(Function(k) k(0) = c)
            Dim ar = mRowsShown.FirstOrDefault(Function(k) k(0) = r)
            If ac Is Nothing OrElse ar Is Nothing Then Exit Sub
            Dim z As Single = If(ZoomFactor <= 0, 1.0!, ZoomFactor)
            mEditor = New TextBox With {.BorderStyle = BorderStyle.None,
                .Bounds = New Rectangle(CInt(ac(1) * z), CInt(ar(1) * z), CInt(Math.Max(ac(2), 80) * z), CInt(ar(2) * z)),
                .Text = If(first, s.GetText(r, c))}
            Controls.Add(mEditor)
            mEditor.Focus()
            mEditor.SelectionStart = mEditor.Text.Length
            Dim tb As TextBox = mEditor
            AddHandler tb.TextChanged, Sub()
                                           s.Cells(r, c).Text = tb.Text
                                           RaiseEvent EditChange(Me, New EditorNotifyEventArgs(r, c, tb))
                                       End Sub
            ' Escape ends editing like Enter but keeps the typed text, since each keystroke is
            ' already written to the cell. The library's Escape cancels the edit.
            AddHandler tb.KeyDown, Sub(o, ke) If ke.KeyCode = Keys.Enter OrElse ke.KeyCode = Keys.Escape Then EndEdit()
            AddHandler tb.LostFocus, Sub() EndEdit()
            If first IsNot Nothing Then
                s.Cells(r, c).Text = first
                RaiseEvent EditChange(Me, New EditorNotifyEventArgs(r, c, tb))
            End If
        End Sub

        Private Sub EndEdit()
            If mEditor Is Nothing Then Exit Sub
            Dim tb As TextBox = mEditor
            mEditor = Nothing
            Controls.Remove(tb)
            tb.Dispose()
            Focus()
            Invalidate()
        End Sub
    End Class
End Namespace
