' Stands in for the workbook behind DevExpress.Spreadsheet.IWorkbook: its worksheets in memory, saved as
' an .xlsx workbook through the ClosedXML package.
Imports ClosedXML.Excel

Namespace DevExpress.Spreadsheet

    ''' <summary>
    ''' Saving and loading go through ClosedXML as .xlsx whatever DocumentFormat is passed, unlike
    ''' DevExpress, which reads and writes the format named.
    ''' </summary>
    Public Class Workbook
        Implements IWorkbook, DevExpress.XtraPrinting.IPrintable

        Public ReadOnly Property Worksheets As New List(Of Worksheet) From {New Worksheet("Sheet1")} Implements IWorkbook.Worksheets

        Public Sub SaveDocument(fileName As String, format As DocumentFormat) Implements IWorkbook.SaveDocument
            Using xl As XLWorkbook = ToClosedXml()
                xl.SaveAs(fileName)
            End Using
        End Sub

        Public Sub SaveDocument(stream As IO.Stream, format As DocumentFormat) Implements IWorkbook.SaveDocument
            Using xl As XLWorkbook = ToClosedXml()
                xl.SaveAs(stream)
            End Using
        End Sub

        Public Sub CreateNewDocument() Implements IWorkbook.CreateNewDocument
            Worksheets.Clear()
            Worksheets.Add(New Worksheet("Sheet1"))
        End Sub

        ' Reads an .xlsx workbook: each sheet's cell values, bold and column widths.
        Public Sub LoadDocument(stream As IO.Stream, format As DocumentFormat) Implements IWorkbook.LoadDocument
            ' Only values as formatted text, bold and column widths come in, whereas DevExpress
            ' also loads formulas, styles and the rest of the workbook.
            Worksheets.Clear()
            Using xl As New XLWorkbook(stream)
                For Each xs As IXLWorksheet In xl.Worksheets
                    Dim ws As New Worksheet(xs.Name) With {.Index = Worksheets.Count}
                    For Each xc As IXLCell In xs.CellsUsed()
                        Dim c As Cell = ws(xc.Address.RowNumber - 1, xc.Address.ColumnNumber - 1)
                        c.Value = xc.GetFormattedString()
                        c.Font.Bold = xc.Style.Font.Bold
                    Next
                    For Each col As IXLColumn In xs.ColumnsUsed()
                        ws.ColumnWidths(col.ColumnNumber - 1) = (col.Width * 7 + 5) * 300 / 96
                    Next
                    Worksheets.Add(ws)
                Next
            End Using
            If Worksheets.Count = 0 Then Worksheets.Add(New Worksheet("Sheet1"))
        End Sub

        ' Writes the first sheet as plain text lines, one row a line, cells separated by tabs.
        Public Sub ExportToPdf(stream As IO.Stream) Implements IWorkbook.ExportToPdf
            ' The stream gets tab-separated text, not a PDF document as DevExpress writes.
            Dim w As New IO.StreamWriter(stream)
            For Each r As String() In RowsOf(Worksheets(0))
                w.WriteLine(String.Join(vbTab, r))
            Next
            w.Flush()
        End Sub

        ' Writes one sheet as an HTML table.
        Public Sub ExportToHtml(stream As IO.Stream, sheetIndex As Integer) Implements IWorkbook.ExportToHtml
            Dim w As New IO.StreamWriter(stream)
            ' Only cell text goes into the table, without the fonts, fills and borders DevExpress
            ' carries into its HTML.
            w.WriteLine("<html><body><table border=""1"">")
            For Each r As String() In RowsOf(Worksheets(sheetIndex))
                w.WriteLine("<tr>" & String.Concat(r.Select(Function(t) "<td>" & System.Net.WebUtility.HtmlEncode(t) & "</td>")) & "</tr>")
            Next
            w.WriteLine("</table></body></html>")
            w.Flush()
        End Sub

        Private Shared Function RowsOf(ws As Worksheet) As List(Of String())
            Dim size As Size = ws.UsedSize()
            Dim rows As New List(Of String())
            For r As Integer = 0 To size.Height - 1
                Dim cells(size.Width - 1) As String
                For c As Integer = 0 To size.Width - 1
                    Dim cell As Cell = ws.CellOrNothing(r, c)
                    cells(c) = If(cell Is Nothing OrElse cell.Value Is Nothing, "", cell.Text)
                Next
                rows.Add(cells)
            Next
            Return rows
        End Function

        Public Function CreatePrintDocument() As System.Drawing.Printing.PrintDocument Implements DevExpress.XtraPrinting.IPrintable.CreatePrintDocument
            Return New DevExpress.XtraSpreadsheet.SpreadsheetControl.WorksheetPrinter(Worksheets(0))
        End Function

        Private Function ToClosedXml() As XLWorkbook
            Dim xl As New XLWorkbook()
            For Each ws As Worksheet In Worksheets
                Dim xs As IXLWorksheet = xl.Worksheets.Add(ws.Name)
                xs.PageSetup.PageOrientation = If(ws.ActiveView.Orientation = PageOrientation.Landscape, XLPageOrientation.Landscape, XLPageOrientation.Portrait)
                xs.ShowRowColHeaders = ws.ActiveView.ShowHeadings
                xs.PageSetup.ShowGridlines = ws.PrintOptions.PrintGridlines
                Dim hf As WorksheetHeaderFooterOptions = ws.HeaderFooterOptions
                Dim occ As XLHFOccurrence = If(hf.DifferentFirst, XLHFOccurrence.FirstPage, XLHFOccurrence.AllPages)
                If hf.FirstHeader.Center <> "" Then xs.PageSetup.Header.Center.AddText(hf.FirstHeader.Center, occ)
                If hf.FirstFooter.Left <> "" Then xs.PageSetup.Footer.Left.AddText(hf.FirstFooter.Left, occ)
                If hf.FirstFooter.Center <> "" Then xs.PageSetup.Footer.Center.AddText(hf.FirstFooter.Center, occ)
                If hf.FirstFooter.Right <> "" Then xs.PageSetup.Footer.Right.AddText(hf.FirstFooter.Right, occ)
                For Each kv In ws.ColumnWidths
                    ' Document units to character widths of the default font (7 pixels each at 96 dpi, plus 5 of padding).
                    xs.Column(kv.Key + 1).Width = Math.Max(0, (kv.Value * 96 / 300 - 5) / 7)
                Next
                For Each kv In ws.RowHeights
                    xs.Row(kv.Key + 1).Height = kv.Value * 72 / 300
                Next
                For Each c As Cell In ws.UsedCells
                    Dim xc As IXLCell = xs.Cell(c.RowIndex + 1, c.ColumnIndex + 1)
                    If c.Value IsNot Nothing Then xc.SetValue(c.Text)
                    With xc.Style
                        .Font.Bold = c.Font.Bold
                        .Font.FontSize = c.Font.Size
                        .Font.FontColor = XLColor.FromColor(c.Font.Color)
                        If c.Font.UnderlineType = UnderlineType.Single Then .Font.Underline = XLFontUnderlineValues.Single
                        If c.Font.UnderlineType = UnderlineType.Double Then .Font.Underline = XLFontUnderlineValues.Double
                        Select Case c.Alignment.Horizontal
                            Case SpreadsheetHorizontalAlignment.Left : .Alignment.Horizontal = XLAlignmentHorizontalValues.Left
                            Case SpreadsheetHorizontalAlignment.Center : .Alignment.Horizontal = XLAlignmentHorizontalValues.Center
                            Case SpreadsheetHorizontalAlignment.Right : .Alignment.Horizontal = XLAlignmentHorizontalValues.Right
                        End Select
                        Select Case c.Alignment.Vertical
                            Case SpreadsheetVerticalAlignment.Top : .Alignment.Vertical = XLAlignmentVerticalValues.Top
                            Case SpreadsheetVerticalAlignment.Center : .Alignment.Vertical = XLAlignmentVerticalValues.Center
                            Case SpreadsheetVerticalAlignment.Bottom : .Alignment.Vertical = XLAlignmentVerticalValues.Bottom
                        End Select
                        .Alignment.WrapText = c.Alignment.WrapText
                        If Not c.Fill.IsEmpty Then .Fill.BackgroundColor = XLColor.FromColor(c.Fill)
                        .Border.LeftBorder = LineOf(c.Borders.LeftBorder) : .Border.LeftBorderColor = XLColor.FromColor(c.Borders.LeftBorder.Color)
                        .Border.RightBorder = LineOf(c.Borders.RightBorder) : .Border.RightBorderColor = XLColor.FromColor(c.Borders.RightBorder.Color)
                        .Border.TopBorder = LineOf(c.Borders.TopBorder) : .Border.TopBorderColor = XLColor.FromColor(c.Borders.TopBorder.Color)
                        .Border.BottomBorder = LineOf(c.Borders.BottomBorder) : .Border.BottomBorderColor = XLColor.FromColor(c.Borders.BottomBorder.Color)
                    End With
                Next
                For Each m As Range In ws.MergedRanges
                    xs.Range(m.TopRowIndex + 1, m.LeftColumnIndex + 1, m.BottomRowIndex + 1, m.RightColumnIndex + 1).Merge(False)
                Next
            Next
            Return xl
        End Function

        Private Shared Function LineOf(b As Border) As XLBorderStyleValues
            Select Case b.LineStyle
                Case BorderLineStyle.Thin : Return XLBorderStyleValues.Thin
                Case BorderLineStyle.Medium : Return XLBorderStyleValues.Medium
                Case BorderLineStyle.Thick : Return XLBorderStyleValues.Thick
                Case BorderLineStyle.MediumDashed : Return XLBorderStyleValues.MediumDashed
                Case BorderLineStyle.Dotted : Return XLBorderStyleValues.Dotted
                Case Else : Return XLBorderStyleValues.None
            End Select
        End Function
    End Class

End Namespace
