Imports System.Drawing.Printing
' Stands in for C1.C1Preview.C1PrintDocument: keeps what the report code adds to its Body, prints it
' as text pages through System.Drawing.Printing (page header and footer on each page, with [PageNo]
' and [PageCount] filled in) and exports it as text to the file the code names.
Namespace C1.C1Preview
    Public Class C1PrintDocument
        Inherits System.ComponentModel.Component

        Public Property Body As New RenderArea
        Public Property PageLayout As New PageLayout

        Public Sub Clear()
            Body = New RenderArea
        End Sub

        Public Sub StartDoc()
        End Sub

        Public Sub EndDoc()
        End Sub

        Public Sub Reflow()
        End Sub

        ''' <summary>The body as plain text, one line per line of text or table row.</summary>
        Friend Function BodyLines() As List(Of String)
            Dim lines As New List(Of String)
            Body.AddLines(lines)
            Return lines
        End Function

        Friend Function BodyText() As String
            Return Join(BodyLines().ToArray(), vbCrLf)
        End Function

        Private Function PageText(ByVal ro As RenderObject, ByVal pageNo As Integer, ByVal pageCount As Integer) As List(Of String)
            Dim lines As New List(Of String)
            If ro IsNot Nothing Then ro.AddLines(lines)
            Return lines.Select(Function(l) l.Replace("[PageNo]", pageNo.ToString).Replace("[PageCount]", pageCount.ToString)).ToList()
        End Function

        Private Function NewPrintDocument() As PrintDocument
            Dim pd As New PrintDocument
            pd.DefaultPageSettings.Landscape = PageLayout.PageSettings.Landscape
            Dim lines As List(Of String) = BodyLines()
            Dim font As New Font(FontFamily.GenericMonospace, 9)
            Dim pageNo As Integer = 0
            Dim lineNo As Integer = 0
            AddHandler pd.BeginPrint, Sub(s, e)
                                          pageNo = 0
                                          lineNo = 0
                                      End Sub
            AddHandler pd.PrintPage,
                Sub(s, e)
                    Dim lineHeight As Single = font.GetHeight(e.Graphics)
                    Dim header As List(Of String) = PageText(PageLayout.PageHeader, 1, 1)
                    Dim footer As List(Of String) = PageText(PageLayout.PageFooter, 1, 1)
                    Dim perPage As Integer = Math.Max(1, CInt(Math.Floor(e.MarginBounds.Height / lineHeight)) - header.Count - footer.Count)
                    Dim pageCount As Integer = Math.Max(1, CInt(Math.Ceiling(lines.Count / perPage)))
                    pageNo += 1
                    Dim y As Single = e.MarginBounds.Top
                    For Each l In PageText(PageLayout.PageHeader, pageNo, pageCount).Concat(lines.Skip(lineNo).Take(perPage))
                        e.Graphics.DrawString(l, font, Brushes.Black, e.MarginBounds.Left, y)
                        y += lineHeight
                    Next
                    lineNo += perPage
                    y = e.MarginBounds.Bottom - footer.Count * lineHeight
                    For Each l In PageText(PageLayout.PageFooter, pageNo, pageCount)
                        e.Graphics.DrawString(l, font, Brushes.Black, e.MarginBounds.Left, y)
                        y += lineHeight
                    Next
                    e.HasMorePages = lineNo < lines.Count
                End Sub
            Return pd
        End Function

        ''' <summary>Prints on the default printer without a dialog.</summary>
        Public Sub Print()
            Using pd As PrintDocument = NewPrintDocument()
                pd.Print()
            End Using
        End Sub

        ''' <summary>Shows the print dialog and prints on the printer chosen there.</summary>
        Public Function PrintDialog() As Boolean
            Using pd As PrintDocument = NewPrintDocument(), dlg As New System.Windows.Forms.PrintDialog
                dlg.Document = pd
                If dlg.ShowDialog() <> DialogResult.OK Then Return False
                pd.Print()
                Return True
            End Using
        End Function

        ''' <summary>Writes the document as text (page header, body, page footer) to fileName.</summary>
        Public Sub Export(ByVal fileName As String)
            Dim lines As New List(Of String)
            lines.AddRange(PageText(PageLayout.PageHeader, 1, 1))
            lines.AddRange(BodyLines())
            lines.AddRange(PageText(PageLayout.PageFooter, 1, 1))
            IO.File.WriteAllLines(fileName, lines)
        End Sub
    End Class
End Namespace
