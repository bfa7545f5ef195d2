' Stands in for the workbook behind DevExpress.Spreadsheet.IWorkbook: its worksheets in memory, saved as
' an .xlsx workbook through the ClosedXML package.
Imports ClosedXML.Excel

Namespace DevExpress.Spreadsheet

    Public Class Workbook
        Implements IWorkbook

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
